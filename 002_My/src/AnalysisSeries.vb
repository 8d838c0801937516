Partial Public NotInheritable Class AnalysisSeries
    Inherits SeriesSource

    ''' <summary>
    ''' Separate from TimeSeriesSolver.Tolerance though equal in value; changing one leaves the
    ''' other unchanged.
    ''' </summary>
    Private Const Tolerance As Double = 0.0001

    Private ReadOnly _analysis As AnalysisBase
    Private ReadOnly _series As StatisticsHelpers.DataSeries
    Private ReadOnly _mode As AggregationMode
    Private ReadOnly _setting As Setting

    Public Overrides ReadOnly Property Name As String

    Public Overrides ReadOnly Property Units As String

    Public Overrides ReadOnly Property Length As Integer

End Class
