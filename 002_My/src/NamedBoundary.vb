' Boundary that keeps its own stored name and reports its own kind.
Partial Public NotInheritable Class NamedBoundary
    Inherits BoundaryBase

    Private ReadOnly _boundaryName As String
#Region "Properties"
    Public Overrides ReadOnly Property Kind As String
#End Region 'Properties
End Class
