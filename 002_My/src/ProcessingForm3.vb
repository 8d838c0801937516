' Holds one processing run's state: the chosen surface project, transect file, save path, batch
' and export settings, a label number, and result text and flags.
Imports FluentFTP
Imports MapWinGIS
Imports Ookii.Dialogs.WinForms

Public Class ProcessingForm3

    Public ItemCount As Integer

    Dim selected_river As SurfaceFileConstants.SurfaceProject
    Dim transectfilename As String
    Dim save_path As String
    Dim transect_exists As Boolean
    Dim batch_processing As Boolean
    Dim export_format As String
    Dim labelnumber As Integer
    Dim result_text As String
    Dim worked As Boolean


End Class
