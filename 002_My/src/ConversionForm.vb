''' <summary>
''' Declares only private form-level fields: seven Doubles, four Strings, four Booleans and one
''' Integer, each starting at Nothing, 0 or False until assigned and kept for the form's lifetime.
''' </summary>
Public Class ConversionForm

    Dim simple_cell_name As String
    Dim cell_width As Double
    Dim garda_dip As Double
    Dim base_flow As Double
    Dim lowste_cell_flow As Double
    Dim highest_cell_flow As Double
    Dim meast_cell_flow As Double
    Dim fileee As String
    Dim zero_flow_flag As Boolean
    Dim nozero_flow_flag As Boolean
    Dim internet_xyzzz As String
    Dim Ghost_cell_vector_magnitude As Double
    Dim outoputt As Boolean
    Dim consider_main As Boolean
    Dim matrixxx As String
    Dim distance As Integer

End Class
