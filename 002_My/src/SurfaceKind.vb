''' <summary>
''' Three surface kinds, water surface, depth and texture, valued 0 to 2.
''' </summary>
Public Enum SurfaceKind As Integer
    WaterSurface = 0
    Depth = 1
    Texture = 2
End Enum
