''' <summary>
''' Exposes one public terrain layer field for callers to set and read.
''' </summary>
Public Class RenderSettingsForm

    Public Layer As SurfaceDefaults.TerrainLayer

End Class
