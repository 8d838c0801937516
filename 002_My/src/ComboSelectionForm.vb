' Adds a private string field, selectedValue, to this partial form class.
Partial Class ComboSelectionForm
    Private selectedValue As String
End Class
