' Boundary analysis of kind "WaterSurface" built on up to four solvers held in Friend fields, with
' its label as its description. Run goes through the solvers in a fixed order, first to fourth,
' checking cancellation before each one and skipping any that is Nothing. Evaluate ignores the
' time index and returns the first solver's Calculate result. It therefore needs the first solver
' set, and a prior Run when that solver's result comes from its run.
Partial Public MustInherit Class BoundaryBase
    Inherits AnalysisBase

    Friend _first As SolverBase2
    Friend _second As SolverBase2
    Friend _third As SolverBase2
    Friend _fourth As SolverBase2

    Protected _hasFlow As Boolean
    Protected _hasLevel As Boolean
    Protected _scale As Double
    Protected _isFixed As Boolean
    Protected _label As String

    Public Overrides ReadOnly Property Locations As ResultVariable()

    Public Overrides ReadOnly Property Kind As String
        Get
            Return "WaterSurface"
        End Get
    End Property

    Public Overrides ReadOnly Property Description As String
        Get
            Return _label
        End Get
    End Property

    ''' <summary>
    ''' Runs each solver the boundary has, first to fourth.
    ''' </summary>
    Public Overrides Sub Run(ByVal dataHolderConditions As ModelData, _
                             ByVal inputConditions As Setting, _
                             ByVal token As System.Threading.CancellationToken)
        For Each solver In {_first, _second, _third, _fourth}
            token.ThrowIfCancellationRequested()
            solver?.Run(dataHolderConditions, inputConditions, token)
        Next
    End Sub

    ''' <summary>
    ''' The boundary's result is that of its first solver.
    ''' </summary>
    Public Overrides Function Evaluate(ByVal timeIndex As Double, _
                                       ByVal token As System.Threading.CancellationToken) As FlowResult
        Return _first.Calculate(token)
    End Function

End Class
