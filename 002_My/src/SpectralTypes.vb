''' <summary>
''' Shared spectral types: a distance scale constant, a private chunk list that reports its byte
''' size from filled chunks, holders for curve samples and spectrum entries, and private cubic-curve
''' coefficient arrays.
''' </summary>
Public Module SpectralTypes
    'even though 1e6 is a small value, with double precision you can measure distance below 1 pico meter.
    Public Const DistanceScale As Integer = 1000000

    Private NotInheritable Class ChunkBuffer

        Public Const ChunkSize As Integer = 1048576
        Public ReadOnly _chunks As List(Of Single())
        Public _chunkIndex As Integer
        Public _startTime As Double
        Public _endTime As Double
        ''' <summary>
        ''' Multiplies _chunkIndex by the first chunk's length and by four bytes per Single, so at
        ''' least one chunk must exist. For example, 3 chunks of 1048576 give 12582912 bytes.
        ''' </summary>
        Public ReadOnly Property ByteLength() As Long
            Get
                Return _chunkIndex * _chunks(0).LongLength * 4L
            End Get
        End Property
    End Class

    Public NotInheritable Class CurveSamples

        Public Times As Double()
        Public Values As Double()
        Public Weights As Double()
        Public MinValue, MaxValue As Double
    End Class

    Public NotInheritable Class SpectrumEntry

        Public Index As Integer
        Public Name As String
        Public Data As ShapeDocument
        Public FilePath As String


        Public Spectrum As SpectrumData
        Public Intensity As Double
        Public Channel As Integer
        Public Wavelength As Double
    End Class

    Private NotInheritable Class CurveCoefficients

        Public ReadOnly Slopes As Double()
        Public ReadOnly Intercepts As Double()
        Public ReadOnly Quadratics As Double()
        Public ReadOnly Cubics As Double()

    End Class
End Module
