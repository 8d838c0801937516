' Holds a layer name and a Helix line model for a settings form.
Imports HelixToolkit.SharpDX
Imports System.Numerics
Imports SharpDX

Partial Public Class DemSettingsForm2

    Public LayerName As String

    Public LineModel As HelixToolkit.Wpf.SharpDX.LineGeometryModel3D

End Class
