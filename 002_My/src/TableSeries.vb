Partial Public NotInheritable Class TableSeries
    Inherits SeriesSource

    Private ReadOnly _reader As FlowAreaReader
    Private ReadOnly _useCache As Boolean
    Private ReadOnly _series As StatisticsHelpers.DataSeries
    ''' <summary>
    ''' The only field that is not ReadOnly, so the cache can be replaced after construction.
    ''' </summary>
    Private _cache As Dictionary(Of Integer, Double())

    Public Overrides ReadOnly Property Name As String

    Public Overrides ReadOnly Property Units As String

    Public Overrides ReadOnly Property Length As Integer

    Public Overrides ReadOnly Property HasTimes As Boolean

    Public Overrides ReadOnly Property IsCumulative As Boolean

End Class
