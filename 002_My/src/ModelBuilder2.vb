' Declares a scene layer whose 3D element is a Helix group model, along with a scaling-mode enum
' and private holders for meshes, materials, transforms, bounds and vertex lists. The layer hands
' its group model to scene code through the overridden Element property. Scene code that reads
' Element therefore gets GroupModel, or Nothing until GroupModel is assigned. The holder classes
' are private to the module, so only code inside it can create or read them.
Imports MapWinGIS
Imports System.Numerics

Public Module ModelBuilder2

    Public Class ModelLayerItem
        Inherits SceneEditorForm.SceneLayer

        Public Anchor As MapWinGIS.Point
        Public IsClosed As Boolean
        Public Coordinates As List(Of Double())
        Public Label As String
        Public Elevation As Double
        Public Scale As ScaleMode


        Public Offset As Double

        Public GroupModel As HelixToolkit.Wpf.SharpDX.GroupModel3D


        Public Overrides ReadOnly Property Element As HelixToolkit.Wpf.SharpDX.Element3D
            Get
                Return GroupModel
            End Get
        End Property

    End Class

    ''' <summary>
    ''' None is 0, so it is also the value an unassigned Scale field on a layer item starts with.
    ''' </summary>
    Public Enum ScaleMode
        None = 0
        ByHeight = 1
        ByWidth = 2
    End Enum

    ''' <summary>
    ''' Gathers extrusion meshes, materials and transforms with Min and Max bounds on three axes;
    ''' the bounds start at 0 until assigned.
    ''' </summary>
    Private NotInheritable Class ExtrusionData
        Public Meshes As List(Of HelixToolkit.SharpDX.MeshGeometry3D)
        Public Materials As List(Of HelixToolkit.SharpDX.Model.MaterialCore)
        Public Transforms As List(Of Matrix4x4)
        Public Coordinates As List(Of Double())
        Public Count As Integer
        Public MinX As Double
        Public MinY As Double
        Public MinZ As Double
        Public MaxX As Double
        Public MaxY As Double
        Public MaxZ As Double
        Public Scale As Double
        Public Angle As Double

    End Class

    ''' <summary>
    ''' Keeps vertex positions and normals as separate lists next to an already built mesh and its
    ''' material.
    ''' </summary>
    Private Class MeshPartInfo
        Public Mesh As HelixToolkit.SharpDX.MeshGeometry3D
        Public Material As HelixToolkit.SharpDX.Model.MaterialCore
        Public Name As String
        Public Positions As List(Of Vector3)
        Public Normals As List(Of Vector3)
    End Class

    ''' <summary>
    ''' Raw vertex, index and texture-coordinate lists plus a material; each list is Nothing until
    ''' assigned.
    ''' </summary>
    Private NotInheritable Class MeshData
        Public Vertices As List(Of Vector3)
        Public Indices As List(Of Integer)
        Public TextureCoords As List(Of Vector2)
        Public Material As HelixToolkit.SharpDX.Model.MaterialCore
    End Class

    Private NotInheritable Class ModelPartData
        Public Meshes As List(Of HelixToolkit.SharpDX.MeshGeometry3D)
        Public Materials As List(Of HelixToolkit.SharpDX.Model.MaterialCore)
        Public MinX As Double
        Public MinY As Double
        Public MinZ As Double
    End Class

    ''' <summary>
    ''' Groups raw MeshData parts with an X and Y offset, whereas ModelPartData holds built meshes.
    ''' </summary>
    Private NotInheritable Class ModelGroupData
        Public Parts As List(Of MeshData)
        Public OffsetX As Double
        Public OffsetY As Double
    End Class


End Module
