''' <summary>
''' Holds the tool form's state as private fields: counts and indices, output naming text, option
''' flags, MapWinGIS shape and shapefile references, grid arrays, and two small value structures.
''' </summary>
Public Class ShapefileToolForm

    Private _initialized As Boolean
    Private _rowCount As Integer
    Private _columnCount As Integer
    Private _fieldIndex As Integer
    Private _layerHandle As Integer
    Private _outputPath As String
    Private _cancelled As Boolean
    Private _fieldName As String
    Private _useSelection As Boolean
    Private _shapeCount As Integer
    Private _processedCount As Integer
    Private _hasBoundary As Boolean
    Private _boundaryShape As MapWinGIS.Shape
    Private _cellCount As Integer
    ''' <summary>
    ''' Array fields such as _cells, _visited and _mask start as Nothing and must be sized before
    ''' any element is read.
    ''' </summary>
    Private _cells As GridCell()
    Private _visited As Boolean(,)
    Private _rowIndices As Integer()
    Private _columnIndices As Integer()
    Private _currentIndex As Integer
    Private _mask As Boolean(,)
    Private _currentShape As MapWinGIS.Shape
    Private _shapefile As MapWinGIS.Shapefile
    Private _sourceHandle As Integer
    Private _prefix As String
    Private _suffix As String
    Private _advanced As Boolean
    Private _unitName As String
    Private _clip As Boolean
    Private _methodIndex As Integer
    Private _scale As Double
    ''' <summary>
    ''' Being Const, these values are the same for every instance and cannot be reassigned at run
    ''' time.
    ''' </summary>
    Private Const NoDataValue As Double = -9999.0
    Private Const LargeValue As Double = 100000000.0
    Private _mapController As MapController
    Private _meshProject As MeshProject
    Private _threshold As Double
    Private _targetName As String
    Private _targetIndex As Integer

    ''' <summary>
    ''' A value type, so copying a GridCell out of _cells copies Row and Column, and changing the
    ''' copy leaves the array entry unchanged.
    ''' </summary>
    Public Structure GridCell
        Public Row As Integer
        Public Column As Integer
    End Structure

    Public Structure ExtentInfo
        Public MinX As Double
        Public MinY As Double
        Public PointCount As Integer
        Public Flags As Integer
        Public Area As Double
    End Structure

End Class
