' Abstract solver with two steps: Run takes the model data, the setting and a token, and Calculate
' returns a FlowResult. In the shown solvers, Calculate returns what Run stored or prepared, so
' callers run a solver before calculating. The title defaults to Nothing and Dispose releases
' nothing.
Partial Friend MustInherit Class SolverBase2
    Implements IDisposable

    Public MustOverride Sub Run(ByVal data As ModelData, _
                                ByVal options As Setting, _
                                ByVal token As System.Threading.CancellationToken)

    Public MustOverride Function Calculate(ByVal token As System.Threading.CancellationToken) As FlowResult

    Public Overridable ReadOnly Property Title As String

    ''' <summary>
    ''' The base holds nothing to release.
    ''' </summary>
    Public Overridable Sub Dispose() Implements IDisposable.Dispose
    End Sub

End Class
