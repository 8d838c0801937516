Partial Friend NotInheritable Class ReportSolver
    Inherits SolverBase2

#Region "constants"
    Private Const StringLength As Integer = 4096 'total length of cells in varible length string
    Private Const RowCount As Integer = 200000 'available number of rows
    ''' <summary>
    ''' One full column of values takes 200000 x 4 = 800,000 bytes.
    ''' </summary>
    Private Const ValueSize As Integer = 4 'size in bytes for DataType used for storing results. 
    Private Const IntegerSize As Integer = 4

#End Region

    ''' <summary>
    ''' _result and _status are the only fields that can change after construction.
    ''' </summary>
    Private ReadOnly _attributes As Dictionary(Of String, Object)
    Private ReadOnly _fileName As String
    Private ReadOnly _groupPath As String
    Private ReadOnly _conversionFactor As Double
    Private ReadOnly _timeFactor As Double
    Private ReadOnly _units As String
    Private _result As FlowResult
    Private _status As String

    Public Overrides ReadOnly Property Title As String

    Private NotInheritable Class ReportState
        Public _values As Dictionary(Of String, Object)
        Public _count As Integer
        Public _low As Double
        Public _high As Double
    End Class

End Class
