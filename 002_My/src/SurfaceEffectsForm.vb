' Declares a form whose public Settings field holds a terrain drawing shape layer.
Imports HelixToolkit
Imports HelixToolkit.Maths
Imports HelixToolkit.Wpf.SharpDX

Public Class SurfaceEffectsForm
    Public Settings As TerrainDrawing.ShapeLayer
End Class
