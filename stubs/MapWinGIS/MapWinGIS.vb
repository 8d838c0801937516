' Stand-in for the MapWinGIS ActiveX library (namespace MapWinGIS) and its map control wrapper
' AxMapWinGIS.AxMap. A Shapefile keeps its shapes and drawing options in memory; AxMap is a plain
' control that holds the layers it is given and draws nothing.
Namespace MapWinGIS
    Public Class Shapefile
        Private ReadOnly _shapes As New List(Of Shape)

        Public ReadOnly Property DefaultDrawingOptions As New ShapeDrawingOptions

        ''' <summary>Adds the shape at the end and returns its index.</summary>
        Public Function EditInsertFeature(shape As Shape) As Integer
            _shapes.Add(shape)
            Return _shapes.Count - 1
        End Function

        Public Property ShapefileType As ShpfileType

        ''' <summary>Starts an empty shapefile of this type; an empty file name keeps it in memory.</summary>
        Public Function CreateNew(shapefileName As String, shapefileType As ShpfileType) As Boolean
            _shapes.Clear()
            Me.ShapefileType = shapefileType
            Return True
        End Function
    End Class

    Public Class Shape
        Private ReadOnly _points As New List(Of Point)

        Public ReadOnly Property NumPoints As Integer
            Get
                Return _points.Count
            End Get
        End Property

        ''' <summary>Adds a vertex at the end and returns its index.</summary>
        Public Function AddPoint(x As Double, y As Double) As Integer
            _points.Add(New Point With {.x = x, .y = y})
            Return _points.Count - 1
        End Function

        Public ReadOnly Property Point(pointIndex As Integer) As Point
            Get
                Return _points(pointIndex)
            End Get
        End Property
    End Class

    Public Class Point
        Public Property x As Double
        Public Property y As Double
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
        Implements Global.System.ComponentModel.ISupportInitialize

        Private ReadOnly _layers As New List(Of Object)
        Private ReadOnly _layerNames As New List(Of String)
        ''' <summary>Layer handles in drawing order: position 0 is drawn first, the last one on top.</summary>
        Private ReadOnly _positions As New List(Of Integer)

        ''' <summary>Keeps the layer (a Shapefile or Image) on top and returns its handle.</summary>
        Public Function AddLayer(layer As Object, visible As Boolean) As Integer
            _layers.Add(layer)
            _layerNames.Add("")
            _positions.Add(_layers.Count - 1)
            Return _layers.Count - 1
        End Function

        Public ReadOnly Property NumLayers As Integer
            Get
                Return _layers.Count
            End Get
        End Property

        Public Function get_LayerHandle(layerPosition As Integer) As Integer
            Return _positions(layerPosition)
        End Function

        Public Function get_LayerPosition(layerHandle As Integer) As Integer
            Return _positions.IndexOf(layerHandle)
        End Function

        Public Function get_LayerName(layerHandle As Integer) As String
            Return _layerNames(layerHandle)
        End Function

        Public Sub set_LayerName(layerHandle As Integer, name As String)
            _layerNames(layerHandle) = name
        End Sub

        Public Function get_Shapefile(layerHandle As Integer) As MapWinGIS.Shapefile
            Return TryCast(_layers(layerHandle), MapWinGIS.Shapefile)
        End Function

        ''' <summary>Moves the layer at this position to the top of the drawing order.</summary>
        Public Function MoveLayerTop(initialPosition As Integer) As Boolean
            Dim handle As Integer = _positions(initialPosition)
            _positions.RemoveAt(initialPosition)
            _positions.Add(handle)
            Return True
        End Function

        ''' <summary>Repaints the control (it draws no layers).</summary>
        Public Sub Redraw()
            Invalidate()
        End Sub

        ''' <summary>The designer calls these around its settings; nothing needs to wait for them.</summary>
        Public Sub BeginInit() Implements Global.System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements Global.System.ComponentModel.ISupportInitialize.EndInit
        End Sub
    End Class
End Namespace
