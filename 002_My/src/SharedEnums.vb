''' <summary>
''' Enumerations and delegates that the declarations name. Each enum's zero value is the value of an
''' unset field.
''' </summary>
Public Enum AggregationMode As Integer
    Mean = 0
    Sum = 1
    Maximum = 2
End Enum

Public Enum ClassificationMethod As Integer
    EqualInterval = 0
    Quantile = 1
    NaturalBreaks = 2
End Enum

Public Enum MarkerShape As Integer
    Circle = 0
    Square = 1
    Triangle = 2
End Enum

Public Enum ExportFormat As Integer
    Text = 0
    Csv = 1
End Enum

Public Enum FlowOutputKind As Integer
    Depth = 0
    Velocity = 1
    WaterSurface = 2
End Enum

Public Enum LayerKind2 As Integer
    Shapefile = 0
    Raster = 1
    Mesh = 2
End Enum

Public Enum MapServiceKind As Integer
    Tile = 0
    Wms = 1
End Enum

Public Enum ModelElementKind As Integer
    Point = 0
    Line = 1
    Polygon = 2
End Enum

Public Enum RoughnessSource As Integer
    Constant = 0
    Raster = 1
    Table = 2
End Enum

''' <summary>
''' The geometry kind of a shapefile layer.
''' </summary>
Public Enum ShapeKind As Integer
    Point = 0
    Line = 1
    Polygon = 2
End Enum

Public Enum SlopeStyle As Integer
    Degrees = 0
    Percent = 1
End Enum

Public Enum SurfaceMode As Integer
    Elevation = 0
    Depth = 1
End Enum

Public Enum TileServiceType As Integer
    Xyz = 0
    Wms = 1
End Enum

Public Enum TimeSeriesMode As Integer
    Snapshot = 0
    Series = 1
End Enum

Public Enum WetFilter As Integer
    All = 0
    WetOnly = 1
    DryOnly = 2
End Enum

''' <summary>
''' Water depth at a point.
''' </summary>
Public Delegate Function DepthFunction(x As Double, y As Double) As Double

''' <summary>
''' Returns the velocity components at a point through u and v.
''' </summary>
Public Delegate Sub VelocityFieldHandler(x As Double, y As Double, ByRef u As Double, ByRef v As Double)

''' <summary>
''' Transforms a point in place.
''' </summary>
Public Delegate Sub PointTransformHandler(ByRef x As Double, ByRef y As Double)
