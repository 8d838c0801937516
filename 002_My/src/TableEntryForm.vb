''' <summary>
''' Declares parallel date and flow arrays, the counter cou, an integer list, and an array of double
''' lists.
''' </summary>
Public Class TableEntryForm
    Dim MyDates() As Date
    Dim MyFlows() As Double
    Dim cou As Integer
    Dim streamline As List(Of Integer)
    Dim streamflow As List(Of Double)()

End Class
