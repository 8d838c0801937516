''' <summary>
''' Keeps the per-instance state of RegressionForm2 as private fields: text values, integer and
''' double scalars, and arrays. In VB, one Dim with a single As clause types every name in it, so
''' FFF3 through FFF7 are all Double. No array is sized here, so each stays Nothing until assigned.
''' Until set, the Integer and Double fields read 0 and the String fields read Nothing.
''' </summary>
Public Class RegressionForm2
    Dim FFF1 As String
    Dim FFF0 As String
    Dim FFF3, FFF4, FFF5, FFF6, FFF7 As Double
    Dim Location As String
    Dim River As String
    Dim Station_Name As String
    Dim Station_ID As String
    Dim Discharge As Integer
    Dim DisID As Integer
    Dim STTT As String
    Dim Des As String
    Dim Extra_Text As String

    Dim EW As Integer()
    Dim Q As Double()
    Dim Z As Double()
    Dim A As Double()
    Dim V As Double()
    Dim M_D As Double()
    Dim N As Integer()
    Dim NN As Integer()
    Dim F As Double()
    Dim F_Sum As Double()

    Dim DI As Double
    Dim POR As Double
    Dim BB As Double
    Dim AA As Double
    Dim DC As Double
    Dim VC As Double
    Dim DD As Double
    Dim Temp As Double
    Dim TF1 As Double
    Dim TF2 As Double
    Dim VD As Double
    Dim AB As Double
    Dim DS As Double


    Dim SO_T As String()
    Dim SOIL_ID As Integer()
    Dim SYM As String()
    Dim DESC_T As String()
    Dim ASTM_dl As String()
    Dim FINER As Double()
    Dim Soil_Count As Integer
    Dim Row_Count As Integer


End Class
