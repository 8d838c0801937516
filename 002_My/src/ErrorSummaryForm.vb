''' <summary>
''' Declares a public class with no members here, so it holds no state or logic.
''' </summary>
Public Class ErrorSummaryForm

End Class
