' Exports shapes through GDAL/OGR, as a module of constants and private helper classes.
' LayerExportContext carries one OGR layer, its feature definition and export counters. ExportJob
' combines a GridStitcher, that context, model features, and outer and inner ring lists.
' ProgressState holds a progress callback, a cancel check and an index range. PointIndexBuilder
' keeps coordinate lists with a bucket map, an origin, a cell size and column and row counts,
' while ShapeData and RingCollection carry ring coordinates.
#Region "Imports"

Imports OSGeo.GDAL
Imports OSGeo.OGR

#End Region '"Imports"

Public Module ShapeExporter

#Region "Constants"

    Public Const CoordinateScale As Long = 10000000L

    Private Const BlockFactor As Integer = 8

    ''' <summary>
    ''' LargeBufferSize is twice SmallBufferSize and equals ShapeDocument.MaxFileSize, 16,000,000.
    ''' </summary>
    Private Const LargeBufferSize As Long = 16000000L
    Private Const SmallBufferSize As Long = 8000000L

#End Region '"Constants"

#Region "Helper classes"
    Private NotInheritable Class PointIndexBuilder

#Region "Fields"

        Private ReadOnly _xValues As List(Of Double)

        Private ReadOnly _yValues As List(Of Double)

        Private ReadOnly _zValues As List(Of Double)

        Private _buckets As Dictionary(Of Long, List(Of Integer))

        Private _originX As Double

        Private _originY As Double

        Private _cellSize As Double

        Private _columnCount As Integer

        Private _rowCount As Integer

#End Region '"Fields"

#Region "Properties"

        Public ReadOnly Property IsEmpty As Boolean

#End Region '"Properties"

    End Class
#End Region '"Helper classes"

#Region "Nested Types"

    Private NotInheritable Class RingCollection
        Public _rings As List(Of ShapeData)
    End Class

#End Region '"Nested Types"

    Private NotInheritable Class LayerExportContext
#Region "Fields"

        Public _layer As OSGeo.OGR.Layer

        Public _featureDefn As OSGeo.OGR.FeatureDefn

        Public _hasZ As Boolean

        Public _featureCount As Long

        Public _isExporting As Boolean

        Public _writeAttributes As Boolean

        ''' <summary>
        ''' RasterLayer is one IRasterProcessor, and its adiu always returns Nothing, so a
        ''' RasterLayer here supplies values through ghqm but no ShapeDocument.
        ''' </summary>
        Public _sourceRef As IRasterProcessor

        Public _targetRef As IRasterProcessor

        Public _tolerance As Double

        Public _totalFeatures As Integer

        Public _processedFeatures As Integer

        Public _partIndex As Integer

        Public _startRow As Integer

        Public _endRow As Integer

        Public _fieldCount As Integer

        Public _fieldIndex As Integer

        Public _pointCount As Integer

        Public _errorCount As Integer

#End Region '"Fields"

    End Class

    Private NotInheritable Class ProgressState

#Region "Fields"

        ''' <summary>
        ''' Both delegates are Nothing until assigned, so each must be checked before it is invoked.
        ''' </summary>
        Public _onProgress As Action(Of Integer)

        Public _isCancelRequested As Func(Of Boolean)

        Public _startIndex As Integer

        Public _endIndex As Integer

#End Region '"Fields"

    End Class

    Private NotInheritable Class ExportJob

#Region "Fields"

        Private ReadOnly _stitcher As GridStitcher

        ''' <summary>
        ''' ReadOnly, so a job keeps the same stitcher and context for its whole life.
        ''' </summary>
        Private ReadOnly _context As LayerExportContext

        Public ReadOnly _shapes As List(Of TerrainModel.ModelFeature)

        Public _outerRings As List(Of PatchEntry)

        Public _innerRings As List(Of PatchEntry)

#End Region '"Fields"

    End Class

    Private NotInheritable Class ShapeData
        Public _partCount As Integer
        Public _xs() As Double
        Public _ys() As Double
        Public _zs() As Double
    End Class

End Module
