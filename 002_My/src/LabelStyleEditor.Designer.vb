<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class LabelStyleEditor
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.PicLsePreview = New System.Windows.Forms.PictureBox()
        CType(Me.PicLsePreview, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PicLsePreview
        '
        Me.PicLsePreview.BackColor = System.Drawing.Color.White
        Me.PicLsePreview.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PicLsePreview.Location = New System.Drawing.Point(0, 0)
        Me.PicLsePreview.Name = "PicLsePreview"
        Me.PicLsePreview.Size = New System.Drawing.Size(300, 60)
        Me.PicLsePreview.TabIndex = 0
        Me.PicLsePreview.TabStop = False
        '
        'LabelStyleEditor
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.PicLsePreview)
        Me.Name = "LabelStyleEditor"
        Me.Size = New System.Drawing.Size(300, 60)
        CType(Me.PicLsePreview, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub


    Friend WithEvents TabLse As System.Windows.Forms.TabControl
    Friend WithEvents PageFont As System.Windows.Forms.TabPage
    Friend WithEvents PageEffects As System.Windows.Forms.TabPage
    Friend WithEvents PageFrame As System.Windows.Forms.TabPage
    Friend WithEvents LblFontName As System.Windows.Forms.Label
    Friend WithEvents CmbFontName As System.Windows.Forms.ComboBox
    Friend WithEvents LblFontSize As System.Windows.Forms.Label
    Friend WithEvents NumFontSize As System.Windows.Forms.NumericUpDown
    Friend WithEvents ChkBold As System.Windows.Forms.CheckBox
    Friend WithEvents ChkItalic As System.Windows.Forms.CheckBox
    Friend WithEvents ChkUnderline As System.Windows.Forms.CheckBox
    Friend WithEvents ChkStrike As System.Windows.Forms.CheckBox
    Friend WithEvents LblFontColor As System.Windows.Forms.Label
    Friend WithEvents SwFontColor As System.Windows.Forms.Label
    Friend WithEvents ChkFontGrad As System.Windows.Forms.CheckBox
    Friend WithEvents SwFontColor2 As System.Windows.Forms.Label
    Friend WithEvents CmbFontGrad As System.Windows.Forms.ComboBox
    Friend WithEvents LblFontOpacity As System.Windows.Forms.Label
    Friend WithEvents TrkFontOpacity As System.Windows.Forms.TrackBar
    Friend WithEvents LblFontOpVal As System.Windows.Forms.Label
    Friend WithEvents ChkOutline As System.Windows.Forms.CheckBox
    Friend WithEvents SwOutline As System.Windows.Forms.Label
    Friend WithEvents LblOutlineW As System.Windows.Forms.Label
    Friend WithEvents NumOutlineW As System.Windows.Forms.NumericUpDown
    Friend WithEvents ChkHalo As System.Windows.Forms.CheckBox
    Friend WithEvents SwHalo As System.Windows.Forms.Label
    Friend WithEvents LblHaloSize As System.Windows.Forms.Label
    Friend WithEvents NumHaloSize As System.Windows.Forms.NumericUpDown
    Friend WithEvents ChkShadow As System.Windows.Forms.CheckBox
    Friend WithEvents SwShadow As System.Windows.Forms.Label
    Friend WithEvents LblShadowX As System.Windows.Forms.Label
    Friend WithEvents NumShadowX As System.Windows.Forms.NumericUpDown
    Friend WithEvents LblShadowY As System.Windows.Forms.Label
    Friend WithEvents NumShadowY As System.Windows.Forms.NumericUpDown
    Friend WithEvents LblEffectsHint As System.Windows.Forms.Label
    Friend WithEvents ChkFrame As System.Windows.Forms.CheckBox
    Friend WithEvents PnlFrame As System.Windows.Forms.Panel
    Friend WithEvents LblFrameType As System.Windows.Forms.Label
    Friend WithEvents CmbFrameType As System.Windows.Forms.ComboBox
    Friend WithEvents LblFrameFill As System.Windows.Forms.Label
    Friend WithEvents SwFrameFill As System.Windows.Forms.Label
    Friend WithEvents ChkFrameGrad As System.Windows.Forms.CheckBox
    Friend WithEvents SwFrameFill2 As System.Windows.Forms.Label
    Friend WithEvents CmbFrameGrad As System.Windows.Forms.ComboBox
    Friend WithEvents LblFrameOpacity As System.Windows.Forms.Label
    Friend WithEvents TrkFrameOpacity As System.Windows.Forms.TrackBar
    Friend WithEvents LblFrameOpVal As System.Windows.Forms.Label
    Friend WithEvents LblFrameBorder As System.Windows.Forms.Label
    Friend WithEvents SwFrameBorder As System.Windows.Forms.Label
    Friend WithEvents LblFrameBW As System.Windows.Forms.Label
    Friend WithEvents NumFrameBW As System.Windows.Forms.NumericUpDown
    Friend WithEvents CmbFrameDash As System.Windows.Forms.ComboBox
    Friend WithEvents LblPadX As System.Windows.Forms.Label
    Friend WithEvents NumPadX As System.Windows.Forms.NumericUpDown
    Friend WithEvents LblPadY As System.Windows.Forms.Label
    Friend WithEvents NumPadY As System.Windows.Forms.NumericUpDown
    Friend WithEvents GrpLsePreview As System.Windows.Forms.GroupBox
    Friend WithEvents PicLsePreview As System.Windows.Forms.PictureBox
    Friend WithEvents LblLseHint As System.Windows.Forms.Label
    Friend WithEvents ColorDialog1 As System.Windows.Forms.ColorDialog
End Class
