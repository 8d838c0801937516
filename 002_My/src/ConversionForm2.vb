' Defines the ConversionForm2 class, which keeps four private fields: an input path, an output
' path, a selected format name and a running flag.
Imports MaxRev.Gdal.Core
Imports NetTopologySuite
Imports OSGeo.OSR
Imports CircularProgressBar
Imports OSGeo.GDAL
Imports System.Windows.Forms.VisualStyles.VisualStyleElement
Imports System.Drawing.Drawing2D
Imports System.Math
Imports NetTopologySuite.IO
Imports NetTopologySuite.Features
Imports System.Windows.Forms.VisualStyles
Imports System.Windows.Forms.DataVisualization.Charting

Public Class ConversionForm2
    Private _inputPath As String
    Private _outputPath As String
    Private _selectedFormat As String
    ''' <summary>
    ''' The flag starts as False until code assigns it.
    ''' </summary>
    Private _isRunning As Boolean
End Class
