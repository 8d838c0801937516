''' <summary>
''' Shared state: the loading dialog that is open.
''' </summary>
Module LoadingState
    Public Dialog As Project_Files.frmLoad2
End Module
