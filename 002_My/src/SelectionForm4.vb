''' <summary>
''' Keeps a private array of ComboBox controls as its only declared state.
''' </summary>
Public Class SelectionForm4
    Private methodCombos As ComboBox()
End Class
