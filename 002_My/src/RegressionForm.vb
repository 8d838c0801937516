' Declares the private fields of the RegressionForm partial class, each at its type default (zero
' for numbers, Nothing for strings) until assigned. It also imports the shared members of Marshal
' and File so they can be called unqualified.
Imports System.Runtime.InteropServices.Marshal
Imports System.IO.File

Partial Public Class RegressionForm

    Private climate_category As String
    Private volumetric_runoff As Double, volumetric_infil As Double, terrain_roughness As Double, Veg_Cond As Double, Discharge As Double
    Private RegEq_Runoff As String, RegEq_Infil As String, RegeEq_terrain_Rough As String, RegEq_veg_cond As String
    Private RegEq_Start_sheet As Integer, RegEq_last_sheet As Integer
    Private Modified_vol_run As Double, Modified_vol_infil As Double, Modified_terrain_rough As Double, Modified_veg_con As Double
    Private Max_Hyd_Spatial As Double, Max_sed_spat_roog As Double, Max_sed_spat_inf As Double, Max_sed_spat_road As Double
    Private Max_sed_spat_veg_cond As Double, Sediment_load_flat As Double
    Private Max_discharge As Double, Max_sed_load As Double, Diameter_of_particle As Double
    Private Sheet_no As Integer
    Private RegEq_Loc As String, SedDisc_File_Loc As String, Sediment_Out_file_Loc As String, Output_sediment_Text As String
    ''' <summary>
    ''' Both arrays are declared without bounds, so they hold Nothing until code assigns or ReDims
    ''' them.
    ''' </summary>
    Private Sed_Discharge As Double(), Velocity_Array As Double()
    Private design_diameter As Double

End Class
