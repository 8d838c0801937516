''' <summary>
''' Holds two public Boolean flags; assigning Nothing makes each start False.
''' </summary>
Public Class ComboSelectionForm2

    Public FirstFlag As Boolean = Nothing
    Public SecondFlag As Boolean = Nothing
End Class
