''' <summary>
''' Holds only private fields: nine Integers, three Strings, four Doubles, a jagged String array and
''' a DataGridView array, with both arrays staying Nothing until assigned.
''' </summary>
Public Class CalibrationForm
    Dim pena As Integer
    Dim htf As Integer
    Dim icf As Integer
    Dim cali As Integer
    Dim tpf As String
    Dim tpt As String
    Dim som As Integer
    Dim sok As Integer
    Dim Allo()() As String
    Dim co_max As Double
    Dim aaa As Integer
    Dim myfr() As DataGridView
    Dim stri As String
    Dim aa As Integer
    Dim io As Integer
    Dim cores As Double
    Dim co_mi As Double
    Dim cooo As Double
End Class
