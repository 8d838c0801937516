''' <summary>
''' Enumerations and delegates that the declarations name; no code reads their members yet.
''' </summary>
Public Enum AggregationMode As Integer
    Mean = 0
End Enum

Public Enum ClassificationMethod As Integer
    EqualInterval = 0
End Enum

Public Enum MarkerShape As Integer
    Circle = 0
End Enum

Public Enum ExportFormat As Integer
    Text = 0
End Enum

Public Enum FlowOutputKind As Integer
    Depth = 0
End Enum

Public Enum LayerKind2 As Integer
    Shapefile = 0
End Enum

Public Enum MapServiceKind As Integer
    Tile = 0
End Enum

Public Enum ModelElementKind As Integer
    Point = 0
End Enum

Public Enum RoughnessSource As Integer
    Constant = 0
End Enum

''' <summary>
''' The geometry kind of a shapefile layer.
''' </summary>
Public Enum ShapeKind As Integer
    Point = 0
End Enum

Public Enum SlopeStyle As Integer
    Degrees = 0
End Enum

Public Enum SurfaceMode As Integer
    Elevation = 0
End Enum

Public Enum TileServiceType As Integer
    Xyz = 0
End Enum

Public Enum TimeSeriesMode As Integer
    Snapshot = 0
End Enum

Public Enum WetFilter As Integer
    All = 0
End Enum

Public Delegate Sub DepthFunction()

Public Delegate Sub VelocityFieldHandler()

Public Delegate Sub PointTransformHandler()
