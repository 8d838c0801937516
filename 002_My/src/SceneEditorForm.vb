' Holds the form's shared state: abstract scene layers that each supply a HelixToolkit SharpDX 3D
' element, a grid-cell structure, the viewer, origin coordinates, lists of layers and project
' nodes, and flags.
Imports HelixToolkit.Wpf.SharpDX

Partial Public Class SceneEditorForm
    Inherits System.Windows.Forms.Form

#Region "Objects, Layers..."

    ''' <summary>
    ''' Subclasses must supply Element; the placement, size, rotation and opacity fields are plain
    ''' public values with no checks.
    ''' </summary>
    Public MustInherit Class SceneLayer
        Public Name As String
        Public OffsetX As Double
        Public OffsetY As Double
        Public OffsetZ As Double
        Public Width As Double
        Public Height As Double
        Public Depth As Double
        Public Rotation As Double
        Public Opacity As Double
        Public MustOverride ReadOnly Property Element As Element3D
    End Class

    ''' <summary>
    ''' Pairs a grid cell's Row and Column indices with its X and Y coordinates.
    ''' </summary>
    Public Structure GridPoint
        Public Row As Integer
        Public Column As Integer
        Public X As Double
        Public Y As Double
    End Structure


#End Region
#Region "Property"
    Public Viewer As ViewerWindow
    Public _originX As Double
    Public _originY As Double
    Public _originZ As Double
    Private _isLoaded As Boolean
    Public _layers As List(Of SceneLayer)
    Public _items As List(Of HydrologyData.ProjectNode)


    Private _isUpdating As Boolean

    ''' <summary>
    ''' Because this is a Const, the value 3 is compiled into any code that reads it.
    ''' </summary>
    Public Const MaxLayers As Integer = 3

#End Region

End Class
