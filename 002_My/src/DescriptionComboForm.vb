''' <summary>
''' Declares the description combo form class, with no members of its own here.
''' </summary>
Public Class DescriptionComboForm

End Class
