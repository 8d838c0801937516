''' <summary>
''' Holds shared string arrays for folder, file and extension names, plus an image-band record.
''' </summary>
Public Module PathLists

    Public Property FolderNames As String()
    Public Property FileNames As String()
    Public Property ExtensionNames As String()

    Public Structure ImageBand
        Public Name As String
        Public FilePath As String
        Public Description As String
    End Structure

End Module
