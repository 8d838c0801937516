''' <summary>
''' Form exposing public SourcePath and TargetPath strings and a WasCancelled Boolean flag.
''' </summary>
Public Class ProgressForm5
    Public WasCancelled As Boolean
    Public SourcePath As String
    Public TargetPath As String


End Class
