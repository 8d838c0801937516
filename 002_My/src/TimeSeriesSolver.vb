' Solver whose Run first checks cancellation and then takes the model data's z values as levels
' and its y values as flows. These are the arrays themselves, not copies. Run then marks the
' solver completed. Calculate checks cancellation and returns that stored result, which is Nothing
' before any Run. The nested buffer holds single values together with start and end indexes, a
' step count and a version.
Partial Friend NotInheritable Class TimeSeriesSolver
    Inherits SolverBase2

    Private Const MaxCellCount As Long = 1000000L
    Private Const Tolerance As Double = 0.0001
    Private Const MaxIterations As Integer = 60
    Private Const MaxBufferSize As Long = 50000000L

    Private ReadOnly _rasters As List(Of RasterFile)
    Private ReadOnly _shapes As List(Of ShapeDocument)
    Private ReadOnly _patches As List(Of PatchEntry)
    Private ReadOnly _label As String
    Private _timeStep As Double
    Private _result As FlowResult
    Private _completed As Boolean

    Public Overrides ReadOnly Property Title As String

    ''' <summary>
    ''' Takes the data's levels and flows as the result and marks the run completed.
    ''' </summary>
    Public Overrides Sub Run(ByVal data As ModelData, _
                             ByVal options As Setting, _
                             ByVal token As System.Threading.CancellationToken)
        token.ThrowIfCancellationRequested()
        _result = New FlowResult With {._levels = data._zValues, ._flows = data._yValues}
        _completed = True
    End Sub

    Public Overrides Function Calculate(ByVal token As System.Threading.CancellationToken) As FlowResult
        token.ThrowIfCancellationRequested()
        Return _result
    End Function

    Private NotInheritable Class Buffer
        Public _values As Single()
        Public _startIndex As Integer
        Public _endIndex As Integer
        Public _stepCount As Integer
        Public _version As Integer
    End Class

End Class
