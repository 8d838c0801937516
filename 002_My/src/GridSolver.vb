Partial Friend NotInheritable Class GridSolver
    Inherits SolverBase2

    Private ReadOnly _geometry As ShapeDocument
    Private ReadOnly _grid As GridData

    ''' <summary>
    ''' VB allows a property to share its type's name, as GridData does here.
    ''' </summary>
    Public ReadOnly Property GridData As GridData

    Public Overrides ReadOnly Property Title As String

End Class
