''' <summary>
''' Module-wide logging state shared by every caller: a string queue beside a _syncRoot lock object,
''' a separate _fileLock, initialized and writing flags, the owning MainForm23, a log path and a
''' file index.
''' </summary>
Public Module Logger

#Region "Fields"

    Public Const BufferSize As Integer = 256

    Private Const MaxBufferSize As Integer = 512

    Private Const FlushIntervalSeconds As Double = 2.5

#End Region '"Fields"

#Region "Properties"

    Public ReadOnly Property IsEnabled As Boolean

    Private ReadOnly _syncRoot As New Object

    Private ReadOnly _queue As New Queue(Of String)
#End Region '"Properties"

#Region "Functions"

    Private _isInitialized As Boolean

    Private _isWriting As Boolean

    Private _owner As MainForm23

    Private _logPath As String

    Private _fileIndex As Integer
    Private ReadOnly _fileLock As New Object

#End Region '"Functions"

End Module
