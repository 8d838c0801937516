''' <summary>
''' Fields for a stitch run: project and map controller, grid size, gap filling, scale, output path,
''' skip-existing, and the running state with its counters.
''' </summary>
Public Class StitchSettingsForm

    Private _project As MeshProject

    Private _mapController As MapController

    Private _gridWidth As Double

    Private _gridHeight As Double

    Private _fillGaps As Boolean

    Private _scaleFactor As Double

    Private _outputPath As String

    Private _skipExisting As Boolean

    Private _isRunning As Boolean

    Private _statusText As String
    Private _processedCount As Integer
    Private _totalCount As Integer


End Class
