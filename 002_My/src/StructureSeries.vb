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

End Class
