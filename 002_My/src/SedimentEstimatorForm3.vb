''' <summary>
''' Holds per-instance String, Integer and Double fields; because they are declared with Dim at
''' class level they are private to the class, and because none is Shared each instance keeps its
''' own copies, which start as Nothing for the strings and 0 for the numbers until code assigns
''' them.
''' </summary>
Public Class SedimentEstimatorForm3

    Dim Cell_Range_Name As String
    Dim Discharge_percentaile As Double
    Dim Int_Value1 As Integer
    Dim String_Value1 As String
    Dim String_Value2 As String
    Dim Int_Value2 As Integer
    Dim String_Value3 As String
    Dim Double_Value1 As Double
    Dim Int_Value3 As Integer
    Dim Int_Value4 As Integer
    Dim Double_Value2 As Double
    Dim Double_Value3 As Double
    Dim Double_Value4 As Double
    Dim Double_Value5 As Double
    Dim Int_Value5 As Integer
    Dim Double_Value6 As Double
    Dim Int_Value6 As Integer
    Dim Double_Value7 As Double
    Dim Double_Value8 As Double
    Dim Double_Value9 As Double
    Dim Double_Value10 As Double
    Dim Double_Value11 As Double
    Dim Double_Value12 As Double
    Dim Int_Value7 As Integer
    Dim Int_Value8 As Integer
    Dim Int_Value9 As Integer
    Dim Int_Value10 As Integer
    Dim Double_Value13 As Double
    Dim String_Value4 As String
    Dim String_Value5 As String
    Dim Int_Value11 As Integer
    Dim Double_Value14 As Double
    Dim Double_Value15 As Double
    Dim Double_Value16 As Double

End Class
