''' <summary>
''' Holds drawing-layout values (scale, zoom, padding, grid size, label and tick counts, offsets and
''' a ratio) as one shared copy for the whole process. Each property stores and returns its backing
''' field unchanged with no validation or change notification. The last assignment wins, and nothing
''' here keeps the values consistent with each other.
''' </summary>
Module ViewLayout


    'EN SON DONDURULMUŞ VE TAKİP EDİLMEKTE OLAN VERSİYON, BUNDAN SONRAKİ DEĞİŞİKLİKLERDE İLERİ İYİLEŞTİRMELER İÇİN YENİ DEĞİŞKENLER KULLANILACAKTIR, TÜM KONTROL HER YENİ DEĞER YENİ OLACAKTIR.


    Private _Scale As Double
    ''' <summary>
    ''' Zoom, like Scale and Ratio, defaults to 0.0. Dividing by it before it is assigned produces
    ''' Infinity or NaN in Double arithmetic, for example 10 / 0.0 gives Infinity, instead of
    ''' throwing an exception.
    ''' </summary>
    Private _Zoom As Double
    ''' <summary>
    ''' The four paddings are independent Integers. Negative values are accepted, and none is
    ''' checked against the others or against any drawing size.
    ''' </summary>
    Private _PaddingLeft As Integer
    Private _PaddingTop As Integer
    Private _PaddingRight As Integer
    Private _PaddingBottom As Integer
    ''' <summary>
    ''' GridRows, GridColumns and LabelCount start at 0 and accept negatives. Integer division by
    ''' any of them with \ while it is still 0 throws DivideByZeroException.
    ''' </summary>
    Private _GridRows As Integer
    Private _GridColumns As Integer
    Private _LabelCount As Integer


    Private _OffsetX As Double
    Private _OffsetY As Double
    ''' <summary>
    ''' TickCount is also 0 until set, so a loop from 1 to TickCount runs no iterations at all
    ''' before a caller assigns it.
    ''' </summary>
    Private _TickCount As Integer


    Private _Ratio As Double

    Public Property Scale() As Double
        Set(value As Double)
            _Scale = value
        End Set
        Get
            Return _Scale
        End Get
    End Property
    Public Property Zoom() As Double
        Set(value As Double)
            _Zoom = value
        End Set
        Get
            Return _Zoom
        End Get
    End Property
    Public Property PaddingLeft() As Integer
        Set(value As Integer)
            _PaddingLeft = value
        End Set
        Get
            Return _PaddingLeft
        End Get
    End Property
    Public Property PaddingTop() As Integer
        Set(value As Integer)
            _PaddingTop = value
        End Set
        Get
            Return _PaddingTop
        End Get
    End Property
    Public Property PaddingRight() As Integer
        Set(value As Integer)
            _PaddingRight = value
        End Set
        Get
            Return _PaddingRight
        End Get
    End Property
    Public Property PaddingBottom() As Integer
        Set(value As Integer)
            _PaddingBottom = value
        End Set
        Get
            Return _PaddingBottom
        End Get
    End Property
    Public Property GridRows() As Integer
        Set(value As Integer)
            _GridRows = value
        End Set
        Get
            Return _GridRows
        End Get
    End Property
    Public Property GridColumns() As Integer
        Set(value As Integer)
            _GridColumns = value
        End Set
        Get
            Return _GridColumns
        End Get
    End Property
    Public Property LabelCount() As Integer
        Set(value As Integer)
            _LabelCount = value
        End Set
        Get
            Return _LabelCount
        End Get
    End Property
    Public Property OffsetX() As Double
        Set(value As Double)
            _OffsetX = value
        End Set
        Get
            Return _OffsetX
        End Get
    End Property
    Public Property OffsetY() As Double
        Set(value As Double)
            _OffsetY = value
        End Set
        Get
            Return _OffsetY
        End Get
    End Property
    Public Property TickCount() As Integer
        Set(value As Integer)
            _TickCount = value
        End Set
        Get
            Return _TickCount
        End Get
    End Property
    Public Property Ratio() As Double
        Set(value As Double)
            _Ratio = value
        End Set
        Get
            Return _Ratio
        End Get
    End Property

End Module
