''' <summary>
''' Describes one legend entry: a fill colour, a caption, a selected flag and the MinValue to
''' MaxValue range it stands for. Every setter stores its value as given with no checks, so whether
''' MinValue is at or below MaxValue, and whether Caption is set at all, depends entirely on the
''' caller.
''' </summary>
Public Class LegendItem2

    Private _fill As Drawing.Color, _caption As String
    Private _selected As Boolean, _minValue As Double
    Private _maxValue As Double

    Public Property Fill() As Drawing.Color
        Get
            Return _fill
        End Get
        Set(ByVal value As Drawing.Color)
            _fill = value
        End Set
    End Property

    Public Property Caption() As String
        Get
            Return _caption
        End Get
        Set(ByVal value As String)
            _caption = value
        End Set
    End Property

    Public Property Selected() As Boolean
        Get
            Return _selected
        End Get
        Set(ByVal value As Boolean)
            _selected = value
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

End Class
