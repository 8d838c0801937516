''' <summary>
''' Serves depth values from a FlowAreaReader through the BufferedSource block interface. LoadBlock
''' fills a new Single buffer of BlockLength entries from consecutive GetValue indexes. With a
''' length of 1000, block 2 covers indexes 2000 to 2999. SourceName reports the options' project
''' name.
''' </summary>
Friend Class SeriesItem
    Inherits BufferedSource
    Private ReadOnly _reader As FlowAreaReader
    Private ReadOnly _options As RunOptions
    Private ReadOnly _isCumulative, _isSummary As Boolean

    Friend _isDirty As Boolean

    Public Overrides ReadOnly Property SourceName As String
        Get
            Return _options.ProjectName
        End Get
    End Property

    ''' <summary>
    ''' Reads through the depth result of its reader.
    ''' </summary>
    Public Overrides Function GetValue(ByVal index As Integer) As Double
        Return _reader.Depth.GetValue(index)
    End Function

    Protected Overrides Function LoadBlock(ByVal blockIndex As Integer) As Single()
        Dim block = AllocateBuffer()
        For i = 0 To block.Length - 1
            block(i) = CSng(GetValue(blockIndex * block.Length + i))
        Next
        Return block
    End Function

    Protected Overrides Function AllocateBuffer() As Single()
        Return New Single(_reader.BlockLength - 1) {}
    End Function
End Class
