''' <summary>
''' Declares two public fields with no methods; ModelNames stays Nothing until assigned.
''' </summary>
Public Class ModelSelectionForm
    Public NC_ptr As Integer
    Public ModelNames() As String


End Class
