''' <summary>
''' Holds a grid's shape, heights, indexes and start and end values, exposes its geometry and
''' elevations, and keeps a private sample of time, value and flag.
''' </summary>
Friend NotInheritable Class GridData

    Private _shape As ShapeDocument
    Private _heights As Double()
    Private _indexes As Integer()
    Private _startValues As Double()
    Private _endValues As Double()

    Public ReadOnly Property Geometry As ShapeDocument

    Public ReadOnly Property Elevations As Double()

    Private Structure Sample
        Public Time As Double
        Public Value As Double
        Public Flag As Integer
    End Structure

End Class
