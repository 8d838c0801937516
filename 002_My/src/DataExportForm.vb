''' <summary>
''' Declares the form class with a single private integer field, slopecategory.
''' </summary>
Public Class DataExportForm

    Private slopecategory As Integer

End Class
