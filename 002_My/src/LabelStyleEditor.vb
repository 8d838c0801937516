' Keeps a label style in a key-value store and shows sample text in a preview picture box. Setting
' SampleText resets the horizontal preview offset and redraws the preview at once.
Partial Public Class LabelStyleEditor
    Private styleValue As KeyValueStore

    Private isLoading As Boolean = False
    Private isUpdating As Boolean = False
    Private sampleTextValue As String = ""
    Private previewOffset As Integer = 0
    Public Event StyleChanged As EventHandler

    Public Property SampleText As String
        Get
            Return sampleTextValue
        End Get
        Set
            sampleTextValue = Value
            ' Resetting the offset makes each new sample start at the left edge of the preview.
            previewOffset = 0
            RedrawPreview()
        End Set
    End Property

    Public ReadOnly Property Style As KeyValueStore
        Get
            Return styleValue
        End Get
    End Property

    ''' <summary>
    ''' Draws the sample text into the preview, shifted right by the preview offset.
    ''' </summary>
    Private Sub RedrawPreview()
        ' Math.Max keeps both sides at least 1 pixel, because Bitmap rejects a zero size, for
        ' example when the picture box is collapsed.
        Dim preview As New Bitmap(Math.Max(1, PicLsePreview.Width), Math.Max(1, PicLsePreview.Height))
        Using g As Graphics = Graphics.FromImage(preview)
            g.Clear(PicLsePreview.BackColor)
            g.DrawString(sampleTextValue, Font, Brushes.Black, previewOffset, 0)
        End Using
        PicLsePreview.Image = preview
    End Sub
End Class
