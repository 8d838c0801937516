''' <summary>
''' Motion and scanning settings shared across forms, stored without range checks.
''' </summary>
Module MotionSettings


    'EN SON DONDURULMUŞ VE TAKİP EDİLMEKTE OLAN VERSİYON, BUNDAN SONRAKİ DEĞİŞİKLİKLERDE İLERİ İYİLEŞTİRMELER İÇİN YENİ DEĞİŞKENLER KULLANILACAKTIR, TÜM KONTROL HER YENİ DEĞER YENİ OLACAKTIR.


    Private _Velocity As Double
    Private _Acceleration As Double
    Private _Horizon As Double
    Private _Altitude As Double
    ''' <summary>
    ''' Adding 1 at 2,147,483,647 throws OverflowException.
    ''' </summary>
    Private _Attempts As Integer

    'SURVEY ÇALIŞIRKEN KONTROL ET, EĞER HERHANGİ BİR RESET ATILDIYSA Bİ KENARA ATACAK YERLERİ BELİRLEMEK ADINA


    Private _IsEnabled As Boolean
    Private _IsPaused As Boolean

    Public Property Velocity() As Double
        Set(value As Double)
            _Velocity = value
        End Set
        Get
            Return _Velocity
        End Get
    End Property
    Public Property Acceleration() As Double
        Set(value As Double)
            _Acceleration = value
        End Set
        Get
            Return _Acceleration
        End Get
    End Property
    Public Property Horizon() As Double
        Set(value As Double)
            _Horizon = value
        End Set
        Get
            Return _Horizon
        End Get
    End Property
    Public Property Altitude() As Double
        Set(value As Double)
            _Altitude = value
        End Set
        Get
            Return _Altitude
        End Get
    End Property
    Public Property Attempts() As Integer
        Set(value As Integer)
            _Attempts = value
        End Set
        Get
            Return _Attempts
        End Get
    End Property
    ''' <summary>
    ''' IsEnabled and IsPaused are separate flags, and nothing stops both being True, so readers
    ''' decide which one wins.
    ''' </summary>
    Public Property IsEnabled() As Boolean
        Set(value As Boolean)
            _IsEnabled = value
        End Set
        Get
            Return _IsEnabled
        End Get
    End Property
    Public Property IsPaused() As Boolean
        Set(value As Boolean)
            _IsPaused = value
        End Set
        Get
            Return _IsPaused
        End Get
    End Property


End Module
