' Keeps shared, process-wide cache bookkeeping: separate read and write semaphores plus
' string-keyed collections of pending keys, last access times, snapshots, expiry times and hit
' counts.
Imports System.Threading

Friend NotInheritable Class CacheRegistry

    Private Shared ReadOnly _readGate As SemaphoreSlim
    Private Shared ReadOnly _writeGate As SemaphoreSlim
    Private Shared ReadOnly _pending As HashSet(Of String)
    Private Shared ReadOnly _lastAccess As Dictionary(Of String, DateTime)
    Private Shared ReadOnly _snapshots As Dictionary(Of String, MemorySnapshot)
    Private Shared ReadOnly _expiry As Dictionary(Of String, DateTime)
    Private Shared ReadOnly _hitCounts As Dictionary(Of String, Integer)

End Class
