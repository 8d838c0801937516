' Declares only private state: shapefile names, a layer index, numeric offsets and limits, a
' MapWinGIS Shape, Boolean flags and a grid.
Imports MapWinGIS

Public Class ShapeFieldMappingDialog
    Private shpfilename As String
    Private shpfinalname As String
    Private layer As Integer
    Private offset_x As Double
    Private offset_y As Double
    Private width_value As Double
    Private min_value As Double
    Private max_value As Double

    Private mshape As MapWinGIS.Shape

    Dim filename As String
    Dim cease_op As Boolean
    Dim check_ebb As Boolean
    Dim fieldname As String
    Dim flood_defense_use As Boolean
    Dim apply_limits As Boolean
    Dim file_addto As String
    Dim append_mode As Boolean
    Dim add_method_ As Integer

    Dim datatable As DataGridView

    ''' <summary>
    ''' As a combo-box column, each of its cells offers a choice from one item list.
    ''' </summary>
    Dim SaveDataGridColumn As DataGridViewComboBoxColumn

End Class
