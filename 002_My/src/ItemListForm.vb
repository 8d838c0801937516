''' <summary>
''' Declares a class holding two private Double fields, with no methods.
''' </summary>
Public Class ItemListForm
    Private m As Double
    Private b As Double
End Class
