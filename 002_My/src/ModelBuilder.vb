' Ties shapefile shapes to 3D scene elements. ShapeElement holds one shape's source shapefile and
' index, mesh, style, coordinate arrays and pipe settings. ShapeLeaf adds a layer context and a
' parent LayerNode, which groups leaves under a project node and tree item. On refresh, BuildModel
' turns the context's current value into a step state. CreateWorkItem stores that state and gets
' the work from the parent's project surface.
Imports HelixToolkit.Wpf.SharpDX
Imports MapWinGIS

Module ModelBuilder

    Public ReadOnly Property DefaultStyle As RenderStyle

    Public Class ShapeElement
        Inherits SceneEditorForm.SceneLayer

        Public sourceShapefile As Shapefile
        Public shapeIndex As Integer
        Public meshModel As MeshGeometryModel3D
        Public styleInfo As RenderStyle
        Public layerName As String
        ''' <summary>
        ''' A leaf's built state is marked valid only when xValues has been set; yValues plays no
        ''' part in that check.
        ''' </summary>
        Public xValues As Double()
        Public yValues As Double()
        Public shapeKind As PipeShape
        Public upstreamInvert As Double
        Public downstreamInvert As Double
        Public spanDiameter As Double
        Public pipeRise As Double
        Public wallThickness As Double

        Public ReadOnly Property IsHidden As Boolean

        Public Overrides ReadOnly Property Element As Element3D

        Public ReadOnly Property Caption As String
    End Class

    Public Class LayerNode
        Inherits SceneEditorForm.SceneLayer

        Public _layer As HydrologyData.ProjectNode
        Public treeItem As TreeNode
        Public ReadOnly leaves As List(Of ShapeLeaf)
        Public isExpanded As Boolean

        Public Overrides ReadOnly Property Element As Element3D
    End Class

    Public Structure RenderStyle
        Public _hasOutline As Boolean
        Public _fillColor As System.Drawing.Color
        Public _lineWidth As Single
        Public _dashLength As Single
        Public _offsetX As Single
        Public _offsetY As Single
    End Structure

    Partial Public Class ShapeLeaf
        Inherits ShapeElement
        Implements HydrologyData.IRefreshable, HydrologyData.IModelFactory

        Private ReadOnly _context As HydrologyData.LayerContext
        Public _parentNode As LayerNode
        Public _name As String

        Public Sub Refresh() Implements HydrologyData.IRefreshable.Refresh
            ' The dirty flag is cleared only after Execute returns, so a failing work item leaves
            ' the context marked dirty.
            CreateWorkItem(BuildModel(_context.State.Value, False)).Execute()
            _context.IsDirty = False
        End Sub

        ''' <summary>
        ''' Name comes from _name and Value is passed through unchanged.
        ''' </summary>
        Friend Function BuildModel(value As Double, reportSedimentData As Boolean) As HydrologyData.StepState Implements HydrologyData.IModelFactory.BuildModel
            Return New HydrologyData.StepState With {.Name = _name, .Value = value, .IsValid = xValues IsNot Nothing}
        End Function

        ''' <summary>
        ''' A leaf has no mesh work of its own; its work is that of the surface of the project its
        ''' parent node shows.
        ''' </summary>
        Friend Function CreateWorkItem(state As HydrologyData.StepState) As HydrologyData.WorkItem Implements HydrologyData.IModelFactory.CreateWorkItem
            ' The state is stored before delegating, so the context keeps it even if the parent
            ' call fails; _parentNode must be set first.
            _context.State = state
            Return _parentNode._layer.Surface.CreateWorkItem(state)
        End Function
    End Class

    ''' <summary>
    ''' Explicit values keep stored integers mapping to the same shape.
    ''' </summary>
    Public Enum PipeShape As Integer
        Box = 0
        Circular = 1
    End Enum

End Module
