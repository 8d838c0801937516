''' <summary>
''' Holds read-only x, y, z and w arrays with a grid origin, cell size and dimensions, plus integer
''' arrays of row starts and cell indices. Only the references are fixed; array elements stay
''' writable.
''' </summary>
Friend NotInheritable Class SolverState
    Private ReadOnly xValues As Double()
    Private ReadOnly yValues As Double()
    Private ReadOnly zValues As Double()
    Private ReadOnly wValues As Double()
    Private ReadOnly originX As Double
    Private ReadOnly originY As Double
    Private ReadOnly cellWidth As Double
    Private ReadOnly cellHeight As Double
    Private ReadOnly columnCount As Integer
    Private ReadOnly rowCount As Integer
    Private ReadOnly rowStarts As Integer()
    Private ReadOnly cellIndices As Integer()
End Class
