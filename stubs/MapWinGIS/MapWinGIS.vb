' Stand-in for the MapWinGIS ActiveX library (namespace MapWinGIS) and its map control wrapper
' AxMapWinGIS.AxMap. A Shapefile keeps its shapes and drawing options in memory; AxMap is a plain
' control that holds the layers it is given, by handle and name, and draws nothing.
Namespace MapWinGIS
    Public Class Shapefile
        Private ReadOnly _shapes As New List(Of Shape)

        Public ReadOnly Property DefaultDrawingOptions As New ShapeDrawingOptions

        ''' <summary>Starts an empty shapefile in memory; no file is written.</summary>
        Public Function CreateNew(shapefileName As String, shapefileType As ShpfileType) As Boolean
            _shapes.Clear()
            Return True
        End Function

        ''' <summary>Adds the shape at the end and returns its index.</summary>
        Public Function EditInsertFeature(shape As Shape) As Integer
            _shapes.Add(shape)
            Return _shapes.Count - 1
        End Function
    End Class

    Public Class Shape
        Private ReadOnly _points As New List(Of Global.MapWinGIS.Point)

        ''' <summary>Setting it adds blank points at the end or drops the last ones.</summary>
        Public Property NumPoints As Integer
            Get
                Return _points.Count
            End Get
            Set(value As Integer)
                While _points.Count < value
                    _points.Add(New Global.MapWinGIS.Point)
                End While
                If _points.Count > value Then _points.RemoveRange(value, _points.Count - value)
            End Set
        End Property

        Public ReadOnly Property Point(pointIndex As Integer) As Global.MapWinGIS.Point
            Get
                Return _points(pointIndex)
            End Get
        End Property
    End Class

    Public Class Point
    End Class

    ''' <summary>Colours are OLE colours (0x00BBGGRR).</summary>
    Public Class ShapeDrawingOptions
        Public Property FillColor As UInteger
        Public Property FillType As tkFillType
        Public Property FillTransparency As Single
        Public Property LineOrHatchColor As UInteger
        Public Property LineWidth As Single
    End Class

    Public Class Image
    End Class

    Public Class GeoProjection
    End Class

    Public Class GlobalSettings
    End Class

    Public Class LinePattern
    End Class

    Public Class GridColorScheme
    End Class

    Public Enum tkFillType
        ftSolid
    End Enum

    Public Enum tkRedrawType
        RedrawAll
    End Enum

    Public Enum tkInterpolationMode
        imNone
    End Enum

    Public Enum ShpfileType
        SHP_NULLSHAPE = 0
        SHP_POINT = 1
        SHP_POLYLINE = 3
        SHP_POLYGON = 5
    End Enum

    Public Enum tkPointSymbolType
        ptSymbolStandard
    End Enum

    Public Enum PredefinedColorScheme
        FallLeaves
    End Enum
End Namespace

Namespace AxMapWinGIS
    Public Class AxMap
        Inherits Global.System.Windows.Forms.Control

        Private NotInheritable Class LayerEntry
            Public Handle As Integer
            Public Name As String = ""
            Public Layer As Object
        End Class

        ''' <summary>The layers by position, bottom first: the last one is on top.</summary>
        Private ReadOnly _layers As New List(Of LayerEntry)
        Private _nextHandle As Integer

        Public ReadOnly Property NumLayers As Integer
            Get
                Return _layers.Count
            End Get
        End Property

        ''' <summary>Puts the layer (a Shapefile or Image) on top and returns its new handle.</summary>
        Public Function AddLayer(layer As Object, visible As Boolean) As Integer
            _layers.Add(New LayerEntry With {.Handle = _nextHandle, .Layer = layer})
            _nextHandle += 1
            Return _nextHandle - 1
        End Function

        Private Function Entry(layerHandle As Integer) As LayerEntry
            Return _layers.First(Function(l) l.Handle = layerHandle)
        End Function

        Public Function get_LayerHandle(layerPosition As Integer) As Integer
            Return _layers(layerPosition).Handle
        End Function

        ''' <summary>-1 when no layer has this handle.</summary>
        Public Function get_LayerPosition(layerHandle As Integer) As Integer
            Return _layers.FindIndex(Function(l) l.Handle = layerHandle)
        End Function

        Public Function get_LayerName(layerHandle As Integer) As String
            Return Entry(layerHandle).Name
        End Function

        Public Sub set_LayerName(layerHandle As Integer, name As String)
            Entry(layerHandle).Name = name
        End Sub

        ''' <summary>Nothing when the layer is not a shapefile.</summary>
        Public Function get_Shapefile(layerHandle As Integer) As Global.MapWinGIS.Shapefile
            Return TryCast(Entry(layerHandle).Layer, Global.MapWinGIS.Shapefile)
        End Function

        Public Sub MoveLayerTop(initialPosition As Integer)
            Dim entry = _layers(initialPosition)
            _layers.RemoveAt(initialPosition)
            _layers.Add(entry)
        End Sub

        Public Sub Redraw()
            Invalidate()
        End Sub
    End Class
End Namespace
