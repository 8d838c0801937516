' Declares the form's shared fields and two structures that group per-section arrays and scalar
' results; no procedures appear here.
Imports GeometryStructs
Imports System.Data.SqlClient
Imports System.Web.Script.Serialization
Imports System.Windows.Forms.DataVisualization.Charting
Imports netDxf.Entities
Imports WinForms = System.Windows.Forms

Partial Public Class ChannelAnalysisForm
    Structure CrossSectionData
        Dim _startStation As Double
        Dim _endStation As Double
        Dim _stationValues() As Double
        Dim _elevationValues() As Double
        Dim _roughnessValues() As Double
        Dim _bankValues() As Double
        ''' <summary>
        ''' This is a jagged array, so each element is a separate Double array whose length may
        ''' differ from the others.
        ''' </summary>
        Dim _pointCoordinates()() As Double
    End Structure
    Structure SectionProperties
        Dim _area As Double
        Dim _wettedPerimeter As Double
        Dim _topWidth As Double
        Dim _hydraulicRadius As Double
        Dim _velocity As Double
        Dim _energy As Double
        Dim _specificEnergy As Double
        Dim _momentum As Double
        Dim _froudeValue As Double
        Dim _shearStress As Double
        Dim _depthRatio As Double
        Dim _conveyance As Double
        Dim _stageValues() As Double
        Dim _velocityValues() As Double
    End Structure

    Dim _activeIndex As Integer
    ''' <summary>
    ''' This is the only field with an initializer, so it starts as an empty list while the other
    ''' reference fields start as Nothing.
    ''' </summary>
    Dim highlightedPoints As List(Of DataPoint) = New List(Of DataPoint)()
    Dim _shapefileSource As ShapefileSource
    Dim _selectedSection As Integer
    Dim _sectionCount As Integer
    Dim _baseTin, _compareTin As TinMesh
    Dim _minElevation, _maxElevation As Double
    Dim _polyFace As PolyFace
    Dim _currentPointIndex As Integer
    Dim _isLoading As Boolean
    Dim _mode As Integer

    Dim _stations() As Double
    Dim _elevations() As Double
    Dim _sectionProperties() As ChannelAnalysisForm.SectionProperties

    Dim _entryDetailsForm As EntryDetailsForm
    Dim _layerName, _fieldName, _filePath As String
    Dim _fieldIndex As Integer
    Dim _slope As Double
    Dim _iterationCount As Integer
    Dim _discharge, _manningN, _minStation, _maxStation As Double
    ''' <summary>
    ''' CrossSectionData is a value type, so reading an element into a local variable copies it, and
    ''' edits must be written back to the array.
    ''' </summary>
    Dim _crossSections() As CrossSectionData

    ''' <summary>
    ''' Dim inside a class already means Private, so these two fields have the same access as the
    ''' others.
    ''' </summary>
    Private _bankCount As Integer
    Private _bankIndices() As Integer

End Class
