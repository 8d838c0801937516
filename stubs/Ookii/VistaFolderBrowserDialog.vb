' Stand-in for Ookii.Dialogs.WinForms.VistaFolderBrowserDialog: hands on to WinForms' FolderBrowserDialog.
Namespace Ookii.Dialogs.WinForms
    Public Class VistaFolderBrowserDialog
        Private ReadOnly _dialog As New Global.System.Windows.Forms.FolderBrowserDialog

        Public Property SelectedPath As String
            Get
                Return _dialog.SelectedPath
            End Get
            Set(value As String)
                _dialog.SelectedPath = value
            End Set
        End Property

        Public Function ShowDialog() As Global.System.Windows.Forms.DialogResult
            Return _dialog.ShowDialog()
        End Function
    End Class
End Namespace
