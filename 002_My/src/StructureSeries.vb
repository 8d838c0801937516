Partial Public NotInheritable Class StructureSeries
    Inherits SeriesSource

    Private ReadOnly _resultsFile As UnsteadyResultsFile
    Private ReadOnly _series As StatisticsHelpers.DataSeries
    ''' <summary>
    ''' Uses UnsteadyResultsFile.SectionData; it is set after construction, along with _loaded.
    ''' </summary>
    Private _sections As List(Of UnsteadyResultsFile.SectionData)
    Private _loaded As Boolean

    Public Overrides ReadOnly Property Name As String

    Public Overrides ReadOnly Property Units As String

    Public Overrides ReadOnly Property Length As Integer

    Public Overrides ReadOnly Property HasTimes As Boolean

    Public Overrides Function GetValue(ByVal index As Integer) As Double
        ' Reads straight from the y-values of _series, so it does not depend on Prepare having
        ' run; the index is not range-checked here.
        Return _series._yValues(index)
    End Function

    ''' <summary>
    ''' Starts the section list once; later calls keep it.
    ''' </summary>
    Public Overrides Sub Prepare(ByVal token As System.Threading.CancellationToken)
        If _loaded Then Return
        ' Cancellation is checked before any state changes, so a cancelled call leaves _loaded
        ' False and a later call builds the list again.
        token.ThrowIfCancellationRequested()
        _sections = New List(Of UnsteadyResultsFile.SectionData)
        _loaded = True
    End Sub

    Public Overrides Function GetValueAsync(ByVal index As Integer, ByVal token As System.Threading.CancellationToken) As Double
        ' The token is checked once, then the value is read synchronously through GetValue.
        token.ThrowIfCancellationRequested()
        Return GetValue(index)
    End Function

End Class
