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

    ''' <summary>
    ''' Takes the data's levels, converted by the conversion factor, and its flows as the result.
    ''' </summary>
    Public Overrides Sub Run(ByVal data As ModelData, _
                             ByVal options As Setting, _
                             ByVal token As System.Threading.CancellationToken)
        token.ThrowIfCancellationRequested()
        _result = New FlowResult With {._levels = data._zValues.Select(Function(v) v * _conversionFactor).ToArray(), ._flows = data._yValues}
    End Sub

    Public Overrides Function Calculate(ByVal token As System.Threading.CancellationToken) As FlowResult
        token.ThrowIfCancellationRequested()
        Return _result
    End Function

    Private NotInheritable Class ReportState
        Public _values As Dictionary(Of String, Object)
        Public _count As Integer
        Public _low As Double
        Public _high As Double
    End Class

End Class
