' Holds private state for a parameter detail form: names, a calculation selector, unit values,
' remarks, and source and input-value arrays. Fields are only declared here, with no initial
' values.
Imports System.Windows.Forms.DataVisualization.Charting

Public Class ParameterDetailForm

    Dim KE As Integer
    Dim EQ_Name As String
    Dim Ursprung As String
    Dim Berechnung As Integer
    Dim EQ_Bezeichnung As String

    Dim D_Einheit As Double
    Dim B_Einheit As Double
    Dim Anmerkung As String
    ''' <summary>
    ''' Declared without bounds, so the array is Nothing until it is assigned or ReDim'd.
    ''' </summary>
    Dim Quellen() As String
    Dim Quellentyp() As Integer

    Dim Eingangswerte_Typ() As Integer
    Dim Eingangswerte_Daten() As Double

    Dim SL_Daten() As Double
    Dim SL_Breite() As Double

    Dim Index_3 As Integer
    Dim Index_4 As Integer
End Class
