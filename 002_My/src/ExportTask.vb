''' <summary>
''' A field-only record of one export task: its id, state, type, progress, description, start time
''' kept as text, error message, and output bucket, prefix, extension and file list.
''' </summary>
Public NotInheritable Class ExportTask
    Public TaskId As String
    Public State As String
    Public TaskType As String
    Public Overwrite As Boolean
    Public Files() As String
    Public Progress As Double
    Public TaskDescription As String
    Public StartedAt As String
    Public ErrorMessage As String
    Public Bucket As String
    Public FilePrefix As String
    Public FileExtension As String
End Class
