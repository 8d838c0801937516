''' <summary>
''' Exposes one public Integer field, SelectedChoice, which other code reads or assigns directly.
''' </summary>
Public Class ChoiceForm
    Public SelectedChoice As Integer
End Class
