''' <summary>
''' Holds only fields: an output path, file count, target CRS string and cancel flag.
''' </summary>
Public Class ReprojectProgressForm
    Private outputPath As String
    Private fileCount As Integer
    Private targetCrs As String

    Private isCancelled As Boolean
End Class
