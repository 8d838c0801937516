''' <summary>
''' Declares the private state of a form as fields only: an input path, minimum and maximum X, Y and
''' Z values, a string array, arrays of latitude, longitude, X, Y, elevation and station values,
''' input and output paths, a flag and preview settings.
''' </summary>
Public Class ResultForm
    'SrcML Water Surface Elevation overlay
#Region "form variables and properties"
    Private InputPath14 As String
    Private minX14 As Double
    Private maxX14 As Double
    Private minY14 As Double
    Private maxY14 As Double
    Private minZ14 As Double
    Private maxZ14 As Double
    Private str As String()
    Private c_Lat As Double()
    Private c_Lon As Double()
    Private c_X As Double()
    Private c_Y As Double()
    Private c_Elev As Double()
    Private c_Station As Double()
    Private InputSrcMLPath As String
    Private InputWSEPath As String
    Private SrcMLwaterSurface As Boolean
    Private OutputPath As String
    Private Preview3D As Boolean
    Private Z_Exageration As Double
#End Region

End Class
