' Holds fields for buffering grid reads in chunks. They include a thread-safe queue of chunk
' descriptors, a pending count, a buffered byte total and a captured failure. Constants of 512
' rows and 8,000,000 bytes are also defined.
Imports System.Collections.Concurrent

Public NotInheritable Class ReadAheadBuffer
    Public Reader As ScenePoint
    Public ChunkCount As Integer
    Private Const MaxChunkRows As Integer = 512
    Private Const MaxBufferedBytes As Long = 8000000L
    Private ReadOnly queue As ConcurrentQueue(Of QueuedChunk)
    Private pendingCount As Integer
    Private bufferedBytes As Long
    Private grid As SurfaceGrid
    Private failure As Exception

    ''' <summary>
    ''' Each chunk marks a row range, a column range, an offset and a length; as a Structure, it is
    ''' copied by value into the queue.
    ''' </summary>
    Private Structure QueuedChunk
        Public StartRow As Integer
        Public EndRow As Integer
        Public StartColumn As Integer
        Public EndColumn As Integer
        Public Offset As Integer
        Public Length As Integer
    End Structure
End Class
