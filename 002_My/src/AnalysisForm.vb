''' <summary>
''' Declares a class holding one private integer field, currentIndex, which starts at zero.
''' </summary>
Public Class AnalysisForm

    Private currentIndex As Integer

End Class
