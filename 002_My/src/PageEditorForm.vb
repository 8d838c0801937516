' Declares three private fields in PageEditorForm: a Boolean flag, a String and an Integer index.
Partial Class PageEditorForm

    Private stateFlag As Boolean
    Private stateText As String
    Private stateIndex As Integer

End Class
