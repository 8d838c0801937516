''' <summary>
''' Keeps a public Integer result, a layer, a Double opacity and two flags.
''' </summary>
Public Class OpacitySettingsForm
    Public ResultValue As Integer
    Private layer As MapLayer2
    Private opacityValue As Double
    Private attributionEnabled As Boolean
    Private isInitializing As Boolean

End Class
