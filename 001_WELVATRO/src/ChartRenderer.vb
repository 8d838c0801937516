' Holds chart-rendering settings and rendering state as process-wide shared values: the members of
' a VB Module are Shared, so every form that reads or writes these properties sees one single
' copy. Each property passes straight through to its private backing field. No property validates
' its value, raises a change notification or takes a lock, so a stored value comes back unchanged
' until the next assignment. Nothing here orders the calls, so any needed sequence, such as
' assigning a Chart before reading it, has to be kept by the callers.
Imports System.Windows.Forms.DataVisualization.Charting

''' <summary>
''' Module members are promoted to the containing namespace, and SimulationSettings also declares
''' Step and Precision. An unqualified reference to either name from other code is therefore a
''' compile-time ambiguity, so write ChartRenderer.Precision or ChartRenderer.Step.
''' </summary>
Module ChartRenderer
    'EN SON DONDURULMUŞ VE TAKİP EDİLMEKTE OLAN VERSİYON, BUNDAN SONRAKİ DEĞİŞİKLİKLERDE İLERİ İYİLEŞTİRMELER İÇİN YENİ DEĞİŞKENLER KULLANILACAKTIR, TÜM KONTROL HER YENİ DEĞER YENİ OLACAKTIR.
    Private _ParallelSettings As System.Threading.Tasks.ParallelOptions
    Private _RenderCount As Integer
    ''' <summary>
    ''' The four text fields start as Nothing until a caller assigns them, so code that concatenates
    ''' them or reads their Length must allow for Nothing.
    ''' </summary>
    Private _Title As String
    Private _Caption As String
    Private _AxisLabel As String
    Private _Legend As String
    Private _Columns As Integer 'SURVEY FORMLARI İÇİN KULLANACAĞIZ.
    Private _Rows As Integer 'NOISE MEAN DEĞERLERİ VS. İÇİN KULLANILACAK.
    Private _PointLimit As Integer
    Private _SeriesCount As Integer
    Private _Precision As Integer
    ''' <summary>
    ''' MinValue is not checked against MaxValue, and Step may be zero or negative. Each setter
    ''' stores exactly what it receives, including NaN or infinities.
    ''' </summary>
    Private _MinValue As Double
    Private _MaxValue As Double
    Private _Step As Double
    ''' <summary>
    ''' StartIndex is not checked against EndIndex, PointLimit or SeriesCount. Any range built from
    ''' these values must be checked by the code that uses it.
    ''' </summary>
    Private _StartIndex As Integer
    Private _EndIndex As Integer
    Private _Selected As Integer
    ''' <summary>
    ''' Holds a reference to a WinForms Chart control, so changes made through this property reach
    ''' the control on screen. Like any WinForms control, it should only be touched from the thread
    ''' that created it.
    ''' </summary>
    Private _PrimaryChart As Chart
    Private _Pending As Integer 'OBSERVATİON FORMDA KULLANILACAK.
    Private _Completed As Integer 'OBSERVATİON FORMDA KULLANILACAK.
    Private _SecondaryChart As Chart 'OBSERVATİON FORMDAKİ CHART OLARAK KULLANILACAK.
    ''' <summary>
    ''' IsRendering, IsDirty, Generation and Version are ordinary fields. When a caller reads one of
    ''' them and then writes it, those are two separate operations, so that check-then-set does not
    ''' by itself keep two threads apart.
    ''' </summary>
    Private _IsRendering As Boolean
    Private _Generation As Integer 'HANGİ RECEIVER VAR İSE ONU KONTROL EDELİM.
    Private _IsDirty As Boolean  'PARAMETER YAZARKEN ÇEVİR VE KONTROL ET, ÖNCEKİ İLE BİRLİKTE KULLANILARAK "İKİ KANAL DİNLEME" YAPILACAKTIR. BOOLEANI DA UYGUN YERE ÇEVİR!
    Private _Version As Integer

    ''' <summary>
    ''' Holds Nothing until a caller assigns a ParallelOptions instance. The getter does not create
    ''' a default, so readers must be prepared for Nothing.
    ''' </summary>
    Public Property ParallelSettings() As System.Threading.Tasks.ParallelOptions
        Set(value As System.Threading.Tasks.ParallelOptions)
            _ParallelSettings = value
        End Set
        Get
            Return _ParallelSettings
        End Get
    End Property
    Public Property RenderCount() As Integer
        Set(value As Integer)
            _RenderCount = value
        End Set
        Get
            Return _RenderCount
        End Get
    End Property
    Public Property Title() As String
        Set(value As String)
            _Title = value
        End Set
        Get
            Return _Title
        End Get
    End Property
    Public Property Caption() As String
        Set(value As String)
            _Caption = value
        End Set
        Get
            Return _Caption
        End Get
    End Property
    Public Property AxisLabel() As String
        Set(value As String)
            _AxisLabel = value
        End Set
        Get
            Return _AxisLabel
        End Get
    End Property
    Public Property Legend() As String
        Set(value As String)
            _Legend = value
        End Set
        Get
            Return _Legend
        End Get
    End Property
    Public Property Columns() As Integer
        Set(value As Integer)
            _Columns = value
        End Set
        Get
            Return _Columns
        End Get
    End Property
    Public Property Rows() As Integer
        Set(value As Integer)
            _Rows = value
        End Set
        Get
            Return _Rows
        End Get
    End Property
    Public Property PointLimit() As Integer
        Set(value As Integer)
            _PointLimit = value
        End Set
        Get
            Return _PointLimit
        End Get
    End Property
    Public Property SeriesCount() As Integer
        Set(value As Integer)
            _SeriesCount = value
        End Set
        Get
            Return _SeriesCount
        End Get
    End Property
    Public Property Precision() As Integer
        Set(value As Integer)
            _Precision = value
        End Set
        Get
            Return _Precision
        End Get
    End Property
    Public Property MinValue() As Double
        Set(value As Double)
            _MinValue = value
        End Set
        Get
            Return _MinValue
        End Get
    End Property
    Public Property MaxValue() As Double
        Set(value As Double)
            _MaxValue = value
        End Set
        Get
            Return _MaxValue
        End Get
    End Property
    ''' <summary>
    ''' Step is bracketed because it is a reserved word in VB (For ... Step). After a qualifier it
    ''' needs no brackets, as in ChartRenderer.Step.
    ''' </summary>
    Public Property [Step]() As Double
        Set(value As Double)
            _Step = value
        End Set
        Get
            Return _Step
        End Get
    End Property
    Public Property StartIndex() As Integer
        Set(value As Integer)
            _StartIndex = value
        End Set
        Get
            Return _StartIndex
        End Get
    End Property
    Public Property EndIndex() As Integer
        Set(value As Integer)
            _EndIndex = value
        End Set
        Get
            Return _EndIndex
        End Get
    End Property
    Public Property Selected() As Integer
        Set(value As Integer)
            _Selected = value
        End Set
        Get
            Return _Selected
        End Get
    End Property
    Public Property PrimaryChart() As Chart
        Set(value As Chart)
            _PrimaryChart = value
        End Set
        Get
            Return _PrimaryChart
        End Get
    End Property
    Public Property Pending() As Integer
        Set(value As Integer)
            _Pending = value
        End Set
        Get
            Return _Pending
        End Get
    End Property
    Public Property Completed() As Integer
        Set(value As Integer)
            _Completed = value
        End Set
        Get
            Return _Completed
        End Get
    End Property
    Public Property SecondaryChart() As Chart
        Set(value As Chart)
            _SecondaryChart = value
        End Set
        Get
            Return _SecondaryChart
        End Get
    End Property
    Public Property IsRendering() As Boolean
        Set(value As Boolean)
            _IsRendering = value
        End Set
        Get
            Return _IsRendering
        End Get
    End Property
    Public Property Generation() As Integer
        Set(value As Integer)
            _Generation = value
        End Set
        Get
            Return _Generation
        End Get
    End Property
    Public Property IsDirty() As Boolean
        Set(value As Boolean)
            _IsDirty = value
        End Set
        Get
            Return _IsDirty
        End Get
    End Property
    ''' <summary>
    ''' Version is an Integer. Under VB's default overflow checking, code that increments Version or
    ''' Generation throws OverflowException going from 2147483647 to 2147483648 instead of wrapping.
    ''' </summary>
    Public Property Version() As Integer
        Set(value As Integer)
            _Version = value
        End Set
        Get
            Return _Version
        End Get
    End Property

End Module
