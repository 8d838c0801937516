''' <summary>
''' Carries an index, six Double range settings, a label and enabled and selected flags; Step and
''' End are bracketed as keywords.
''' </summary>
Public Class ScenarioForm

    Public Index As Integer
    Public Minimum As Double
    Public Maximum As Double
    Public [Step] As Double
    Public Start As Double
    Public [End] As Double
    Public Tolerance As Double

    Public Label As String
    Public IsEnabled As Boolean
    Public IsSelected As Boolean
End Class
