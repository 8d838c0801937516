' Holds private state in one declaration: a project file path, Double scalars and Double arrays,
' integers, a message string, a Boolean flag and row data, with no methods here.
Imports MathNet.Numerics.Optimization

Public Class DataEntryForm2
    Private projFilePath As String
    Private beta As Double
    Private gd As Double
    Private gs As Double
    Private ghi As Double
    Private c As Double
    Private gh As Double
    Private hps() As Double
    Private gps() As Double
    Private gpd() As Double
    Private d50 As Double
    Private itr As Integer
    Private dms As Double
    Private dmess As String
    Private altd As Boolean
    ''' <summary>
    ''' Elements are typed Object, so any value type stored here is boxed.
    ''' </summary>
    Private rowdata() As Object
    Private numrow As Integer
    Private dr() As Integer
    Private dpdsd() As Double

End Class
