' Declares the form's data holders: a private per-point record, a public record of parallel
' arrays, station and elevation bounds, value arrays and a current index. Nothing here fills or
' reads them.
Imports MathNet.Numerics.Interpolation
Imports System.Windows.Forms.VisualStyles.VisualStyleElement.TrackBar
Imports System.Windows.Forms.VisualStyles.VisualStyleElement.Window
Imports MathNet.Numerics
Imports MathNet.Numerics.LinearAlgebra
Imports MathNet.Numerics.Statistics
Imports System.Windows.Forms

Public Class CrossSectionForm
    Private Structure SeriesPoint
        Dim _tag As Object
        Dim _station As Double
        Dim _elevations() As Double
        Dim _offset As Double
        Dim _face As GeometryStructs.PolyFace
    End Structure
    ''' <summary>
    ''' Each array is sized on its own, so any code that pairs entries by position must keep the
    ''' lengths equal.
    ''' </summary>
    Public Structure CrossSectionData
        Dim _stationDistances() As Double
        Dim _surfaceElevations() As Double
        Dim _bedElevations() As Double
        Dim _labels() As Object
        Dim _notes() As Object
        Dim _pointIndices() As Integer
        Dim _tags() As Object
    End Structure
    Public _minElevation As Double, _maxElevation As Double
    Private _minStation As Double, _maxStation As Double

    ''' <summary>
    ''' _stationValues and _elevationValues are separate arrays, and nothing here keeps them the
    ''' same length.
    ''' </summary>
    Public _stationValues() As Double
    Public _elevationValues() As Double
    Private _currentIndex As Integer

End Class
