''' <summary>
''' Lets the user close the form and sets IsModified to True whenever it closes.
''' </summary>
Public Class GridEditorForm4

    Public IsModified As Boolean = False



#Region "Form  control"

    ''' <summary>
    ''' Exit the form
    ''' </summary>
    Private Sub ActionButton_Click(sender As Object, e As EventArgs) Handles ActionButton.Click

        Me.Close()

    End Sub

#End Region


    Private Sub GridEditorForm4_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing

        ' Set every time the form closes, whether through ActionButton or otherwise, so no edit is
        ' checked.
        IsModified = True

    End Sub
End Class
