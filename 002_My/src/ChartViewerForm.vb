''' <summary>
''' Holds a chart viewer's state: a scene point, a total, report text, observation summaries, and
''' erosion category labels with a Czech culture.
''' </summary>
Public Class ChartViewerForm
    Private point As ScenePoint

#Region "Summary table"

    Private totalValue As Double

#End Region

#Region "Report text"

    Private reportText As String

#End Region

    Private summaries As List(Of ObservationSummary)

#Region "Summary chart"
    Private Shared ReadOnly CzechCulture As Globalization.CultureInfo = Globalization.CultureInfo.GetCultureInfo("cs-CZ")
    ''' <summary>
    ''' Index 0 is Nothing, so the six labels sit at indexes 1 to 6, highest erosion band first.
    ''' </summary>
    Private ReadOnly categoryNames() As String = {Nothing, "Massive erosion (> 50 t/ha.rok)", "Strong erosion (20–50 t/ha.rok)",
            "Medium erosion (10–20 t/ha.rok)", "Low erosion (5–10 t/ha.rok)", "Acceptable erosion (2–5 t/ha.rok)", "Minimal erosion (< 2 t/ha.rok)"}

#End Region

End Class
