' Keeps simulation and display parameters as shared values for the whole process. Being a Module,
' it holds one copy of each field, and the properties store and return values with no checks,
' clamping or notifications. Four viewport values are public fields instead of properties, so
' callers can update them directly or pass them ByRef. Every field starts at its type default, 0
' or 0.0 for numbers, until a caller assigns it, and nothing here sets the order of those
' assignments.
Imports System.Windows.Forms.DataVisualization.Charting

''' <summary>
''' Scale also exists in ViewLayout, and Precision and Step exist in ChartRenderer, so unqualified
''' use from other code will not compile as ambiguous. The types also differ: Scale is Integer here
''' but Double in ViewLayout, and Precision is Double here but Integer in ChartRenderer.
''' </summary>
Module SimulationSettings

    'EN SON DONDURULMUŞ VE TAKİP EDİLMEKTE OLAN VERSİYON, BUNDAN SONRAKİ DEĞİŞİKLİKLERDE İLERİ İYİLEŞTİRMELER İÇİN YENİ DEĞİŞKENLER KULLANILACAKTIR, TÜM KONTROL HER YENİ DEĞER YENİ OLACAKTIR.
    Private _Width As Integer
    ''' <summary>
    ''' Height is Double while Width and Depth are Integer, so an expression such as Width * Height
    ''' is computed as Double. Converting it back with CInt for Width rounds half to even: 2.5
    ''' becomes 2 and 3.5 becomes 4.
    ''' </summary>
    Private _Height As Double
    Private _Depth As Integer
    ''' <summary>
    ''' Speed through Amplitude are all Integer and cannot hold fractions, so a caller converting
    ''' 0.75 with CInt stores 1 and converting 0.4 stores 0.
    ''' </summary>
    Private _Speed As Integer
    Private _Gain As Integer
    Private _Offset As Integer
    Private _Scale As Integer
    Private _Bias As Integer
    Private _Weight As Integer
    Private _Rate As Integer
    Private _Delay As Integer
    Private _Period As Integer
    Private _Amplitude As Integer
    ''' <summary>
    ''' Phase, Frequency, Damping, Mass and Drag are Double and none is range-checked, so zero,
    ''' negative values, NaN and infinities are all stored as given.
    ''' </summary>
    Private _Phase As Double
    Private _Frequency As Double
    Private _Damping As Double
    Private _Mass As Double
    Private _Drag As Double
    ''' <summary>
    ''' Radius and Distance are Integer while Angle, next to them, is Double. A value computed from
    ''' Angle must be converted before it is assigned here, and that conversion rounds rather than
    ''' truncates.
    ''' </summary>
    Private _Radius As Integer
    Private _Distance As Integer
    Private _Angle As Double
    Private _Temperature As Double
    Private _Pressure As Double
    Private _Volume As Double
    ''' <summary>
    ''' Density and Gravity are Integer while the surrounding physical values are Double. Mixing
    ''' them in one expression widens the result to Double.
    ''' </summary>
    Private _Density As Integer
    Private _Friction As Double
    Private _Elasticity As Double
    Private _Gravity As Integer
    ''' <summary>
    ''' Timestep starts at 0. Integer division by it with \ before it is set throws
    ''' DivideByZeroException, while / converts both sides to Double and yields Infinity, or NaN for
    ''' 0 / 0.
    ''' </summary>
    Private _Timestep As Integer
    Private _Tolerance As Double
    Private _Capacity As Double
    ''' <summary>
    ''' Threshold, Duration and Interval are plain Integers with no lower bound, so 0 and negative
    ''' values are accepted and handed back unchanged.
    ''' </summary>
    Private _Threshold As Integer
    Private _Duration As Integer
    Private _Interval As Integer
    ''' <summary>
    ''' Margin, Spacing, Padding and Opacity are Doubles with no clamp. An Opacity of -0.5 or 3.0 is
    ''' stored exactly as given.
    ''' </summary>
    Private _Margin As Double
    Private _Spacing As Double
    Private _Padding As Double
    Private _Opacity As Double
    ''' <summary>
    ''' Tint, Brightness, Contrast, Saturation and Hue are Integers with no range limit. Any
    ''' wrap-around or clamping has to happen where they are applied.
    ''' </summary>
    Private _Tint As Integer
    Private _Brightness As Integer
    Private _Contrast As Integer
    Private _Saturation As Integer
    Private _Hue As Integer
    ''' <summary>
    ''' Quality through Retries are Double, including Samples, Batch, Chunk and Retries, so each
    ''' accepts fractions such as 2.5. A caller needing a whole number has to convert, and CInt(2.5)
    ''' gives 2 under round-half-to-even.
    ''' </summary>
    Private _Quality As Double
    Private _Detail As Double
    Private _Precision As Double
    Private _Samples As Double
    Private _Buffer As Double
    Private _Batch As Double
    Private _Chunk As Double
    Private _Retries As Double
    ''' <summary>
    ''' Timeout and Priority are Integer, Level and Rank below them are Double, and none of the four
    ''' is checked.
    ''' </summary>
    Private _Timeout As Integer
    Private _Priority As Integer
    Private _Level As Double
    Private _Rank As Double
    Private _Stage As Integer
    Private _Step As Double
    Private _Cycle As Integer
    Private _Loop As Integer
    Private _Index As Integer
    Private _Slot As Integer
    Private _Region As Integer
    Private _Zone As Integer
    Private _Tier As Integer
    Private _random As Random
    ''' <summary>
    ''' Unlike everything else in the module, these four are bare public fields with no property
    ''' wrapper. Reads and writes go straight to storage, and they can be passed ByRef to a method
    ''' that updates them in place.
    ''' </summary>
    Public OriginX As Double
    Public OriginY As Double
    Public ViewportWidth As Double
    Public ViewportHeight As Double
    Public Property Width() As Integer
        Set(value As Integer)
            _Width = value
        End Set
        Get
            Return _Width
        End Get
    End Property
    Public Property Height() As Double
        Set(value As Double)
            _Height = value
        End Set
        Get
            Return _Height
        End Get
    End Property
    Public Property Depth() As Integer
        Set(value As Integer)
            _Depth = value
        End Set
        Get
            Return _Depth
        End Get
    End Property
    Public Property Speed() As Integer
        Set(value As Integer)
            _Speed = value
        End Set
        Get
            Return _Speed
        End Get
    End Property
    Public Property Gain() As Integer
        Set(value As Integer)
            _Gain = value
        End Set
        Get
            Return _Gain
        End Get
    End Property
    Public Property Offset() As Integer
        Set(value As Integer)
            _Offset = value
        End Set
        Get
            Return _Offset
        End Get
    End Property
    ''' <summary>
    ''' This Scale is Integer while ViewLayout.Scale is Double. Copying 1.5 from there with CInt
    ''' stores 2, and copying 0.4 stores 0, which turns any later product with it into 0.
    ''' </summary>
    Public Property Scale() As Integer
        Set(value As Integer)
            _Scale = value
        End Set
        Get
            Return _Scale
        End Get
    End Property
    Public Property Bias() As Integer
        Set(value As Integer)
            _Bias = value
        End Set
        Get
            Return _Bias
        End Get
    End Property
    Public Property Weight() As Integer
        Set(value As Integer)
            _Weight = value
        End Set
        Get
            Return _Weight
        End Get
    End Property
    Public Property Rate() As Integer
        Set(value As Integer)
            _Rate = value
        End Set
        Get
            Return _Rate
        End Get
    End Property
    Public Property Delay() As Integer
        Set(value As Integer)
            _Delay = value
        End Set
        Get
            Return _Delay
        End Get
    End Property
    Public Property Period() As Integer
        Set(value As Integer)
            _Period = value
        End Set
        Get
            Return _Period
        End Get
    End Property
    Public Property Amplitude() As Integer
        Set(value As Integer)
            _Amplitude = value
        End Set
        Get
            Return _Amplitude
        End Get
    End Property
    Public Property Phase() As Double
        Set(value As Double)
            _Phase = value
        End Set
        Get
            Return _Phase
        End Get
    End Property
    Public Property Frequency() As Double
        Set(value As Double)
            _Frequency = value
        End Set
        Get
            Return _Frequency
        End Get
    End Property
    Public Property Damping() As Double
        Set(value As Double)
            _Damping = value
        End Set
        Get
            Return _Damping
        End Get
    End Property
    Public Property Mass() As Double
        Set(value As Double)
            _Mass = value
        End Set
        Get
            Return _Mass
        End Get
    End Property
    Public Property Drag() As Double
        Set(value As Double)
            _Drag = value
        End Set
        Get
            Return _Drag
        End Get
    End Property
    Public Property Radius() As Integer
        Set(value As Integer)
            _Radius = value
        End Set
        Get
            Return _Radius
        End Get
    End Property
    Public Property Distance() As Integer
        Set(value As Integer)
            _Distance = value
        End Set
        Get
            Return _Distance
        End Get
    End Property
    Public Property Angle() As Double
        Set(value As Double)
            _Angle = value
        End Set
        Get
            Return _Angle
        End Get
    End Property
    Public Property Temperature() As Double
        Set(value As Double)
            _Temperature = value
        End Set
        Get
            Return _Temperature
        End Get
    End Property
    Public Property Pressure() As Double
        Set(value As Double)
            _Pressure = value
        End Set
        Get
            Return _Pressure
        End Get
    End Property
    Public Property Volume() As Double
        Set(value As Double)
            _Volume = value
        End Set
        Get
            Return _Volume
        End Get
    End Property
    Public Property Density() As Integer
        Set(value As Integer)
            _Density = value
        End Set
        Get
            Return _Density
        End Get
    End Property
    Public Property Friction() As Double
        Set(value As Double)
            _Friction = value
        End Set
        Get
            Return _Friction
        End Get
    End Property
    Public Property Elasticity() As Double
        Set(value As Double)
            _Elasticity = value
        End Set
        Get
            Return _Elasticity
        End Get
    End Property
    Public Property Gravity() As Integer
        Set(value As Integer)
            _Gravity = value
        End Set
        Get
            Return _Gravity
        End Get
    End Property
    Public Property Timestep() As Integer
        Set(value As Integer)
            _Timestep = value
        End Set
        Get
            Return _Timestep
        End Get
    End Property
    Public Property Tolerance() As Double
        Set(value As Double)
            _Tolerance = value
        End Set
        Get
            Return _Tolerance
        End Get
    End Property
    Public Property Capacity() As Double
        Set(value As Double)
            _Capacity = value
        End Set
        Get
            Return _Capacity
        End Get
    End Property
    Public Property Threshold() As Integer
        Set(value As Integer)
            _Threshold = value
        End Set
        Get
            Return _Threshold
        End Get
    End Property
    Public Property Duration() As Integer
        Set(value As Integer)
            _Duration = value
        End Set
        Get
            Return _Duration
        End Get
    End Property
    Public Property Interval() As Integer
        Set(value As Integer)
            _Interval = value
        End Set
        Get
            Return _Interval
        End Get
    End Property
    Public Property Margin() As Double
        Set(value As Double)
            _Margin = value
        End Set
        Get
            Return _Margin
        End Get
    End Property
    Public Property Spacing() As Double
        Set(value As Double)
            _Spacing = value
        End Set
        Get
            Return _Spacing
        End Get
    End Property
    Public Property Padding() As Double
        Set(value As Double)
            _Padding = value
        End Set
        Get
            Return _Padding
        End Get
    End Property
    Public Property Opacity() As Double
        Set(value As Double)
            _Opacity = value
        End Set
        Get
            Return _Opacity
        End Get
    End Property
    Public Property Tint() As Integer
        Set(value As Integer)
            _Tint = value
        End Set
        Get
            Return _Tint
        End Get
    End Property
    Public Property Brightness() As Integer
        Set(value As Integer)
            _Brightness = value
        End Set
        Get
            Return _Brightness
        End Get
    End Property
    Public Property Contrast() As Integer
        Set(value As Integer)
            _Contrast = value
        End Set
        Get
            Return _Contrast
        End Get
    End Property
    Public Property Saturation() As Integer
        Set(value As Integer)
            _Saturation = value
        End Set
        Get
            Return _Saturation
        End Get
    End Property
    Public Property Hue() As Integer
        Set(value As Integer)
            _Hue = value
        End Set
        Get
            Return _Hue
        End Get
    End Property
    Public Property Quality() As Double
        Set(value As Double)
            _Quality = value
        End Set
        Get
            Return _Quality
        End Get
    End Property
    Public Property Detail() As Double
        Set(value As Double)
            _Detail = value
        End Set
        Get
            Return _Detail
        End Get
    End Property
    ''' <summary>
    ''' Precision is Double here but Integer in ChartRenderer. With Option Strict On, copying
    ''' between the two needs an explicit conversion, and CInt(2.6) gives 3.
    ''' </summary>
    Public Property Precision() As Double
        Set(value As Double)
            _Precision = value
        End Set
        Get
            Return _Precision
        End Get
    End Property
    Public Property Samples() As Double
        Set(value As Double)
            _Samples = value
        End Set
        Get
            Return _Samples
        End Get
    End Property
    Public Property Buffer() As Double
        Set(value As Double)
            _Buffer = value
        End Set
        Get
            Return _Buffer
        End Get
    End Property
    Public Property Batch() As Double
        Set(value As Double)
            _Batch = value
        End Set
        Get
            Return _Batch
        End Get
    End Property
    Public Property Chunk() As Double
        Set(value As Double)
            _Chunk = value
        End Set
        Get
            Return _Chunk
        End Get
    End Property
    Public Property Retries() As Double
        Set(value As Double)
            _Retries = value
        End Set
        Get
            Return _Retries
        End Get
    End Property
    Public Property Timeout() As Integer
        Set(value As Integer)
            _Timeout = value
        End Set
        Get
            Return _Timeout
        End Get
    End Property
    Public Property Priority() As Integer
        Set(value As Integer)
            _Priority = value
        End Set
        Get
            Return _Priority
        End Get
    End Property
    Public Property Level() As Double
        Set(value As Double)
            _Level = value
        End Set
        Get
            Return _Level
        End Get
    End Property
    Public Property Rank() As Double
        Set(value As Double)
            _Rank = value
        End Set
        Get
            Return _Rank
        End Get
    End Property
    Public Property Stage() As Integer
        Set(value As Integer)
            _Stage = value
        End Set
        Get
            Return _Stage
        End Get
    End Property
    ''' <summary>
    ''' Step and Loop are bracketed because both are VB reserved words. After a qualifier, as in
    ''' SimulationSettings.Loop, no brackets are needed.
    ''' </summary>
    Public Property [Step]() As Double
        Set(value As Double)
            _Step = value
        End Set
        Get
            Return _Step
        End Get
    End Property
    Public Property Cycle() As Integer
        Set(value As Integer)
            _Cycle = value
        End Set
        Get
            Return _Cycle
        End Get
    End Property
    Public Property [Loop]() As Integer
        Set(value As Integer)
            _Loop = value
        End Set
        Get
            Return _Loop
        End Get
    End Property
    Public Property Index() As Integer
        Set(value As Integer)
            _Index = value
        End Set
        Get
            Return _Index
        End Get
    End Property
    Public Property Slot() As Integer
        Set(value As Integer)
            _Slot = value
        End Set
        Get
            Return _Slot
        End Get
    End Property
    Public Property Region() As Integer
        Set(value As Integer)
            _Region = value
        End Set
        Get
            Return _Region
        End Get
    End Property
    Public Property Zone() As Integer
        Set(value As Integer)
            _Zone = value
        End Set
        Get
            Return _Zone
        End Get
    End Property
    Public Property Tier() As Integer
        Set(value As Integer)
            _Tier = value
        End Set
        Get
            Return _Tier
        End Get
    End Property

    Dim _flag As Boolean

End Module
