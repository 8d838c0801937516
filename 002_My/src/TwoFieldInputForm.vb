''' <summary>
''' Two public String fields, both Nothing until a caller assigns them.
''' </summary>
Public Class TwoFieldInputForm
    Public FirstValue As String
    Public SecondValue As String
End Class
