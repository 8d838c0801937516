''' <summary>
''' Module-level properties, shared project-wide and writable from anywhere: retry, item and error
''' counts, page index and size, X/Y scale and offset, threshold, last file path.
''' </summary>
Module GlobalSettings2
    Public Property RetryCount As Integer
    Public Property ItemCount As Integer
    Public Property PageIndex As Integer
    Public Property PageSize As Integer
    Public Property ErrorCount As Integer
    Public Property ScaleX As Double
    Public Property ScaleY As Double
    Public Property OffsetX As Double
    Public Property OffsetY As Double
    Public Property Threshold As Double
    Public Property LastFilePath As String
End Module
