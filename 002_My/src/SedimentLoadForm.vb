' Holds one private integer field, which defaults to zero and is visible to every member of this
' class.
Partial Public Class SedimentLoadForm
    Private R As Integer
End Class
