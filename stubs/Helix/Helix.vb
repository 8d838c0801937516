' Stand-in for HelixToolkit.SharpDX and HelixToolkit.Wpf.SharpDX (a 3-D renderer): plain types the
' program declares; the geometry models are Element3D.
Namespace HelixToolkit.SharpDX
    Public Class MeshGeometry3D
    End Class

    Public Class LineGeometry3D
    End Class

    Public Class PointGeometry3D
    End Class

    Public Class TextureModel
    End Class

    Public Class EffectsManager
    End Class

    Public Class DefaultEffectsManager
        Inherits EffectsManager
    End Class
End Namespace

Namespace HelixToolkit.SharpDX.Model
    Public Class MaterialCore
    End Class
End Namespace

Namespace HelixToolkit.SharpDX.Utilities
    Public Class NVOptimusEnabler
    End Class
End Namespace

Namespace HelixToolkit.Wpf.SharpDX
    Public Class Element3D
    End Class

    Public Class MeshGeometryModel3D
        Inherits Element3D
    End Class

    Public Class PointGeometryModel3D
        Inherits Element3D
    End Class

    Public Class LineGeometryModel3D
        Inherits Element3D
    End Class

    Public Class GroupModel3D
        Inherits Element3D
    End Class

    ''' <summary>
    ''' A plain class here, not a WPF control as the library's Viewport3DX is, so it cannot be
    ''' shown.
    ''' </summary>
    Public Class Viewport3DX
    End Class

    Public Class DirectionalLight3D
    End Class

    Public Class AmbientLight3D
    End Class

    Public Class EnvironmentMap3D
    End Class

    Public Class Camera
    End Class
End Namespace
