Partial Public Class ConfigProvider
    Inherits DataProvider

    Private ReadOnly fileName As String
    Private ReadOnly layerName As String
    Private ReadOnly method As FlowMethod
    Private ReadOnly fieldName As String
    ''' <summary>
    ''' Shared fields exist once per process and are used by every ConfigProvider instance.
    ''' </summary>
    Private Shared sharedPath As String
    Private Shared sharedInterpolator As GridInterpolator

    Public Overrides ReadOnly Property DisplayName As String
        Get
            Return layerName
        End Get
    End Property

    Public Overrides ReadOnly Property Key As String
        Get
            Return fileName & "|" & fieldName
        End Get
    End Property

    ''' <summary>
    ''' The shared interpolator serves only the file it was loaded from.
    ''' </summary>
    Public Overrides Function Resolve(ByRef message As String) As IPointConverter
        If sharedPath = fileName Then Return sharedInterpolator
        message = fileName & ": not loaded"
        Return Nothing
    End Function

End Class
