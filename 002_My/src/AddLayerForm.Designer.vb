<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class AddLayerForm
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.ComboAsset = New System.Windows.Forms.ComboBox()
        Me.SuspendLayout()
        '
        'ComboAsset
        '
        Me.ComboAsset.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboAsset.FormattingEnabled = True
        Me.ComboAsset.Location = New System.Drawing.Point(12, 12)
        Me.ComboAsset.Name = "ComboAsset"
        Me.ComboAsset.Size = New System.Drawing.Size(360, 21)
        Me.ComboAsset.TabIndex = 0
        '
        'AddLayerForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(384, 45)
        Me.Controls.Add(Me.ComboAsset)
        Me.Name = "AddLayerForm"
        Me.Text = "AddLayerForm"
        Me.ResumeLayout(False)

    End Sub


    Friend WithEvents TabControl1 As TabControl
    Friend WithEvents TabPageXyz As TabPage
    Friend WithEvents TabPageGee As TabPage
    Friend WithEvents TabPageOgc As TabPage
    Friend WithEvents Label22 As Label
    Friend WithEvents ComboBoxServiceUrl As ComboBox
    Friend WithEvents ButtonConnect As Button
    Friend WithEvents LabelServiceInfo As Label
    Friend WithEvents TreeViewLayers As TreeView
    Friend WithEvents Label23 As Label
    Friend WithEvents ComboBoxOgcStyle As ComboBox
    Friend WithEvents Label24 As Label
    Friend WithEvents ComboBoxOgcFormat As ComboBox
    Friend WithEvents LabelMatrixSet As Label
    Friend WithEvents ComboBoxMatrixSet As ComboBox
    Friend WithEvents CheckBoxSingleImage As CheckBox
    Friend WithEvents LabelLayerInfo As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents ListBoxPresets As ListBox
    Friend WithEvents Label2 As Label
    Friend WithEvents TextBoxUrl As TextBox
    Friend WithEvents Label3 As Label
    Friend WithEvents TextBoxSubdomains As TextBox
    Friend WithEvents Label4 As Label
    Friend WithEvents NUDMinZoom As NumericUpDown
    Friend WithEvents Label5 As Label
    Friend WithEvents NUDMaxZoom As NumericUpDown
    Friend WithEvents Label6 As Label
    Friend WithEvents TextBoxAttribution As TextBox
    Friend WithEvents LabelXyzNote As Label
    Friend WithEvents LabelGeeKey As Label
    Friend WithEvents ButtonSetupGee As Button
    Friend WithEvents Label7 As Label
    Friend WithEvents ButtonCheckAsset As Button
    Friend WithEvents LabelAssetInfo As Label
    Friend WithEvents Label8 As Label
    Friend WithEvents ComboBoxAssetType As ComboBox
    Friend WithEvents Label9 As Label
    Friend WithEvents ComboBoxReduce As ComboBox
    Friend WithEvents CheckBoxDates As CheckBox
    Friend WithEvents DateTimePickerStart As DateTimePicker
    Friend WithEvents Label10 As Label
    Friend WithEvents DateTimePickerEnd As DateTimePicker
    Friend WithEvents Label11 As Label
    Friend WithEvents TextBoxBands As TextBox
    Friend WithEvents Label12 As Label
    Friend WithEvents Label13 As Label
    Friend WithEvents TextBoxMin As TextBox
    Friend WithEvents Label14 As Label
    Friend WithEvents TextBoxMax As TextBox
    Friend WithEvents Label21 As Label
    Friend WithEvents ComboBoxAddAs As ComboBox
    Friend WithEvents Label15 As Label
    Friend WithEvents TextBoxPalette As TextBox
    Friend WithEvents CheckBoxClip As CheckBox
    Friend WithEvents ComboBoxClipLayer As ComboBox
    Friend WithEvents Label16 As Label
    Friend WithEvents ComboBoxClipShape As ComboBox
    Friend WithEvents Label20 As Label
    Friend WithEvents Label18 As Label
    Friend WithEvents TextBoxName As TextBox
    Friend WithEvents Label19 As Label
    Friend WithEvents NUDOpacity As NumericUpDown
    Friend WithEvents LabelStatus As Label
    Friend WithEvents ButtonAdd As Button
    Friend WithEvents ButtonClose As Button
    Friend WithEvents ComboAsset As ComboBox
End Class
