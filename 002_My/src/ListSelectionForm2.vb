' Adds a private string field, selectedValue, to this partial form class.
Partial Class ListSelectionForm2
    Private selectedValue As String
End Class
