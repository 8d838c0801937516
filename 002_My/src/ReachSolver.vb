Partial Friend NotInheritable Class ReachSolver
    Inherits SolverBase2

    Private ReadOnly _raster As RasterFile
    Private ReadOnly _index As Integer
    Private ReadOnly _header As GridHeader
    ''' <summary>
    ''' The only field that can change after construction.
    ''' </summary>
    Private _prepared As Boolean

    Public ReadOnly Property Boundary As RasterFile

    Public Overrides ReadOnly Property Title As String

End Class
