' Stand-in for Ookii.Dialogs.WinForms.VistaFolderBrowserDialog (a folder picker over WinForms'
' FolderBrowserDialog). The program only declares it and calls none of its members.
Namespace Ookii.Dialogs.WinForms
    Public Class VistaFolderBrowserDialog
    End Class
End Namespace
