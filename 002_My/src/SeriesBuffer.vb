''' <summary>
''' Sealed SolverBase subclass implementing IMeshWriter that exposes read-only lists of cell
''' indices, X, Y and Z values and item ids, plus private integer-keyed counts.
''' </summary>
Friend NotInheritable Class SeriesBuffer
    Inherits SolverBase
    Implements IMeshWriter

    Public ReadOnly CellIndices As List(Of Integer)
    Public ReadOnly XValues As List(Of Double)
    Public ReadOnly YValues As List(Of Double)
    Public ReadOnly ZValues As List(Of Double)
    Public ReadOnly ItemIds As List(Of Integer)

    Private ReadOnly _counts As Dictionary(Of Integer, Integer)
End Class
