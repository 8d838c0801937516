Partial Public Class TimerProvider
    Inherits DataProvider

    Public Const ClockRate As Long = 16000000L
    Private ReadOnly controller As MapController
    ''' <summary>
    ''' These shared fields hold one value for all TimerProvider instances, not one per provider.
    ''' </summary>
    Private Shared cachedName As String
    Private Shared cachedInterpolator As GridInterpolator

    Public Overrides ReadOnly Property DisplayName As String
        Get
            Return cachedName
        End Get
    End Property

    Public Overrides ReadOnly Property Key As String
        Get
            Return cachedName
        End Get
    End Property

    Public Overrides Function Resolve(ByRef message As String) As IPointConverter
        If cachedInterpolator Is Nothing Then message = cachedName & ": not loaded"
        Return cachedInterpolator
    End Function

End Class
