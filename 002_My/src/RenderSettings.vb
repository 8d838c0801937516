' Holds every style setting for drawing a mesh: palette and smoothing, scale range, threshold,
' colour breaks, labels, value range and step, contours, grid, hillshade, shadow and highlight.
' Each property except ColorBreaks and IsDefault simply reads and writes its own private field,
' with no validation and no link between related settings. IsDefault is the only computed member:
' it checks the palette length against MaxSamples and the caption against DefaultName.
' MeshProject's IsReady and IsValid read the colour breaks and ShowShadow of its previous style.
Imports System.Collections.Generic
Imports System.Drawing
Imports System.Drawing.Drawing2D

''' <summary>
''' Style attributes for a mesh
''' </summary>
Public Class RenderSettings

    ''' <summary>
    ''' IsDefault needs the palette length to equal this exactly, so 999 or 1001 colours both fail.
    ''' </summary>
    Public Const MaxSamples As Integer = 1000

    Private _resolution As Integer
    Private _caption As String
    ''' <summary>
    ''' Palette stores the array it is given and returns that same array, so editing its elements
    ''' changes this style and any other holder of the array.
    ''' </summary>
    Private _palette() As Color
    Private _showLegend As Boolean
    Private _lineStyle As FillMode
    ''' <summary>
    ''' IsSmoothed and Smoothing are separate fields; setting one never changes the other.
    ''' </summary>
    Private _isSmoothed As Boolean
    Private _smoothing As Integer
    Private _marker As ClassificationMethod
    ''' <summary>
    ''' MinScale and MaxScale are stored independently; nothing keeps MinScale at or below MaxScale.
    ''' </summary>
    Private _minScale As Double
    Private _maxScale As Double
    ''' <summary>
    ''' Threshold, Tension and Spacing are plain Doubles with no range checks; NaN or infinity is
    ''' stored like any other value.
    ''' </summary>
    Private _threshold As Double
    Private _tension As Double
    Private _spacing As Double

    ''' <summary>
    ''' MeshProject.IsReady counts these breaks on its PreviousStyle, so that style counts as ready
    ''' once this list is non-empty.
    ''' </summary>
    Private _colorBreaks As List(Of ColorBreak)
    ''' <summary>
    ''' UseGradient is independent of ColorBreaks; its setter does not touch the break list.
    ''' </summary>
    Private _useGradient As Boolean
    Private _opacity As Double
    Private _showLabels As Boolean
    ''' <summary>
    ''' LabelSize and LabelOffset are Doubles stored unchecked, so a negative offset is kept as
    ''' given.
    ''' </summary>
    Private _labelSize As Double
    Private _labelOffset As Double
    ''' <summary>
    ''' MinValue, MaxValue and Step are kept as given; a Step of 0 or a MinValue above MaxValue is
    ''' stored without complaint.
    ''' </summary>
    Private _minValue As Double
    Private _maxValue As Double
    Private _step As Double

    Private _isInverted As Boolean
    ''' <summary>
    ''' The Show flags (ShowContours, ShowGrid, ShowHillshade, ShowShadow) only store a Boolean;
    ''' turning one off leaves its related colour, width, spacing and depth values untouched.
    ''' </summary>
    Private _showContours As Boolean
    ''' <summary>
    ''' ContourWidth, ContourSpacing and ContourCount are independent values; ContourCount is not
    ''' derived from the spacing or the value range.
    ''' </summary>
    Private _contourWidth As Double
    Private _contourSpacing As Double
    Private _contourColor As Color
    Private _contourCount As Integer
    Private _showGrid As Boolean

    Private _gridSpacing As Double
    Private _gridColor As Color
    Private _gridWeight As Integer
    Private _showHillshade As Boolean

    Private _shadowColor As Color
    Private _shadowDepth As Integer
    Private _showShadow As Boolean

    Private _highlightColor As Color
    Private _highlightWidth As Integer
    Private _labelStyle As MarkerShape

    Public Property Resolution() As Integer
        Get
            Return _resolution
        End Get
        Set(ByVal value As Integer)
            _resolution = value
        End Set
    End Property

    ''' <summary>
    ''' Caption is compared with this using the current culture and ignoring case, so the match
    ''' follows the thread's culture rules.
    ''' </summary>
    Public Const DefaultName As String = "STEGIS Style 1"
    Public Property Caption() As String
        Get
            Return _caption
        End Get
        Set(ByVal value As String)
            _caption = value
        End Set
    End Property

    Public Property Palette() As Color()
        Get
            ' Returns the stored array itself, not a copy.
            Return _palette
        End Get
        Set(ByVal value As Color())
            ' Any length is accepted here; only IsDefault cares that it equals MaxSamples.
            _palette = value
        End Set
    End Property

    Public Property ShowLegend() As Boolean
        Get
            Return _showLegend
        End Get
        Set(ByVal value As Boolean)
            _showLegend = value
        End Set
    End Property

    Public Property LineStyle() As FillMode
        Get
            Return _lineStyle
        End Get
        Set(ByVal value As FillMode)
            _lineStyle = value
        End Set
    End Property

    Public Property IsSmoothed() As Boolean
        Get
            Return _isSmoothed
        End Get
        Set(ByVal value As Boolean)
            _isSmoothed = value
        End Set
    End Property

    Public Property Smoothing() As Integer
        Get
            Return _smoothing
        End Get
        Set(ByVal value As Integer)
            _smoothing = value
        End Set
    End Property

    Public Property Marker() As ClassificationMethod
        Get
            Return _marker
        End Get
        Set(ByVal value As ClassificationMethod)
            _marker = value
        End Set
    End Property

    Public Property MinScale() As Double
        Get
            Return _minScale
        End Get
        Set(ByVal value As Double)
            _minScale = value
        End Set
    End Property

    Public Property MaxScale() As Double
        Get
            Return _maxScale
        End Get
        Set(ByVal value As Double)
            _maxScale = value
        End Set
    End Property

    Public Property Threshold() As Double
        Get
            Return _threshold
        End Get
        Set(ByVal value As Double)
            _threshold = value
        End Set
    End Property

    Public Property Tension() As Double
        Get
            Return _tension
        End Get
        Set(ByVal value As Double)
            _tension = value
        End Set
    End Property

    Public Property Spacing() As Double
        Get
            Return _spacing
        End Get
        Set(ByVal value As Double)
            _spacing = value
        End Set
    End Property

    Public ReadOnly Property ColorBreaks() As List(Of ColorBreak)
        Get
            ' Hands out the list itself and has no setter, so callers change breaks by editing
            ' this list, never by replacing it.
            Return _colorBreaks
        End Get
    End Property

    Public Property UseGradient() As Boolean
        Get
            Return _useGradient
        End Get
        Set(ByVal value As Boolean)
            _useGradient = value
        End Set
    End Property

    Public Property Opacity() As Double
        Get
            Return _opacity
        End Get
        Set(ByVal value As Double)
            ' Kept separately from MapLayer.Opacity; setting one does not change the other.
            _opacity = value
        End Set
    End Property

    Public Property ShowLabels() As Boolean
        Get
            Return _showLabels
        End Get
        Set(ByVal value As Boolean)
            _showLabels = value
        End Set
    End Property

    Public Property LabelSize() As Double
        Get
            Return _labelSize
        End Get
        Set(ByVal value As Double)
            _labelSize = value
        End Set
    End Property

    Public Property LabelOffset() As Double
        Get
            Return _labelOffset
        End Get
        Set(ByVal value As Double)
            _labelOffset = value
        End Set
    End Property

    Public Property MinValue() As Double
        Get
            Return _minValue
        End Get
        Set(ByVal value As Double)
            _minValue = value
        End Set
    End Property

    Public Property MaxValue() As Double
        Get
            Return _maxValue
        End Get
        Set(ByVal value As Double)
            _maxValue = value
        End Set
    End Property

    ''' <summary>
    ''' Brackets are needed because Step is a Visual Basic keyword.
    ''' </summary>
    Public Property [Step]() As Double
        Get
            Return _step
        End Get
        Set(ByVal value As Double)
            _step = value
        End Set
    End Property

    Public Property IsInverted() As Boolean
        Get
            Return _isInverted
        End Get
        Set(ByVal value As Boolean)
            _isInverted = value
        End Set
    End Property

    Public Property ShowContours() As Boolean
        Get
            Return _showContours
        End Get
        Set(ByVal value As Boolean)
            _showContours = value
        End Set
    End Property

    Public Property ContourWidth() As Double
        Get
            Return _contourWidth
        End Get
        Set(ByVal value As Double)
            _contourWidth = value
        End Set
    End Property

    Public Property ContourSpacing() As Double
        Get
            Return _contourSpacing
        End Get
        Set(ByVal value As Double)
            _contourSpacing = value
        End Set
    End Property

    Public Property ContourColor() As Color
        Get
            Return _contourColor
        End Get
        Set(ByVal value As Color)
            _contourColor = value
        End Set
    End Property

    Public Property ContourCount() As Integer
        Get
            Return _contourCount
        End Get
        Set(ByVal value As Integer)
            _contourCount = value
        End Set
    End Property

    Public Property ShowGrid() As Boolean
        Get
            Return _showGrid
        End Get
        Set(ByVal value As Boolean)
            _showGrid = value
        End Set
    End Property

    Public Property GridSpacing() As Double
        Get
            Return _gridSpacing
        End Get
        Set(ByVal value As Double)
            _gridSpacing = value
        End Set
    End Property

    Public Property GridColor() As Color
        Get
            Return _gridColor
        End Get
        Set(ByVal value As Color)
            _gridColor = value
        End Set
    End Property

    Public Property GridWeight() As Integer
        Get
            Return _gridWeight
        End Get
        Set(ByVal value As Integer)
            _gridWeight = value
        End Set
    End Property

    Public Property ShowHillshade() As Boolean
        Get
            Return _showHillshade
        End Get
        Set(ByVal value As Boolean)
            _showHillshade = value
        End Set
    End Property

    Public Property ShadowColor() As Color
        Get
            Return _shadowColor
        End Get
        Set(ByVal value As Color)
            _shadowColor = value
        End Set
    End Property

    Public Property ShadowDepth() As Integer
        Get
            Return _shadowDepth
        End Get
        Set(ByVal value As Integer)
            _shadowDepth = value
        End Set
    End Property

    Public Property ShowShadow() As Boolean
        Get
            Return _showShadow
        End Get
        Set(ByVal value As Boolean)
            ' Changing this flag on a project's PreviousStyle changes MeshProject.IsValid.
            _showShadow = value
        End Set
    End Property

    Public Property HighlightColor() As Color
        Get
            Return _highlightColor
        End Get
        Set(ByVal value As Color)
            _highlightColor = value
        End Set
    End Property

    Public Property HighlightWidth() As Integer
        Get
            Return _highlightWidth
        End Get
        Set(ByVal value As Integer)
            _highlightWidth = value
        End Set
    End Property

    Public Property LabelStyle() As MarkerShape
        Get
            Return _labelStyle
        End Get
        Set(ByVal value As MarkerShape)
            _labelStyle = value
        End Set
    End Property

    ''' <summary>
    ''' False when the palette is missing, its length is not MaxSamples, or the caption differs from
    ''' DefaultName. Example: 256 colours gives False whatever the caption. 1000 colours with caption
    ''' "STEGIS STYLE 1" gives True. OrElse stops at the first true test, so the caption is read
    ''' only when the palette has exactly MaxSamples colours. A caption of Nothing counts as
    ''' differing from DefaultName.
    ''' </summary>
    Public ReadOnly Property IsDefault() As Boolean
        Get
            Return Not (Palette Is Nothing OrElse Palette.Length <> MaxSamples OrElse Not String.Equals(_caption, DefaultName, StringComparison.CurrentCultureIgnoreCase))
        End Get
    End Property

End Class
