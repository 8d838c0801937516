' Adds a Boolean, a String and an Integer field to this partial form.
Partial Public Class GridEditorForm6

    Dim flagValue As Boolean
    Dim textValue As String
    Dim intValue As Integer

End Class
