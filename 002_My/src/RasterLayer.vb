Public NotInheritable Partial Class RasterLayer
    Implements IRasterProcessor, IDisposable

#Region "Fields"

    Private ReadOnly _decoder As RasterDecoder

    Private _values() As Single

    Private _isLoaded As Boolean

    Private _minValue As Double

    Private _maxValue As Double

    Private _noData As Double

    Private _width As Integer

    Private _height As Integer

    Private _band As Integer

    ''' <summary>
    ''' Boolean default is False, so a new instance counts as not disposed.
    ''' </summary>
    Private _disposed As Boolean

#End Region '"Fields"

#Region "Properties"

    Public ReadOnly Property DisplayName As String

    Public ReadOnly Property Raster As RasterFile

    ''' <summary>
    ''' One band: its values. A raster layer holds no shape document.
    ''' </summary>
    Public ReadOnly Property ghqm As Single()() Implements IRasterProcessor.ghqm
        Get
            Return {_values}
        End Get
    End Property

    Public ReadOnly Property adiu As ShapeDocument Implements IRasterProcessor.adiu
        Get
            Return Nothing
        End Get
    End Property

#End Region '"Properties"

    ''' <summary>
    ''' Closes the raster and drops the loaded values; a second call does nothing.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        If _disposed Then Return
        Raster?.Dispose()
        _values = Nothing
        _isLoaded = False
        _disposed = True
    End Sub

End Class
