' Holds one HelixToolkit effects manager shared by every ChartForm instance.
Imports HelixToolkit.Wpf.SharpDX
Imports HelixToolkit.SharpDX

Public Class ChartForm
    Public Shared _effectsManager As HelixToolkit.SharpDX.DefaultEffectsManager
End Class
