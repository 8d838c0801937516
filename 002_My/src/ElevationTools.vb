' Declares the point-cloud data shapes and limits this module shares. These are a module-level
' PointCloudInfo value, size, grid, angle, percent and thread limits as constants, and
' field-holder types for layers, export settings, styles, buffers, estimate results and jobs. None
' of the types carries logic; PointLayer only overrides the scene layer's Element property.
' PointCloudInfo is held by value inside PointStyle and PointLayer, so each keeps its own copy of
' the scalar fields while sharing any arrays those fields point to.
Imports Numerics = System.Numerics

Public Module ElevationTools

    ''' <summary>
    ''' Being a Structure, CurrentInfo is copied on assignment; a copy shares the Labels, Codes and
    ''' Palette arrays but not the scalar fields.
    ''' </summary>
    Private CurrentInfo As PointCloudInfo
    Public Const MaxPoints As Integer = 20000000
    Private Const GridSize As Double = 32.0
    Private Const MaxAngle As Double = 90.0
    Private Const MaxPercent As Double = 100.0
    ''' <summary>
    ''' Five chunks of this size make up MaxPoints (5 × 4,000,000 = 20,000,000).
    ''' </summary>
    Private Const ChunkSize As Long = 4000000L
    Private Const MaxThreads As Integer = 8

    ''' <summary>
    ''' A ReadOnly auto-property can be set only during initialization. Because PointCloudInfo is a
    ''' Structure, every read returns a copy, so field changes made on the result are not stored
    ''' back.
    ''' </summary>
    Public ReadOnly Property Info As PointCloudInfo

    Public Class PointLayer
        Inherits SceneEditorForm.SceneLayer

        Public Name As String
        Public Model As HelixToolkit.Wpf.SharpDX.PointGeometryModel3D
        Public Info As PointCloudInfo
        Public RedChannel As Byte()
        Public GreenChannel As Byte()
        Public BlueChannel As Byte()
        Public Intensities As Byte()
        Public Count As Integer
        Public Stride As Integer
        Public Source As String
        Friend Positions As Numerics.Vector3()

        Public Overrides ReadOnly Property Element As HelixToolkit.Wpf.SharpDX.Element3D
    End Class

    Public Class ExportSettings
        Public Width As Integer
        Public Height As Integer
        Public Header As Byte()
        Public Body As Byte()
        Public Footer As Byte()
        Public MinX As Double
        Public MinY As Double
        Public MaxX As Double
        Public MaxY As Double
        Public IsCompressed As Boolean
        Public Format As Byte
    End Class

    Public Structure PointStyle
        Public Info As PointCloudInfo
        Public Palette As System.Drawing.Color()
        Public Offset As Numerics.Vector3
    End Structure

    Friend NotInheritable Class PointBuffer
        Public Count As Integer
        Public Xs As Single()
        Public Ys As Single()
        Public Stride As Integer
        Public Scale As Double
        Public Origin As Numerics.Vector3
        Public Index As Integer
        Public Raw As Byte()
        Public Classes As Integer()
    End Class

    Public Structure PointCloudInfo
        Public Attribute As PointAttribute
        Public Threshold As Single
        Public Version As Integer
        Public IsLoaded As Boolean
        Public Name As String
        Public Labels() As String
        Public Codes() As Integer
        Public Palette() As System.Drawing.Color
        Public IsCropped As Boolean
        Public Opacity As Single
        Public Density As Double
        Public IsVisible As Boolean
        Public Limit As Integer
    End Structure

    ''' <summary>
    ''' A default EstimateResult has IsValid and IsFinal False and every number zero, so an unset
    ''' result reads as invalid.
    ''' </summary>
    Public Structure EstimateResult
        Public IsValid As Boolean
        Public Count As Long
        Public Minimum As Double
        Public Maximum As Double
        Public Average As Double
        Public Total As Double
        Public IsFinal As Boolean
    End Structure

    ''' <summary>
    ''' Private to the module, so only ElevationTools code can create it; Locks is ReadOnly, which
    ''' fixes the array reference but still allows its elements to be replaced.
    ''' </summary>
    Private NotInheritable Class PointJob
        Public Path As String
        Public Size As Long
        Public Count As Integer
        Public MinX As Double
        Public MinY As Double
        Public MinZ As Double
        Public MaxX As Double
        Public MaxY As Double
        Public MaxZ As Double
        Public CenterX As Double
        Public CenterY As Double
        Public CenterZ As Double
        Public IsReady As Boolean
        Public IsStarted As Boolean
        Public IsDone As Boolean
        Public Context As ProgressHost
        Public Token As System.Threading.CancellationToken
        Public Points As Numerics.Vector3()
        Public Red As Byte()
        Public Green As Byte()
        Public IsSorted As Boolean
        Public Scale As Double
        Public Width As Integer
        Public Height As Integer
        Public Spacing As Double
        Public Offset As Double
        Public Normals As Numerics.Vector3()
        Public Intensities As Single()
        Public Blue As Byte()
        Public Flags As Byte()
        Private ReadOnly Locks As Object()
        Public Counts As Long()
        Public Sums As Double()
        Public Squares As Double()
        Private Processed As Long
    End Class

    ''' <summary>
    ''' Elevation is the first member and so has value 0, which makes it the Attribute of any
    ''' default PointCloudInfo.
    ''' </summary>
    Public Enum PointAttribute
        Elevation
        Classification
        Image
        PointRGB
    End Enum

End Module
