' Shared transfer state: ParallelOptions, which needs the Tasks import, a Stopwatch and start time
' for timing, and status and error text.
Imports System.Threading.Tasks

Module TransferState
    Public ReadOnly Property IsRunning As Boolean
    Public Property ParallelOptions As ParallelOptions
    Public ReadOnly Property StatusText As String
    Public ReadOnly Property MaxDegree As Integer
    Public Property ErrorText As String
    Public Property Stopwatch As Stopwatch
    Public Property StartTime As Date
End Module
