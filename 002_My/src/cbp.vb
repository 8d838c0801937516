''' <summary>
''' Shared state: bjj is the loading dialog that is open.
''' </summary>
Module cbp
    Public bjj As Project_Files.frmLoad2
End Module
