<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class LayerStyleForm
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.LblStyleEd = New LabelStyleEditor()
        Me.SuspendLayout()
        '
        'LblStyleEd
        '
        Me.LblStyleEd.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LblStyleEd.Location = New System.Drawing.Point(0, 0)
        Me.LblStyleEd.Name = "LblStyleEd"
        Me.LblStyleEd.Size = New System.Drawing.Size(300, 60)
        Me.LblStyleEd.TabIndex = 0
        '
        'LayerStyleForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(300, 60)
        Me.Controls.Add(Me.LblStyleEd)
        Me.Name = "LayerStyleForm"
        Me.Text = "LayerStyleForm"
        Me.ResumeLayout(False)

    End Sub


    Friend WithEvents LblLayer As Label
    Friend WithEvents LblGeom As Label
    Friend WithEvents TabMain As TabControl
    Friend WithEvents TabStyle As TabPage
    Friend WithEvents TabCategories As TabPage
    Friend WithEvents TabLabels As TabPage
    Friend WithEvents TabCharts As TabPage
    Friend WithEvents TabRendering As TabPage
    Friend WithEvents SymEditor As ShapeStyleEditor
    Friend WithEvents GrpScale As GroupBox
    Friend WithEvents ChkScale As CheckBox
    Friend WithEvents LblMinScale As Label
    Friend WithEvents TxtMinScale As TextBox
    Friend WithEvents BtnMinCurrent As Button
    Friend WithEvents LblMaxScale As Label
    Friend WithEvents TxtMaxScale As TextBox
    Friend WithEvents BtnMaxCurrent As Button
    Friend WithEvents LblCurScale As Label
    Friend WithEvents GrpFilter As GroupBox
    Friend WithEvents TxtFilter As TextBox
    Friend WithEvents BtnFilterBuilder As Button
    Friend WithEvents BtnTestFilter As Button
    Friend WithEvents LblFilterResult As Label
    Friend WithEvents GrpSelection As GroupBox
    Friend WithEvents RadSelColor As RadioButton
    Friend WithEvents SwSelColor As Label
    Friend WithEvents LblSelOpacity As Label
    Friend WithEvents TrkSelOpacity As TrackBar
    Friend WithEvents LblSelOpVal As Label
    Friend WithEvents RadSelSymbol As RadioButton
    Friend WithEvents BtnSelSymbol As Button
    Friend WithEvents LblCatField As Label
    Friend WithEvents CmbCatField As ComboBox
    Friend WithEvents LblCatMethod As Label
    Friend WithEvents CmbCatMethod As ComboBox
    Friend WithEvents LblCatClasses As Label
    Friend WithEvents NumCatClasses As NumericUpDown
    Friend WithEvents BtnCatGenerate As Button
    Friend WithEvents LblCatRamp As Label
    Friend WithEvents CmbCatRamp As ComboBox
    Friend WithEvents ChkCatInvert As CheckBox
    Friend WithEvents ChkCatRandom As CheckBox
    Friend WithEvents LblCatTarget As Label
    Friend WithEvents CmbCatTarget As ComboBox
    Friend WithEvents ChkCatSize As CheckBox
    Friend WithEvents NumCatSizeFrom As NumericUpDown
    Friend WithEvents LblCatSizeTo As Label
    Friend WithEvents NumCatSizeTo As NumericUpDown
    Friend WithEvents LblCatSizeHint As Label
    Friend WithEvents DGVCat As DataGridView
    Friend WithEvents ColCatShow As DataGridViewCheckBoxColumn
    Friend WithEvents ColCatSymbol As DataGridViewImageColumn
    Friend WithEvents ColCatLabel As DataGridViewTextBoxColumn
    Friend WithEvents ColCatExpr As DataGridViewTextBoxColumn
    Friend WithEvents ColCatCount As DataGridViewTextBoxColumn
    Friend WithEvents BtnCatAdd As Button
    Friend WithEvents BtnCatExpr As Button
    Friend WithEvents BtnCatSelected As Button
    Friend WithEvents BtnCatRemove As Button
    Friend WithEvents BtnCatRemoveAll As Button
    Friend WithEvents BtnCatMerge As Button
    Friend WithEvents BtnCatUp As Button
    Friend WithEvents BtnCatDown As Button
    Friend WithEvents BtnCatSort As Button
    Friend WithEvents BtnCatReverse As Button
    Friend WithEvents MenuCatSelected As ContextMenuStrip
    Friend WithEvents ChkLabels As CheckBox
    Friend WithEvents TabLblInner As TabControl
    Friend WithEvents PageLblText As TabPage
    Friend WithEvents PageLblStyle As TabPage
    Friend WithEvents PageLblPlace As TabPage
    Friend WithEvents PageLblVis As TabPage
    Friend WithEvents LblLblExpr As Label
    Friend WithEvents TxtLblExpr As TextBox
    Friend WithEvents BtnLblBuilder As Button
    Friend WithEvents CmbLblField As ComboBox
    Friend WithEvents ChkDecimals As CheckBox
    Friend WithEvents NumDecimals As NumericUpDown
    Friend WithEvents LblDecimalsTail As Label
    Friend WithEvents LblSample As Label
    Friend WithEvents GrpLblClasses As GroupBox
    Friend WithEvents DGVLblCls As DataGridView
    Friend WithEvents ColLcShow As DataGridViewCheckBoxColumn
    Friend WithEvents ColLcName As DataGridViewTextBoxColumn
    Friend WithEvents ColLcExpr As DataGridViewTextBoxColumn
    Friend WithEvents BtnLcAdd As Button
    Friend WithEvents BtnLcEdit As Button
    Friend WithEvents BtnLcRemove As Button
    Friend WithEvents BtnLcUp As Button
    Friend WithEvents BtnLcDown As Button
    Friend WithEvents BtnLcFromCats As Button
    Friend WithEvents LblStyleEd As LabelStyleEditor
    Friend WithEvents LblLblStyleHint As Label
    Friend WithEvents GrpAlign As GroupBox
    Friend WithEvents RadAl0 As RadioButton
    Friend WithEvents RadAl1 As RadioButton
    Friend WithEvents RadAl2 As RadioButton
    Friend WithEvents RadAl3 As RadioButton
    Friend WithEvents RadAl4 As RadioButton
    Friend WithEvents RadAl5 As RadioButton
    Friend WithEvents RadAl6 As RadioButton
    Friend WithEvents RadAl7 As RadioButton
    Friend WithEvents RadAl8 As RadioButton
    Friend WithEvents GrpOffset As GroupBox
    Friend WithEvents LblOffX As Label
    Friend WithEvents NumOffX As NumericUpDown
    Friend WithEvents LblOffY As Label
    Friend WithEvents NumOffY As NumericUpDown
    Friend WithEvents ChkOffFields As CheckBox
    Friend WithEvents LblOffXF As Label
    Friend WithEvents CmbOffXF As ComboBox
    Friend WithEvents LblOffYF As Label
    Friend WithEvents CmbOffYF As ComboBox
    Friend WithEvents ChkAutoOffset As CheckBox
    Friend WithEvents GrpPos As GroupBox
    Friend WithEvents LblPos As Label
    Friend WithEvents CmbPos As ComboBox
    Friend WithEvents LblLineOr As Label
    Friend WithEvents CmbLineOr As ComboBox
    Friend WithEvents ChkLargest As CheckBox
    Friend WithEvents LblPosHint As Label
    Friend WithEvents GrpConf As GroupBox
    Friend WithEvents ChkAvoid As CheckBox
    Friend WithEvents LblBuf As Label
    Friend WithEvents NumBuf As NumericUpDown
    Friend WithEvents ChkDup As CheckBox
    Friend WithEvents GrpLScale As GroupBox
    Friend WithEvents ChkScaleLbl As CheckBox
    Friend WithEvents LblBasic As Label
    Friend WithEvents TxtBasic As TextBox
    Friend WithEvents BtnBasicCur As Button
    Friend WithEvents ChkLblRange As CheckBox
    Friend WithEvents TxtLblMin As TextBox
    Friend WithEvents LblLblTo As Label
    Friend WithEvents TxtLblMax As TextBox
    Friend WithEvents BtnLblMaxCur As Button
    Friend WithEvents LblLblRangeHint As Label
    Friend WithEvents GrpLDraw As GroupBox
    Friend WithEvents LblVert As Label
    Friend WithEvents CmbVert As ComboBox
    Friend WithEvents ChkSmooth As CheckBox
    Friend WithEvents ChkCharts As CheckBox
    Friend WithEvents PnlCharts As Panel
    Friend WithEvents GrpChartFields As GroupBox
    Friend WithEvents DGVChartFields As DataGridView
    Friend WithEvents ColCfShow As DataGridViewCheckBoxColumn
    Friend WithEvents ColCfColor As DataGridViewTextBoxColumn
    Friend WithEvents ColCfName As DataGridViewTextBoxColumn
    Friend WithEvents CmbCfRamp As ComboBox
    Friend WithEvents BtnCfColors As Button
    Friend WithEvents LblChPrev As Label
    Friend WithEvents PicChPreview As PictureBox
    Friend WithEvents GrpChartType As GroupBox
    Friend WithEvents RadBar As RadioButton
    Friend WithEvents RadPie As RadioButton
    Friend WithEvents LblBarW As Label
    Friend WithEvents NumBarW As NumericUpDown
    Friend WithEvents LblBarH As Label
    Friend WithEvents NumBarH As NumericUpDown
    Friend WithEvents LblPieR As Label
    Friend WithEvents NumPieR As NumericUpDown
    Friend WithEvents LblPieR2 As Label
    Friend WithEvents NumPieR2 As NumericUpDown
    Friend WithEvents LblPieRot As Label
    Friend WithEvents NumPieRot As NumericUpDown
    Friend WithEvents LblSizeF As Label
    Friend WithEvents CmbSizeF As ComboBox
    Friend WithEvents LblNormF As Label
    Friend WithEvents CmbNormF As ComboBox
    Friend WithEvents Grp3D As GroupBox
    Friend WithEvents Chk3D As CheckBox
    Friend WithEvents LblThick As Label
    Friend WithEvents NumThick As NumericUpDown
    Friend WithEvents LblTilt As Label
    Friend WithEvents NumTilt As NumericUpDown
    Friend WithEvents GrpValues As GroupBox
    Friend WithEvents ChkValues As CheckBox
    Friend WithEvents CmbValStyle As ComboBox
    Friend WithEvents BtnValFont As Button
    Friend WithEvents SwValColor As Label
    Friend WithEvents ChkValFrame As CheckBox
    Friend WithEvents SwValFrame As Label
    Friend WithEvents GrpChartMisc As GroupBox
    Friend WithEvents LblChPos As Label
    Friend WithEvents CmbChPos As ComboBox
    Friend WithEvents LblChOff As Label
    Friend WithEvents NumChOffX As NumericUpDown
    Friend WithEvents NumChOffY As NumericUpDown
    Friend WithEvents ChkChAvoid As CheckBox
    Friend WithEvents LblChBuf As Label
    Friend WithEvents NumChBuf As NumericUpDown
    Friend WithEvents LblChOpacity As Label
    Friend WithEvents TrkChOpacity As TrackBar
    Friend WithEvents LblChOpVal As Label
    Friend WithEvents LblChLine As Label
    Friend WithEvents SwChLine As Label
    Friend WithEvents FontDialog1 As FontDialog
    Friend WithEvents ChkCollision As CheckBox
    Friend WithEvents BtnSaveStyle As Button
    Friend WithEvents BtnLoadStyle As Button
    Friend WithEvents BtnOK As Button
    Friend WithEvents BtnCancel As Button
    Friend WithEvents BtnApply As Button
    Friend WithEvents ColorDialog1 As ColorDialog
    Friend WithEvents OpenStyleDialog As OpenFileDialog
    Friend WithEvents SaveStyleDialog As SaveFileDialog
End Class
