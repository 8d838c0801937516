Imports System.Windows.Controls
Imports System.Windows.Forms.VisualStyles.VisualStyleElement.ToolBar

Public Class PictureListForm

    Private folderNames As String()
    Private WorkingPath As String
    Private OutputPath As String

    Dim SplitDirectory As Boolean = False
    Private SkipAll As Boolean = False

    Private Sub PictureListForm_Closing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing

        ' Only user closes are cancelled; other close reasons pass through.
        If (e.CloseReason = CloseReason.UserClosing) Then

            e.Cancel = True

            Loading()
            ' Worker must be idle here: RunWorkerAsync throws while busy.
            Worker.RunWorkerAsync()

        End If

    End Sub

    ''' <summary>
    ''' Ends the form: the close that the closing handler deferred to Worker.
    ''' </summary>
    Private Sub Worker_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles Worker.RunWorkerCompleted
        Dispose()
    End Sub

    ''' <summary>
    ''' Shows the list as busy while Worker runs.
    ''' </summary>
    Private Sub Loading()
        PictureListBox.Enabled = False
        FileProgressBar.Style = ProgressBarStyle.Marquee
    End Sub
End Class
