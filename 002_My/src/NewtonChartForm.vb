''' <summary>
''' Declares only fields here: eight Double arrays, two String arrays, two strings and one Integer.
''' </summary>
Public Class NewtonChartForm
    ''' <summary>
    ''' Only this field is Public; the rest use Dim and stay private.
    ''' </summary>
    Public _formula As String
    Dim _title As String
    Dim _sizeClass() As Double
    Dim _pw As Double()
    Dim _pi As Double()
    Dim _pm As Double()
    Dim _unitTypeAll As String()
    Dim _pc As Double()
    Dim _planform As Double()
    Dim _dune As Double()
    Dim _antidune As Double()
    Dim _categoryNames As String()
    Dim _creq As Integer
End Class
