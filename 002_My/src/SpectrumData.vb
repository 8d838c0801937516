''' <summary>
''' Holds spectral series as raw and processed lists, per-point arrays, and public gain, offset,
''' threshold, scale and smoothing values.
''' </summary>
Public NotInheritable Class SpectrumData

    Private ReadOnly _rawSeries As List(Of Double())
    Private ReadOnly _series As List(Of Double())
    Private _wavelengths As Double()
    Private _intensities As Double()
    Private _baseline As Double()
    Private _smoothed As Double()
    Private _derivative As Double()
    Private _weights As Double()
    Private _residuals As Double()
    Private _fitted As Double()
    Private _normalized As Double()
    Private _count As Integer
    Private _total As Double
    Private _indices As Integer()
    Private _peaks As Integer()
    Public Gain, Offset, Threshold, Scale, Smoothing As Double

    ''' <summary>
    ''' Counts the processed series, not the raw ones and not the points within a series.
    ''' </summary>
    Public ReadOnly Property Length As Integer
        Get
            Return _series.Count
        End Get
    End Property
End Class
