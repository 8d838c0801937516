' Private per-instance state of one Integer array, four Double arrays and two strings; the arrays
' stay Nothing until assigned elsewhere in the class.
Partial Public Class EqualizerForm
    Dim OBID() As Integer
    Dim EID() As Double
    Dim ECH() As Double
    Dim DDID() As Double
    Dim ERR() As Double
    Dim InfoText As String
    Dim InfoText2 As String
End Class
