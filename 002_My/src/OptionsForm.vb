' Declares only form-level state: mesh project and map controller references, run, cancel and
' error flags, input and output paths, two option flags, and a limit value with its mode.
Imports WELVATRO
Imports MapWinGIS
Public Class OptionsForm
    Private meshProject As MeshProject
    Private mapController As MapController
    Dim isRunning As Boolean
    Dim isCancelled As Boolean
    Dim hasError As Boolean

    Dim limitValue As Double

    Dim inputPath As String

    Dim useFirstOption As Boolean
    Dim overwriteFiles As Boolean


    Dim outputPath As String
    Dim limitMode As Integer '0 how far, 1 how many val

End Class
