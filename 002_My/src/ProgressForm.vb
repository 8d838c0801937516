''' <summary>
''' Fields for a run's progress percent, stitcher, input files, output path, cancel request,
''' completion and error text.
''' </summary>
Public Class ProgressForm

    Public ProgressPercent As Integer

    Private _stitcher As GridStitcher
    Private _settings As RenderSettings
    Private _files As List(Of String)
    Private _outputPath As String

    Private _cancelRequested As Boolean
    Private _completed As Boolean
    Private _errorMessage As String

End Class
