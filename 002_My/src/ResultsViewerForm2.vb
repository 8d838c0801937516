''' <summary>
''' Holds a string array and an integer array, both initially Nothing.
''' </summary>
Public Class ResultsViewerForm2

    Private textItems As String()
    Private numberItems As Integer()

End Class
