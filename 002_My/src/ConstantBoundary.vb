' Boundary whose Duration reports a stored read-only value instead of the base's zero.
Partial Public NotInheritable Class ConstantBoundary
    Inherits BoundaryBase


    Private ReadOnly _duration As Double
#Region "Properties"
    Public Overrides ReadOnly Property Duration As Double
        Get
            Return _duration
        End Get
    End Property
#End Region 'Properties

End Class
