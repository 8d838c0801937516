''' <summary>
''' Declares the private state of a form as fields only: an input path, minimum and maximum X and Y
''' values, a cell size per axis, a nodata value, row and column counts, slice settings, a zone
''' number and preview options.
''' </summary>
Public Class ConversionForm4

#Region "Private Fields and Public Properties"

    Private InputPath As String

    Private minX As Double
    Private maxX As Double
    Private minY As Double
    Private maxY As Double
    Private CellSize_X As Double
    Private CellSize_Y As Double
    Private NodataValue As Double
    Private z_Relative As Double

    Private Rows As Integer
    Private slice_sample_distance_m As Double
    Private Columns As Integer
    Private slice_angle_rad As Double
    Private UTMzone As Integer

    Private PreviewImage As Boolean
    Private NearestPoint As Integer
    Private StartingTime As String

    Private Preview3D As Boolean
    Private Z_Exageration As Double

#End Region

End Class
