' Exposes an analysis's data series as a series source whose values are read by index straight
' from the series' y values. Prepare and GetValueAsync only check the token before doing anything
' else. GetValueAsync then reads synchronously through GetValue, so an index outside the y values
' fails just as plain array indexing does.
Partial Public NotInheritable Class AnalysisSeries
    Inherits SeriesSource

    Private Const Tolerance As Double = 0.0001

    Private ReadOnly _analysis As AnalysisBase
    Private ReadOnly _series As StatisticsHelpers.DataSeries
    Private ReadOnly _mode As AggregationMode
    Private ReadOnly _setting As Setting

    Public Overrides ReadOnly Property Name As String

    Public Overrides ReadOnly Property Units As String

    Public Overrides ReadOnly Property Length As Integer

    Public Overrides Function GetValue(ByVal index As Integer) As Double
        Return _series._yValues(index)
    End Function

    ''' <summary>
    ''' The values are held in the series already, so there is nothing to load.
    ''' </summary>
    Public Overrides Sub Prepare(ByVal token As System.Threading.CancellationToken)
        token.ThrowIfCancellationRequested()
    End Sub

    Public Overrides Function GetValueAsync(ByVal index As Integer, ByVal token As System.Threading.CancellationToken) As Double
        token.ThrowIfCancellationRequested()
        Return GetValue(index)
    End Function

End Class
