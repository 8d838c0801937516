''' <summary>
''' Declares per-form fields: flags and counters, five Doubles and four strings, unsized arrays for
''' observation and date values, and a block of scalars grouped for weather data.
''' </summary>
Public Class SelectionForm

    Dim FilePass As String
    Dim FileOpen As Boolean
    Dim SlitN As Integer
    Dim dt As Boolean
    Dim n5 As Integer

    ''' <summary>
    ''' One As clause covers every name in the list, so D1 through D5 are all Double and tf11
    ''' through tf41 are all String.
    ''' </summary>
    Dim D1, D2, D3, D4, D5 As Double
    Dim tf11, tf21, tf31, tf41 As String


    ''' <summary>
    ''' Declared without bounds, these arrays stay Nothing until a ReDim sizes them; indexing one
    ''' earlier throws NullReferenceException.
    ''' </summary>
    Dim Param() As Integer
    Dim ObsTime() As String
    Dim ObsSlit() As String
    Dim Grating() As Integer
    Dim CCD() As Integer
    Dim DATE1() As String
    Dim DATE2() As String
    Dim DATE3() As String
    Dim DATE4() As String
    Dim DATE5() As String
    Dim HOUR() As Double
    Dim NUM() As Integer
    Dim HTIME() As Double
    Dim GTIME() As Double

    '****気象データ用*****
    Dim ay As Integer
    Dim am As Integer
    Dim ad As Integer
    Dim ai As Integer
    Dim ObsAllDay As Integer
    Dim GOY As Double
    Dim ObsAveDay As Integer
    Dim pTP1 As Double
    Dim pTP2 As Double
    Dim pTP3 As Double
    Dim FTime1 As Double
    Dim FTime2 As Double
    Dim MaxP As Double
    Dim MinP As Double
    Dim AveP As Double
    Dim TPa As Double
    Dim TPa1 As Double
    Dim TPa2 As Double
    Dim pR1 As Double
    Dim pR2 As Double
    Dim pR3 As Double
    Dim Ascon1 As Integer
    Dim pTIME1 As String
    Dim pTIME2 As String
    Dim pTIME3 As String
    Dim Ascon2 As Integer
    Dim ObsDate1 As String
    Dim DateNum1() As Double
    Dim DateNum2() As Double
    Dim DateNum3() As Double

End Class
