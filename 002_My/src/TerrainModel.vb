''' <summary>
''' Defines data-only types for terrain features and raster access. These are a feature record with
''' geometry, series and statistics fields, private holders for a GDAL dataset with its band and for
''' a rectangular tile of Single values, and two enumerations with fixed integer values. No type
''' here declares a method.
''' </summary>
Public Module TerrainModel

    Private Const BlockSize As Integer = 512
    ''' <summary>
    ''' Typed Single like RasterTile.Values, so comparing it with those elements needs no widening
    ''' to Double.
    ''' </summary>
    Private Const NoDataValue As Single = -9999.0F

    Public Class ModelFeature
        Public Name As String
        Public Description As String
        Public Index As Integer
        Public SampleCount As Integer
        Public Shape As FeatureShape
        Public Operation As ValueOperation
        Public Width As Double
        Public Height As Double
        Public Length As Double
        Public Elevation As Double
        Public Slope As Double
        ''' <summary>
        ''' Friend members from here on are visible only inside this assembly, unlike the Public
        ''' fields above; array and List fields stay Nothing until assigned.
        ''' </summary>
        Friend Depths() As Double
        Friend Velocities() As Double
        Friend Stages() As Double
        Friend Flows() As Double
        Friend Volumes() As Double
        Friend Times() As Double
        Friend Areas() As Double
        Friend Levels() As Double
        Friend Roughness As Double
        Friend Gradient As Double
        Friend Porosity As Double
        Friend Friction As Double
        Friend Capacity As Double
        Friend Indices() As Integer
        Friend Inflows() As Double
        Friend Outflows() As Double
        Friend Rainfall() As Double
        Friend Evaporation() As Double
        Friend Infiltration() As Double
        Friend Pressures() As Double
        Friend Temperatures() As Double
        Friend Snapshots As List(Of Double())
        Friend Profiles As List(Of Double())
        Friend Runner As ShapeDocument
        Friend Weights() As Double
        Friend Offsets() As Double
        Friend Bounds() As Double
        Friend Minimum As Double
        Friend Maximum As Double
        Friend Mean As Double
        Friend Variance As Double
        Friend Total As Double
        Friend Scale As Double
        Friend Coefficients() As Double
        Friend Residuals() As Double
        Friend Threshold As Double
        Friend Tolerance As Double
        Friend Delay As Double
        Friend Duration As Double
        Friend Limit As Double
        Friend Margin As Double
        Friend Interval As Double
        Friend Phase As Double
        Friend Shift As Double
        Friend Ratio As Double
        Friend Bias As Double
        Friend Factor As Double
        ''' <summary>
        ''' Shared and ReadOnly with no initializer: one value for all instances, assignable only in
        ''' a Shared constructor, otherwise Nothing.
        ''' </summary>
        Private Shared ReadOnly Culture As System.Globalization.CultureInfo
    End Class

    ''' <summary>
    ''' Private to the module, so no Public member of the module can expose it.
    ''' </summary>
    Private Class RasterLayer
        Public RasterSource As OSGeo.GDAL.Dataset
        ''' <summary>
        ''' In GDAL a Band is usable only while its Dataset stays open, so if this band comes from
        ''' RasterSource, that dataset must outlive it.
        ''' </summary>
        Public SourceBand As OSGeo.GDAL.Band
        Public MinValue As Double
        Public MaxValue As Double
        Public NoDataLimit As Double
        Public CellScale As Double
        Public Row As Integer
        Public Column As Integer
        Public Weight As Double
        Public IsDirty As Boolean
    End Class

    ''' <summary>
    ''' Members carry explicit integer values, so reordering them leaves stored or compared numbers
    ''' unchanged.
    ''' </summary>
    Public Enum ValueOperation As Integer
        SetValue = 0
        SetIfHigher = 1
        SetIfLower = 2
        Add = 3
    End Enum

    Public Enum FeatureShape As Integer
        Levee = 0
        Channel = 1
        Polygon = 2
        Rectangle = 3
        Ellipse = 4
        Triangle = 5
        Pier = 6
        Tree = 7
    End Enum

    Public Class IndexPair
        Public RowIndices() As Integer
        Public ColumnIndices() As Integer
    End Class

    Private Class RasterTile
        Public Layer As RasterLayer
        Public StartRow As Integer
        Public EndRow As Integer
        Public StartColumn As Integer
        Public EndColumn As Integer
        ''' <summary>
        ''' Nothing in this class ties the array's length to the row and column bounds above.
        ''' </summary>
        Public Values() As Single
    End Class

End Module
