Partial Public NotInheritable Class UnsteadyAnalysis
    Inherits AnalysisBase

    Private ReadOnly _useGeometry As Boolean
    Private ReadOnly _geometry As ShapeDocument
    Private ReadOnly _primarySource As BufferedSource
    Private ReadOnly _secondarySource As BufferedSource
    Private ReadOnly _gridData As GridData
    Private ReadOnly _element As ModelElement
    Private ReadOnly _headers As List(Of GridHeader)
    ''' <summary>
    ''' Model data, setting and result can change after construction; every other field is fixed.
    ''' </summary>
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

    ''' <summary>
    ''' Every property except Duration is overridden, so Duration stays at the base value of 0.
    ''' </summary>
    Public Overrides ReadOnly Property Locations As ResultVariable()

    Public Overrides ReadOnly Property Kind As String

    Public Overrides ReadOnly Property Description As String

    Public Overrides ReadOnly Property Priority As Integer

    Public Overrides ReadOnly Property IsEnabled As Boolean

End Class
