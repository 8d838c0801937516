' Analysis that wraps a single solver. Run keeps the model data and setting, runs the solver with
' the same token, and then stores the solver's Calculate result; it checks no cancellation itself
' and leaves that to the solver. Because the data and setting are replaced before the solver runs,
' a run cancelled inside the solver keeps the new data but leaves the previous result in place.
' Evaluate ignores the time index, checks cancellation and returns the stored result, which is
' Nothing until a Run has completed. A later Run replaces both the kept data and the result.
Partial Public NotInheritable Class UnsteadyAnalysis
    Inherits AnalysisBase

    Private ReadOnly _useGeometry As Boolean
    Private ReadOnly _geometry As ShapeDocument
    Private ReadOnly _primarySource As BufferedSource
    Private ReadOnly _secondarySource As BufferedSource
    Private ReadOnly _gridData As GridData
    Private ReadOnly _element As ModelElement
    Private ReadOnly _headers As List(Of GridHeader)
    Private _modelData As ModelData
    Private _setting As Setting
    Private ReadOnly _includeFlow As Boolean
    Private ReadOnly _variable As ResultVariable
    Private ReadOnly _solver As SolverBase2
    Private _result As FlowResult
    Private ReadOnly _timeOffset As Double
    Private ReadOnly _interpolate As Boolean
    Private ReadOnly _title As String
    Private ReadOnly _units As String
    Private ReadOnly _lookup As ILookupTable
    Private ReadOnly _isCumulative As Boolean

    Public Overrides ReadOnly Property Locations As ResultVariable()

    Public Overrides ReadOnly Property Kind As String

    Public Overrides ReadOnly Property Description As String

    Public Overrides ReadOnly Property Priority As Integer

    Public Overrides ReadOnly Property IsEnabled As Boolean

    ''' <summary>
    ''' Keeps the model data and setting, runs the solver and stores its result.
    ''' </summary>
    Public Overrides Sub Run(ByVal dataHolderConditions As ModelData, _
                             ByVal inputConditions As Setting, _
                             ByVal token As System.Threading.CancellationToken)
        _modelData = dataHolderConditions
        _setting = inputConditions
        _solver.Run(dataHolderConditions, inputConditions, token)
        _result = _solver.Calculate(token)
    End Sub

    ''' <summary>
    ''' The result of the last run.
    ''' </summary>
    Public Overrides Function Evaluate(ByVal timeIndex As Double, _
                                       ByVal token As System.Threading.CancellationToken) As FlowResult
        token.ThrowIfCancellationRequested()
        Return _result
    End Function

End Class
