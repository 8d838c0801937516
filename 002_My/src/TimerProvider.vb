Partial Public Class TimerProvider
    Inherits DataProvider

    Public Const ClockRate As Long = 16000000L
    Private ReadOnly controller As MapController
    ''' <summary>
    ''' These shared fields hold one value for all TimerProvider instances, not one per provider.
    ''' </summary>
    Private Shared cachedName As String
    Private Shared cachedInterpolator As GridInterpolator

End Class
