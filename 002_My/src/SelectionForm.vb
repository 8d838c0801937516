''' <summary>
''' Declares an empty public class with no fields or methods here.
''' </summary>
Public Class SelectionForm

End Class
