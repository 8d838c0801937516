''' <summary>
''' Holds a solver's value, index, flag and state arrays, its bounds and tolerance, and exposes only
''' IsConverged and Progress. ReadOnly fields can be assigned only during construction, so
''' IsConverged never changes afterwards, while Progress reads a mutable field.
''' </summary>
Public NotInheritable Class TerrainSolver

    Public Const Signature As Integer = 66051

    Private Const BufferSize As Integer = 4096

    Private ReadOnly _values As Double(), _indices As Integer(), _flags As Boolean()

    Private ReadOnly _isConverged As Boolean

    Private ReadOnly _state As Integer()

    Private ReadOnly _lowerBound As Double, _upperBound As Double, _isBounded As Boolean
    Private ReadOnly _tolerance As Double
    Private _isRunning As Boolean, _progress As Single

    Public ReadOnly Property IsConverged As Boolean
        Get
            Return _isConverged
        End Get
    End Property

    Public ReadOnly Property Progress As Single
        Get
            Return _progress
        End Get
    End Property

End Class
