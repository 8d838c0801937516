' Declares two fields for this form: a private expression string and a public selected index.
Partial Public Class RiverSectionForm
    Private expression As String
    Public _selectedIndex As Integer


End Class
