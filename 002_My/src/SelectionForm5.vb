' Declares a private array field holding combo box controls.
Partial Class SelectionForm5

    ''' <summary>
    ''' Declared without creating an array, so it is Nothing until assigned.
    ''' </summary>
    Private formulaCombos As ComboBox()

End Class
