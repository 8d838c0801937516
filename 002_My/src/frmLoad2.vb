Namespace Project_Files

    ''' <summary>
    ''' Loading dialog: the caption names what is loading and CircularProgressBar1 counts its steps.
    ''' </summary>
    Public Class frmLoad2

        Public Sub New(caption As String)
            InitializeComponent()
            Me.Text = caption
        End Sub

    End Class

End Namespace
