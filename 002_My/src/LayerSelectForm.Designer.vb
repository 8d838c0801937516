<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class LayerSelectForm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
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
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.SecondCombo = New System.Windows.Forms.ComboBox()
        Me.ValueLabel = New System.Windows.Forms.Label()
        Me.FirstCombo = New System.Windows.Forms.ComboBox()
        Me.TypeLabel = New System.Windows.Forms.Label()
        Me.OkButton = New System.Windows.Forms.Button()
        Me.CancelButton = New System.Windows.Forms.Button()
        Me.NameLabel = New System.Windows.Forms.Label()
        Me.CountUpDown = New System.Windows.Forms.NumericUpDown()
        Me.PathLabel = New System.Windows.Forms.Label()
        Me.NameBox = New System.Windows.Forms.TextBox()
        CType(Me.CountUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'SecondCombo
        '
        Me.SecondCombo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.SecondCombo.FormattingEnabled = True
        Me.SecondCombo.Location = New System.Drawing.Point(107, 90)
        Me.SecondCombo.Margin = New System.Windows.Forms.Padding(2)
        Me.SecondCombo.Name = "SecondCombo"
        Me.SecondCombo.Size = New System.Drawing.Size(231, 21)
        Me.SecondCombo.TabIndex = 16
        '
        'ValueLabel
        '
        Me.ValueLabel.AutoSize = True
        Me.ValueLabel.Location = New System.Drawing.Point(11, 94)
        Me.ValueLabel.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.ValueLabel.Name = "ValueLabel"
        Me.ValueLabel.Size = New System.Drawing.Size(87, 13)
        Me.ValueLabel.TabIndex = 17
        Me.ValueLabel.Text = "XS/A Harmonico:"
        '
        'FirstCombo
        '
        Me.FirstCombo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.FirstCombo.FormattingEnabled = True
        Me.FirstCombo.Location = New System.Drawing.Point(107, 58)
        Me.FirstCombo.Margin = New System.Windows.Forms.Padding(2)
        Me.FirstCombo.Name = "FirstCombo"
        Me.FirstCombo.Size = New System.Drawing.Size(231, 21)
        Me.FirstCombo.TabIndex = 14
        '
        'TypeLabel
        '
        Me.TypeLabel.AutoSize = True
        Me.TypeLabel.Location = New System.Drawing.Point(41, 62)
        Me.TypeLabel.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.TypeLabel.Name = "TypeLabel"
        Me.TypeLabel.Size = New System.Drawing.Size(57, 13)
        Me.TypeLabel.TabIndex = 15
        Me.TypeLabel.Text = "Harmonico:"
        '
        'OkButton
        '
        Me.OkButton.Location = New System.Drawing.Point(174, 171)
        Me.OkButton.Margin = New System.Windows.Forms.Padding(2)
        Me.OkButton.Name = "OkButton"
        Me.OkButton.Size = New System.Drawing.Size(75, 30)
        Me.OkButton.TabIndex = 18
        Me.OkButton.Text = "OK"
        Me.OkButton.UseVisualStyleBackColor = True
        '
        'CancelButton
        '
        Me.CancelButton.Location = New System.Drawing.Point(262, 171)
        Me.CancelButton.Margin = New System.Windows.Forms.Padding(2)
        Me.CancelButton.Name = "CancelButton"
        Me.CancelButton.Size = New System.Drawing.Size(75, 30)
        Me.CancelButton.TabIndex = 19
        Me.CancelButton.Text = "CANCEL"
        Me.CancelButton.UseVisualStyleBackColor = True
        '
        'NameLabel
        '
        Me.NameLabel.AutoSize = True
        Me.NameLabel.Location = New System.Drawing.Point(41, 23)
        Me.NameLabel.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.NameLabel.Name = "NameLabel"
        Me.NameLabel.Size = New System.Drawing.Size(57, 13)
        Me.NameLabel.TabIndex = 21
        Me.NameLabel.Text = "Ángulo (Z):"
        '
        'CountUpDown
        '
        Me.CountUpDown.DecimalPlaces = 1
        Me.CountUpDown.Location = New System.Drawing.Point(107, 22)
        Me.CountUpDown.Margin = New System.Windows.Forms.Padding(2)
        Me.CountUpDown.Maximum = New Decimal(New Integer() {360, 0, 0, 0})
        Me.CountUpDown.Name = "CountUpDown"
        Me.CountUpDown.Size = New System.Drawing.Size(54, 20)
        Me.CountUpDown.TabIndex = 22
        Me.CountUpDown.Value = New Decimal(New Integer() {45, 0, 0, 0})
        '
        'PathLabel
        '
        Me.PathLabel.AutoSize = True
        Me.PathLabel.Location = New System.Drawing.Point(50, 127)
        Me.PathLabel.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.PathLabel.Name = "PathLabel"
        Me.PathLabel.Size = New System.Drawing.Size(48, 13)
        Me.PathLabel.TabIndex = 19
        Me.PathLabel.Text = "Etiqueta:"
        '
        'NameBox
        '
        Me.NameBox.Location = New System.Drawing.Point(107, 124)
        Me.NameBox.Margin = New System.Windows.Forms.Padding(2)
        Me.NameBox.Name = "NameBox"
        Me.NameBox.Size = New System.Drawing.Size(231, 20)
        Me.NameBox.TabIndex = 20
        '
        'LayerSelectForm
        '
        Me.ClientSize = New System.Drawing.Size(363, 204)
        Me.Controls.Add(Me.CountUpDown)
        Me.Controls.Add(Me.NameLabel)
        Me.Controls.Add(Me.CancelButton)
        Me.Controls.Add(Me.OkButton)
        Me.Controls.Add(Me.PathLabel)
        Me.Controls.Add(Me.NameBox)
        Me.Controls.Add(Me.SecondCombo)
        Me.Controls.Add(Me.ValueLabel)
        Me.Controls.Add(Me.FirstCombo)
        Me.Controls.Add(Me.TypeLabel)
        Me.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(2)
        Me.Name = "LayerSelectForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Archivo de Datos:"
        CType(Me.CountUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents SecondCombo As ComboBox
    Friend WithEvents ValueLabel As Label
    Friend WithEvents FirstCombo As ComboBox
    Friend WithEvents TypeLabel As Label
    Friend WithEvents OkButton As Button
    Friend Shadows WithEvents CancelButton As Button
    Friend WithEvents NameLabel As Label
    Friend WithEvents CountUpDown As NumericUpDown
    Friend WithEvents PathLabel As Label
    Friend WithEvents NameBox As TextBox
End Class
