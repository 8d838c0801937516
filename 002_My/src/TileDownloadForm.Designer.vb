<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TileDownloadForm
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents KeyLabel As System.Windows.Forms.Label
    Friend WithEvents KeyTextBox As System.Windows.Forms.TextBox
    Friend WithEvents BrowseButton As System.Windows.Forms.Button
    Friend WithEvents LonLabel As System.Windows.Forms.Label
    Friend WithEvents LonTextBox As System.Windows.Forms.TextBox
    Friend WithEvents LatTextBox As System.Windows.Forms.TextBox
    Friend WithEvents LatLabel As System.Windows.Forms.Label
    Friend WithEvents ZoomUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents RunButton As System.Windows.Forms.Button
    Friend WithEvents AddToMapButton As System.Windows.Forms.Button
    Friend WithEvents LogBox As System.Windows.Forms.RichTextBox
    Friend WithEvents TileLabel As System.Windows.Forms.Label
    Friend WithEvents TilePreview As System.Windows.Forms.PictureBox
    Friend WithEvents CloseButton As System.Windows.Forms.Button
    Friend WithEvents FileDialog As System.Windows.Forms.OpenFileDialog
    Friend WithEvents SaveButton As System.Windows.Forms.Button
    Friend WithEvents HelpLabel As System.Windows.Forms.Label
    Friend WithEvents HelpLink As System.Windows.Forms.LinkLabel
End Class
