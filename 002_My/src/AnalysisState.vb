' Holds process-wide analysis state as Shared fields, so every reader and writer works on one
' copy. It covers raster grids of elevation, slope and aspect with their size and no-data value,
' and flow-routing arrays of directions, receivers, donors, outlets and order. It also keeps
' MapWinGIS input and output shapefiles, TIN meshes, a bounding box and per-feature measures.
Imports MapWinGIS

Public NotInheritable Class AnalysisState
    Public Shared ProcessCount As Integer
    Public Shared Document As ShapeDocument
    ''' <summary>
    ''' These Single-precision grids are separate from the Double arrays Elevations and Slopes
    ''' below, and nothing here ties the two sets together.
    ''' </summary>
    Public Shared ElevationValues As Single()
    Public Shared SlopeValues As Single()
    Public Shared AspectValues As Single()
    Public Shared CellSize As Double
    Public Shared IsLoaded As Boolean
    Public Shared RowCount As Integer
    Public Shared ColumnCount As Integer
    Public Shared MaxElevation As Double
    Public Shared NoDataValue As Double
    Public Shared FlowDirections As Integer()
    Public Shared Receivers As Integer()
    Public Shared Donors As Integer()
    Public Shared Outlets As Integer()
    Public Shared Order As Integer()
    Public Shared OutletCount As Integer
    Public Shared InputPath As String
    Public Shared OutputPath As String
    Public Shared StartMesh As GeometryStructs.TinMesh
    Public Shared EndMesh As GeometryStructs.TinMesh
    Public Shared MinX As Double
    Public Shared MinY As Double
    Public Shared MaxX As Double
    Public Shared MaxY As Double
    Public Shared Distances As Double()
    Public Shared TotalLength As Double
    Public Shared Areas As Double()
    Public Shared InputShapefile As Shapefile
    Public Shared OutputShapefile As Shapefile
    Public Shared FeatureCount As Integer
    Public Shared Nodes As GeometryStructs.TinMesh()
    Public Shared Elevations As Double()
    Public Shared Slopes As Double()
    Public Shared Accumulations As Double()
    Public Shared Weights As Double()
    Public Shared Curvatures As Double()
    Public Shared Lengths As Double()
    Public Shared Widths As Double()
    Public Shared Tolerance As Double
End Class
