Partial Public MustInherit Class BufferedSource
    Implements IDisposable, ILookupTable

    ''' <summary>
    ''' Lock for changes to _position and _usage.
    ''' </summary>
    Private ReadOnly _syncRoot As New Object
    Private ReadOnly _cache As Dictionary(Of Integer, Single())
    Private ReadOnly _usage As LinkedList(Of Integer)
    Private _buffer As Single()
    Private _disposed As Boolean

    Private _position As Long
    Private ReadOnly _pool As Queue(Of Single())

    Public MustOverride ReadOnly Property SourceName() As String

    ''' <summary>
    ''' Empties the block cache, the pool and the usage list and drops the buffer, so IsOpen turns
    ''' False. A second call does nothing.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        SyncLock _syncRoot
            If _disposed Then Return
            _cache.Clear()
            _usage.Clear()
            _pool.Clear()
            _buffer = Nothing
            _disposed = True
        End SyncLock
    End Sub

    ''' <summary>
    ''' The index of value in the current buffer, or -1 when it is not there or no buffer is open.
    ''' </summary>
    Public Function FindIndex(ByVal value As Double) As Integer Implements ILookupTable.FindIndex
        Return If(_buffer Is Nothing, -1, Array.IndexOf(_buffer, CSng(value)))
    End Function

    Public Function GetName(ByVal index As Integer) As String Implements ILookupTable.GetName
        Return SourceName & "(" & index & ")"
    End Function

    ''' <summary>
    ''' Copies block blockIndex of the given length out of values; the last block may be shorter.
    ''' </summary>
    Protected Shared Function Slice(ByVal values As Single(), ByVal blockIndex As Integer, ByVal length As Integer) As Single()
        Dim start = blockIndex * length
        Dim block(Math.Min(length, values.Length - start) - 1) As Single
        Array.Copy(values, start, block, 0, block.Length)
        Return block
    End Function
    Public Property Position() As Long
        Get
            Return _position
        End Get
        Set(ByVal value As Long)
            SyncLock _syncRoot
                _position = value
                ' Drops blocks from the last end of _usage, subtracting each one's byte size
                ' (length * 4), until the position is 0 or below or one block is left. Every key
                ' in _usage must be in _cache, or the lookup throws.
                Do While _position > 0 AndAlso _usage.Count > 1
                    _position -= _cache(_usage.Last.Value).LongLength * 4L
                    _usage.RemoveLast()
                Loop
            End SyncLock
        End Set
    End Property

    Public MustOverride Function GetValue(ByVal index As Integer) As Double Implements ILookupTable.GetValue
    Protected MustOverride Function LoadBlock(ByVal blockIndex As Integer) As Single()
    Protected MustOverride Function AllocateBuffer() As Single()
    Public ReadOnly Property IsOpen() As Boolean
        Get
            ' Open only while a buffer is allocated.
            Return _buffer IsNot Nothing
        End Get
    End Property
End Class
