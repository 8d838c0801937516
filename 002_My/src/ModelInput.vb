''' <summary>
''' Holds simulation input as plain fields with no methods, so callers set and read them directly.
''' Public state covers five Boolean flags, six channel values from Length to Discharge, step and
''' node counts, a time step, a jagged Grid array, and jagged arrays of SchemaElement and CellPoint.
''' Iteration, tolerance and duration settings follow, with a Boundaries list of MeshSolver and a
''' read-only Events list. Private fields keep upstream and downstream node indices, a grid history
''' list, and export blocks with a current block.
''' </summary>
Friend Class ModelInput

    Public IsSteady As Boolean
    Public IsTransient As Boolean
    Public HasSediment As Boolean
    Public UseCorrection As Boolean
    Public RecordResults As Boolean

    Public Length As Double
    Public Width As Double
    Public Depth As Double
    Public Slope As Double
    Public Roughness As Double
    Public Discharge As Double

    Public StepCount As Integer
    Public NodeCount As Integer

    Public TimeStep As Double

    Public Grid As Double()()

    Public Porosity As Double
    Public Temperature As Double

    Public Elements As SolverSchema.SchemaElement()()
    Public Conditions As CellData.CellPoint()()

    Public Iterations As Integer
    Public Tolerance As Double
    Public Duration As Double

    Public Boundaries As List(Of MeshSolver)
    Public ReadOnly Events As List(Of FlowAreaSummary)

    Private _upstreamNodes As Integer()
    Private _downstreamNodes As Integer()
    Private _vUpStreamToGraph As Double()()
    Private ReadOnly _runSimulationList As List(Of Boolean)
    Private ReadOnly _gridHistory As List(Of Double()())
    Private _currentBlock As ExportDefaults.ExportBlock
    Private ReadOnly _blocks As List(Of ExportDefaults.ExportBlock)

    Public ReadOnly Property Title As String
End Class
