' Solver that returns one row of a raster as its levels. Run only checks cancellation and marks
' the solver prepared. Calculate takes width values starting at index times width and converts
' each pixel to Double. For example, a width of 100 and an index of 2 read pixels 200 to 299. The
' index must fall within the raster's rows.
Partial Friend NotInheritable Class ReachSolver
    Inherits SolverBase2

    Private ReadOnly _raster As RasterFile
    Private ReadOnly _index As Integer
    Private ReadOnly _header As GridHeader
    Private _prepared As Boolean

    Public ReadOnly Property Boundary As RasterFile

    Public Overrides ReadOnly Property Title As String

    Public Overrides Sub Run(ByVal data As ModelData, _
                             ByVal options As Setting, _
                             ByVal token As System.Threading.CancellationToken)
        token.ThrowIfCancellationRequested()
        _prepared = True
    End Sub

    ''' <summary>
    ''' The levels are the raster's row at this solver's index.
    ''' </summary>
    Public Overrides Function Calculate(ByVal token As System.Threading.CancellationToken) As FlowResult
        token.ThrowIfCancellationRequested()
        Dim width = _raster.Width
        Return New FlowResult With {._levels = Enumerable.Range(_index * width, width).Select(Function(i) CDbl(_raster.PixelValues(i))).ToArray()}
    End Function

End Class
