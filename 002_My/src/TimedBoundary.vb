' Boundary that reports its own kind and a stored duration, which replaces the base's zero.
Partial Public NotInheritable Class TimedBoundary
    Inherits BoundaryBase


    Private ReadOnly _duration As Double
#Region "Properties"
    Public Overrides ReadOnly Property Kind As String

    Public Overrides ReadOnly Property Duration As Double
        Get
            Return _duration
        End Get
    End Property
#End Region 'Properties

End Class
