''' <summary>
''' Holds a background Task(Of Object) with its cancellation source, its result, status text, and
''' completed and closing flags.
''' </summary>
Public Class ProgressForm10

    Public Const UpdateInterval As Integer = 500

    Private _worker As Task(Of Object)
    Private ReadOnly _cancellation As Threading.CancellationTokenSource
    Private _isCompleted As Boolean
    Private _result As Object
    Private _statusText As String
    Private _isClosing As Boolean

End Class
