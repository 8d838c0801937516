Partial Friend NotInheritable Class GridSolver
    Inherits SolverBase2

    Private ReadOnly _geometry As ShapeDocument
    Private ReadOnly _grid As GridData

    ''' <summary>
    ''' VB allows a property to share its type's name, as GridData does here.
    ''' </summary>
    Public ReadOnly Property GridData As GridData

    Public Overrides ReadOnly Property Title As String

    ''' <summary>
    ''' The grid is fixed at construction, so a run has nothing to take from the data.
    ''' </summary>
    Public Overrides Sub Run(ByVal data As ModelData, _
                             ByVal options As Setting, _
                             ByVal token As System.Threading.CancellationToken)
        token.ThrowIfCancellationRequested()
    End Sub

    ''' <summary>
    ''' The levels are the grid's elevations.
    ''' </summary>
    Public Overrides Function Calculate(ByVal token As System.Threading.CancellationToken) As FlowResult
        token.ThrowIfCancellationRequested()
        Return New FlowResult With {._levels = _grid.Elevations}
    End Function

End Class
