''' <summary>
''' Pairs a threshold value with the colour used for breaks at that value and a visibility flag.
''' Each property reads and writes only its own field with no checks, so any value, NaN included, is
''' stored as given.
''' </summary>
Public Class ColorBreak

    Private _value As Double
    Private _tint As Color
    Private _visible As Boolean

    ''' <summary>
    ''' Threshold value for break
    ''' </summary>
    Public Property Value As Double
        Get
            Return _value
        End Get
        Set(value As Double)
            _value = value
        End Set
    End Property

    ''' <summary>
    ''' Color for breaks of this value
    ''' </summary>
    Public Property Tint As Color
        Get
            Return _tint
        End Get
        Set(value As Color)
            _tint = value
        End Set
    End Property

    Public Property Visible As Boolean
        Get
            Return _visible
        End Get
        Set(value As Boolean)
            _visible = value
        End Set
    End Property

End Class
