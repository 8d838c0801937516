''' <summary>
''' Form class holding one AppState2.LogEntry as private, per-instance current entry state.
''' </summary>
Public Class MainForm3
    Dim currentLogEntry As AppState2.LogEntry
End Class
