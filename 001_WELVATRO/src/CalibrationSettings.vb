''' <summary>
''' Module-wide values shared by every caller; setters store whatever is given, with no range check,
''' so zero, negative or unordered levels are accepted.
''' </summary>
Friend Module CalibrationSettings
    ''' <summary>
    ''' Backing fields live in a Module, so a single copy serves the whole program and each property
    ''' read returns the last value any caller stored.
    ''' </summary>
    Private _FirstLevel As Integer
    Private _SecondLevel As Integer
    Private _ThirdLevel As Integer
    Private _FourthLevel As Integer
    Private _FifthLevel As Integer
    Private _Rate As Double
    Private _Factor As Double
    Private _Weight As Double
    Private _Scale As Double
    Private _Threshold As Double
    ''' <summary>
    ''' Strings are immutable, so the stored Caption cannot change unless this setter is called
    ''' again.
    ''' </summary>
    Private _Caption As String
    ''' <summary>
    ''' Numeric fields read 0 and Caption reads Nothing until something assigns them.
    ''' </summary>
    Public Property FirstLevel() As Integer
        Get
            ' Getters compute nothing, so two reads with no write between them return the same
            ' value.
            Return _FirstLevel
        End Get
        Set(ByVal value As Integer)
            ' Where implicit conversion from Double is allowed, caller code rounds half to even
            ' before this setter runs: 2.5 arrives as 2 and 3.5 as 4.
            _FirstLevel = value
        End Set
    End Property
    Public Property SecondLevel() As Integer
        Get
            Return _SecondLevel
        End Get
        Set(ByVal value As Integer)
            _SecondLevel = value
        End Set
    End Property
    Public Property ThirdLevel() As Integer
        Get
            Return _ThirdLevel
        End Get
        Set(ByVal value As Integer)
            _ThirdLevel = value
        End Set
    End Property
    Public Property FourthLevel() As Integer
        Get
            Return _FourthLevel
        End Get
        Set(ByVal value As Integer)
            _FourthLevel = value
        End Set
    End Property
    Public Property FifthLevel() As Integer
        Get
            Return _FifthLevel
        End Get
        Set(ByVal value As Integer)
            _FifthLevel = value
        End Set
    End Property

    ''' <summary>
    ''' Double values, unlike the Integer levels above, keep fractions.
    ''' </summary>
    Public Property Rate() As Double
        Get
            Return _Rate
        End Get
        Set(ByVal value As Double)
            ' Each setter writes only its own field, so changing Rate leaves Factor, Weight, Scale
            ' and Threshold untouched.
            _Rate = value
        End Set
    End Property

    Public Property Factor() As Double
        Get
            Return _Factor
        End Get
        Set(ByVal value As Double)
            _Factor = value
        End Set
    End Property
    Public Property Weight() As Double
        Get
            Return _Weight
        End Get
        Set(ByVal value As Double)
            _Weight = value
        End Set
    End Property
    Public Property Scale() As Double
        Get
            Return _Scale
        End Get
        Set(ByVal value As Double)
            _Scale = value
        End Set
    End Property
    Public Property Threshold() As Double
        Get
            Return _Threshold
        End Get
        Set(ByVal value As Double)
            _Threshold = value
        End Set
    End Property
    Public Property Caption() As String
        Get
            Return _Caption
        End Get
        Set(ByVal value As String)
            ' Nothing and an empty string are each kept as given and stay distinct when read back.
            _Caption = value
        End Set
    End Property
End Module
