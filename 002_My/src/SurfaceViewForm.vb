' Defines the SurfaceViewForm class, with a public Title and private fields for a source path, a
' color index and scheme, altitude and azimuth values, z and scale factors, an elevation range,
' and axis and rendering flags.
Imports System.Windows.Forms.DataVisualization.Charting
Imports System.Windows.Forms.VisualStyles.VisualStyleElement
Imports MaxRev.Gdal.Core
Imports OSGeo.OSR
Imports OSGeo.GDAL
Imports System.Math
Imports System.Windows.Forms.VisualStyles
Imports NetTopologySuite

Public Class SurfaceViewForm
    Public Title As String
    Private _sourcePath As String
    Private _colorIndex As Integer
    Private _altitude As Double
    Private _azimuth As Double
    Private _zFactor As Double
    Private _scaleFactor As Double
    ''' <summary>
    ''' Both numeric bounds start at zero, so the range is 0 to 0 until assigned.
    ''' </summary>
    Private _minElevation As Double
    Private _maxElevation As Double
    Private _showAxes As Boolean
    Private _isRendering As Boolean
    Private _colorScheme As String
End Class
