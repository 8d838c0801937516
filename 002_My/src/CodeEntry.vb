''' <summary>
''' Pairs an integer code with a text label, both fixed once constructed.
''' </summary>
Public Class CodeEntry
    Public ReadOnly Code As Integer
    Public ReadOnly Label As String
End Class
