' Declares form-level state shared across the partial class: a public flag, four counters, numeric
' arrays and text.
Imports MapWinGIS
Imports Microsoft.VisualBasic.ApplicationServices
Imports Newtonsoft.Json

Partial Public Class MainForm4
    Public IsRunning As Boolean
    Private firstCount, secondCount, thirdCount, fourthCount As Integer
    ''' <summary>
    ''' Jagged array, so rows may differ in length; both the array and each row are Nothing until
    ''' assigned.
    ''' </summary>
    Private valueTable()() As Double
    Private firstValues(), secondValues() As Double
    Private itemNames() As String
    Private currentText As String

End Class
