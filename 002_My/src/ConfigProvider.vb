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

End Class
