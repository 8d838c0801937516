' Holds private state for a parameter edit form that shares the detail form's field names, plus
' two Double values and an array of user method names.
Imports System.Windows.Forms.DataVisualization.Charting

Public Class ParameterEditForm

    Dim Berechnung As Integer

    Dim EQ_Name As String
    Dim Ursprung As String
    Dim EQ_Bezeichnung As String

    Dim EQD_halbe As Double
    Dim EQD_viertel As Double
    Dim Quellen() As String
    Dim Quellentyp() As Integer

    Dim User_Methoden() As String

    Dim Eingangswerte() As String
    ''' <summary>
    ''' Unlike in the detail form, input-value types are held as strings here, not integers.
    ''' </summary>
    Dim Eingangswerte_Typ() As String
    Dim Eingangswerte_Daten() As Double

    Dim KE As Integer
    Dim BK As String


End Class
