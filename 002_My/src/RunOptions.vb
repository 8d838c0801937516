''' <summary>
''' Gathers options for one run: input, output and log files, project, units and datum, grid method
''' and wet-filter mode, flags, exclusions, filter, and name prefix and suffix.
''' </summary>
Public Class RunOptions
    Public InputFile As String
    Public OutputFile As String
    Public LogFile As String
    Public ProjectName As String
    Public Units As String
    Public Datum As String
    Public Method As GridPosition
    Public Mode As WetFilter
    Public UseCache As Boolean
    Public Verbose As Boolean
    Public KeepTemp As Boolean
    Public Overwrite As Boolean
    Public Exclusions As String()
    Public IncludeSubfolders As Boolean
    Public Filter As String
    Public Compress As Boolean
    Public Prefix As String
    Public Suffix As String
    Public ShowProgress As Boolean
End Class
