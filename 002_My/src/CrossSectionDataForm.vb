' Holds the state this partial form class shares across its members: selection indices, geometry
' models, section and observation arrays, chart display buffers and export forms.
Imports System.Windows.Forms.DataVisualization.Charting

Partial Public Class CrossSectionDataForm

    Public SelectedSectionIndex As Integer
    Public SelectedSeriesIndex As Integer
    Public SectionModel As GeometryStructs.TinMesh
    Public ObservationModel As GeometryStructs.PolyFace
    Public Sections() As ChannelAnalysisForm.SectionProperties
    ''' <summary>
    ''' Jagged array with three levels of indexing.
    ''' </summary>
    Dim DisplayAux()()() As Double
    Dim DisplayValues()() As Double
    Public IsDataLoaded As Boolean
    Public Observations() As ChannelAnalysisForm.CrossSectionData
    Public SeriesCount As Integer
    Public SeriesIndices() As Integer
    Dim SegmentPoints As List(Of DataPoint)
    Dim ExportForms As List(Of GridExportForm)
    Dim PreviousSelection As Integer
    ''' <summary>
    ''' Being ReadOnly, this can only be set in a declaration initializer or a constructor.
    ''' </summary>
    Private ReadOnly MaxHeight As Integer
End Class
