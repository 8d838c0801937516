''' <summary>
''' Defines a scene layer that keeps its source shapefile and offers a Helix point model as its
''' element, and a private holder for point geometry with size and opacity values.
''' </summary>
Public Module PointLayerBuilder
    Public Class PointLayerItem
        Inherits SceneEditorForm.SceneLayer
        Public SourceShapefile As MapWinGIS.Shapefile
        Public PointModel As HelixToolkit.Wpf.SharpDX.PointGeometryModel3D

        Public Overrides ReadOnly Property Element As HelixToolkit.Wpf.SharpDX.Element3D
            Get
                Return PointModel
            End Get
        End Property
    End Class

    Private NotInheritable Class PointData
        Public Geometry As HelixToolkit.SharpDX.PointGeometry3D
        Public Size As Double
        Public Opacity As Double
    End Class

End Module
