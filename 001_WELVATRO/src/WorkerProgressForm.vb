''' <summary>
''' Declares private storage: two flat Double arrays, one jagged Double array, and a String array.
''' </summary>
Public Class WorkerProgressForm

    Private values As Double()
    ''' <summary>
    ''' Jagged, so each inner array can have a different length.
    ''' </summary>
    Private series As Double()()
    Private results As Double()
    Private itemNames As String()

End Class
