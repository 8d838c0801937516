' Declares the private state of the ImportForm partial class, which every member of the class
' shares. Numeric fields start at zero and String fields at Nothing until something assigns them.
' The imports let the shared methods of Marshal and File be called without qualifying them.
Imports System.Runtime.InteropServices.Marshal
Imports System.IO.File


Partial Public Class ImportForm

    Private Soil_Index As String
    Private Discharge As Double, Channel_Length As Double, Channel_Width As Double, Slope As Double, Rectangular_Area As Double
    Private Reg_Eq_File_loc As String, SedDisc_File_loc As String, Cross_Section_File_Loc As String, Terrain_Rough As String
    ''' <summary>
    ''' Declared without bounds, so it holds Nothing until an array is assigned or ReDim'd, and
    ''' indexing it before then throws.
    ''' </summary>
    Private Report_Columns As Integer()
    Private LandSlope_limits As String(), Diameter_lim As String()
    Private Sheet_Numbers As Integer(), Column_Numbers As Integer()
    Private Source_Items As String(), Target_Items As String(), Sheet_Names As String(), Column_Names As String(), Row_Values As String()

    ''' <summary>
    ''' These four arrays also start as Nothing, and each one's length is set by whatever array is
    ''' later assigned to it.
    ''' </summary>
    Private SD_Discharge As Double(), SD_Discrete_Q As Integer(), SD_Sed_Discharge As Double(), SedDis_Discharge As Double()
    Private Report_runoff As Integer, Report_infilt As Integer, Report_slope As Integer
    Private Report_sedcls As Integer, Report_sedDis As Integer
    Private SedDis_Regres_Coeff As Double
    Private SedDis_DataPoint As Integer
    Private SedDis_Regres_Expo As Double
    Private Slope_1 As Double, RunOff_1 As Double
    Private Velocity_1 As Double, Depth_1 As Double, diameter_1 As Double, Spec_gravity_1 As Double
    Private Rectangular_Perimeter As Double, Lengthwise_Slpoe As Double, Cross_Slope As Double, n_value As Double
    Private Max_Value As Double, Min_Value As Double, Step_Value As Double
    Private Crop_No As Integer
    Private Vege_Cond As String, Surf_Runoff As String, Perc_Rate As String
    Private Report_length As Integer
    Private Output_Sediment As String
    Private X_Values As Double(), Y_Values As Double(), Fitted_Values As Double()


End Class
