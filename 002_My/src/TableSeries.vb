' Series source over a data series read by index from its y values, which also holds a flow area
' reader and a cache flag. Prepare checks cancellation and, only when caching is on, replaces the
' cache with a new empty dictionary, dropping any earlier entries. GetValueAsync checks the token
' and then reads synchronously through GetValue, which does not consult the cache.
Partial Public NotInheritable Class TableSeries
    Inherits SeriesSource

    Private ReadOnly _reader As FlowAreaReader
    Private ReadOnly _useCache As Boolean
    Private ReadOnly _series As StatisticsHelpers.DataSeries
    Private _cache As Dictionary(Of Integer, Double())

    Public Overrides ReadOnly Property Name As String

    Public Overrides ReadOnly Property Units As String

    Public Overrides ReadOnly Property Length As Integer

    Public Overrides ReadOnly Property HasTimes As Boolean

    Public Overrides ReadOnly Property IsCumulative As Boolean

    Public Overrides Function GetValue(ByVal index As Integer) As Double
        Return _series._yValues(index)
    End Function

    ''' <summary>
    ''' Starts an empty cache when this series caches.
    ''' </summary>
    Public Overrides Sub Prepare(ByVal token As System.Threading.CancellationToken)
        token.ThrowIfCancellationRequested()
        If _useCache Then _cache = New Dictionary(Of Integer, Double())
    End Sub

    Public Overrides Function GetValueAsync(ByVal index As Integer, ByVal token As System.Threading.CancellationToken) As Double
        token.ThrowIfCancellationRequested()
        Return GetValue(index)
    End Function

End Class
