Friend Class SeriesItem
    Inherits BufferedSource
    Private ReadOnly _reader As FlowAreaReader
    Private ReadOnly _options As RunOptions
    Private ReadOnly _isCumulative, _isSummary As Boolean

    ''' <summary>
    ''' Friend, so any code in this assembly can set it directly.
    ''' </summary>
    Friend _isDirty As Boolean
End Class
