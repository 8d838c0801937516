Module SeriesRegistry

    'YIL = 0, GUN = 1, SAAT = 2, DAKIKA = 3, SANIYE = 4 VE MILISANIYE = 5
    Private _SeriesOne As List(Of SeriesPoint)
    Private _SeriesTwo As List(Of SeriesPoint)
    Private _SeriesThree As List(Of SeriesPoint)

    Public Property SeriesOne() As List(Of SeriesPoint)
        Set(value As List(Of SeriesPoint))
            _SeriesOne = value
        End Set
        Get
            Return _SeriesOne
        End Get
    End Property
    Public Property SeriesTwo() As List(Of SeriesPoint)
        Set(value As List(Of SeriesPoint))
            _SeriesTwo = value
        End Set
        Get
            Return _SeriesTwo
        End Get
    End Property
    Public Property SeriesThree() As List(Of SeriesPoint)
        Set(value As List(Of SeriesPoint))
            _SeriesThree = value
        End Set
        Get
            Return _SeriesThree
        End Get
    End Property

    Public Structure SeriesPoint
        Dim Label As String
        Dim Unit As String
        Dim Value As Double
    End Structure

End Module
