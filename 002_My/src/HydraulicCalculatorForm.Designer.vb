<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class HydraulicCalculatorForm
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

    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.WidthLabel2 = New System.Windows.Forms.Label()
        Me.ChannelWidthBox2 = New System.Windows.Forms.TextBox()
        Me.DepthLabel2 = New System.Windows.Forms.Label()
        Me.MaxDepthBox2 = New System.Windows.Forms.TextBox()
        Me.ModelGroup2 = New System.Windows.Forms.GroupBox()
        Me.MethodCombo2 = New System.Windows.Forms.ComboBox()
        Me.ShowDetailsCheckBox2 = New System.Windows.Forms.CheckBox()
        Me.CalculateButton2 = New System.Windows.Forms.Button()
        Me.ResultsGrid2 = New System.Windows.Forms.DataGridView()
        Me.XValuesColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.YValuesColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CoherenceWorker2 = New System.ComponentModel.BackgroundWorker()
        Me.ModelGroup2.SuspendLayout()
        CType(Me.ResultsGrid2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'WidthLabel2
        '
        Me.WidthLabel2.AutoSize = True
        Me.WidthLabel2.Location = New System.Drawing.Point(12, 15)
        Me.WidthLabel2.Name = "WidthLabel2"
        Me.WidthLabel2.Size = New System.Drawing.Size(98, 13)
        Me.WidthLabel2.TabIndex = 0
        Me.WidthLabel2.Text = "Channel width (m):"
        '
        'ChannelWidthBox2
        '
        Me.ChannelWidthBox2.Location = New System.Drawing.Point(120, 12)
        Me.ChannelWidthBox2.Name = "ChannelWidthBox2"
        Me.ChannelWidthBox2.Size = New System.Drawing.Size(80, 20)
        Me.ChannelWidthBox2.TabIndex = 1
        '
        'DepthLabel2
        '
        Me.DepthLabel2.AutoSize = True
        Me.DepthLabel2.Location = New System.Drawing.Point(12, 41)
        Me.DepthLabel2.Name = "DepthLabel2"
        Me.DepthLabel2.Size = New System.Drawing.Size(85, 13)
        Me.DepthLabel2.TabIndex = 2
        Me.DepthLabel2.Text = "Max. depth (m):"
        '
        'MaxDepthBox2
        '
        Me.MaxDepthBox2.Location = New System.Drawing.Point(120, 38)
        Me.MaxDepthBox2.Name = "MaxDepthBox2"
        Me.MaxDepthBox2.Size = New System.Drawing.Size(80, 20)
        Me.MaxDepthBox2.TabIndex = 3
        '
        'ModelGroup2
        '
        Me.ModelGroup2.Controls.Add(Me.MethodCombo2)
        Me.ModelGroup2.Controls.Add(Me.ShowDetailsCheckBox2)
        Me.ModelGroup2.Location = New System.Drawing.Point(220, 6)
        Me.ModelGroup2.Name = "ModelGroup2"
        Me.ModelGroup2.Size = New System.Drawing.Size(240, 72)
        Me.ModelGroup2.TabIndex = 4
        Me.ModelGroup2.TabStop = False
        Me.ModelGroup2.Text = "Model"
        '
        'MethodCombo2
        '
        Me.MethodCombo2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.MethodCombo2.FormattingEnabled = True
        Me.MethodCombo2.Items.AddRange(New Object() {"SKM", "VanRijn", "Raudkivi(1997)", "Zahiri and Ghorbani (2012)"})
        Me.MethodCombo2.Location = New System.Drawing.Point(8, 18)
        Me.MethodCombo2.Name = "MethodCombo2"
        Me.MethodCombo2.Size = New System.Drawing.Size(224, 21)
        Me.MethodCombo2.TabIndex = 0
        '
        'ShowDetailsCheckBox2
        '
        Me.ShowDetailsCheckBox2.AutoSize = True
        Me.ShowDetailsCheckBox2.Location = New System.Drawing.Point(8, 46)
        Me.ShowDetailsCheckBox2.Name = "ShowDetailsCheckBox2"
        Me.ShowDetailsCheckBox2.Size = New System.Drawing.Size(86, 17)
        Me.ShowDetailsCheckBox2.TabIndex = 1
        Me.ShowDetailsCheckBox2.Text = "Show details"
        Me.ShowDetailsCheckBox2.UseVisualStyleBackColor = True
        '
        'CalculateButton2
        '
        Me.CalculateButton2.Location = New System.Drawing.Point(12, 66)
        Me.CalculateButton2.Name = "CalculateButton2"
        Me.CalculateButton2.Size = New System.Drawing.Size(188, 23)
        Me.CalculateButton2.TabIndex = 5
        Me.CalculateButton2.Text = "Calculate"
        Me.CalculateButton2.UseVisualStyleBackColor = True
        '
        'ResultsGrid2
        '
        Me.ResultsGrid2.AllowUserToAddRows = False
        Me.ResultsGrid2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ResultsGrid2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.ResultsGrid2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.XValuesColumn2, Me.YValuesColumn2})
        Me.ResultsGrid2.Location = New System.Drawing.Point(12, 98)
        Me.ResultsGrid2.Name = "ResultsGrid2"
        Me.ResultsGrid2.ReadOnly = True
        Me.ResultsGrid2.Size = New System.Drawing.Size(448, 300)
        Me.ResultsGrid2.TabIndex = 6
        '
        'XValuesColumn2
        '
        Me.XValuesColumn2.HeaderText = "Entry"
        Me.XValuesColumn2.Name = "XValuesColumn2"
        Me.XValuesColumn2.Width = 230
        '
        'YValuesColumn2
        '
        Me.YValuesColumn2.HeaderText = "Value"
        Me.YValuesColumn2.Name = "YValuesColumn2"
        Me.YValuesColumn2.Width = 170
        '
        'HydraulicCalculatorForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(472, 410)
        Me.Controls.Add(Me.ResultsGrid2)
        Me.Controls.Add(Me.CalculateButton2)
        Me.Controls.Add(Me.ModelGroup2)
        Me.Controls.Add(Me.MaxDepthBox2)
        Me.Controls.Add(Me.DepthLabel2)
        Me.Controls.Add(Me.ChannelWidthBox2)
        Me.Controls.Add(Me.WidthLabel2)
        Me.Name = "HydraulicCalculatorForm"
        Me.Text = "Critical velocity of cohesive beds"
        Me.ModelGroup2.ResumeLayout(False)
        Me.ModelGroup2.PerformLayout()
        CType(Me.ResultsGrid2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents HeaderLabel2 As Label
    Friend WithEvents BackButton2 As Button
    Friend WithEvents NextButton2 As Button
    Friend WithEvents ShowDetailsCheckBox2 As CheckBox
    Friend WithEvents ResultsGrid2 As DataGridView
    Friend WithEvents ClearButton2 As Button
    Friend WithEvents ExportButton2 As Button
    Friend WithEvents ResultsGroup2 As GroupBox
    Friend WithEvents StatusBar2 As StatusStrip
    Friend WithEvents ProgressBar2 As ToolStripProgressBar
    Friend WithEvents RoughnessLabel2 As Label
    Friend WithEvents DepthLabel2 As Label
    Friend WithEvents ChannelWidthBox2 As TextBox
    Friend WithEvents MaxDepthBox2 As TextBox
    Friend WithEvents InputPanel2 As Panel
    Friend WithEvents SkmWorker2 As System.ComponentModel.BackgroundWorker
    Friend WithEvents StatusLabel2 As ToolStripStatusLabel
    Friend WithEvents CalculateButton2 As Button
    Friend WithEvents ResultListBox2 As ListBox
    Friend WithEvents ParametersGroup2 As GroupBox
    Friend WithEvents SummaryGroup2 As GroupBox
    Friend WithEvents HistoryListBox2 As ListBox
    Friend WithEvents GraphGroup2 As GroupBox
    Friend WithEvents SlopeLabel2 As Label
    Friend WithEvents MethodCombo2 As ComboBox
    Friend WithEvents LoadButton2 As Button
    Friend WithEvents InputGroup2 As GroupBox
    Friend WithEvents EHWorker2 As System.ComponentModel.BackgroundWorker
    Friend WithEvents WidthLabel2 As Label
    Friend WithEvents FlowLabel2 As Label
    Friend WithEvents SedimentSizeCombo2 As ComboBox
    Friend WithEvents BedMaterialCombo2 As ComboBox
    Friend WithEvents GrainLabel2 As Label
    Private WithEvents CountNumeric As NumericUpDown
    Friend WithEvents DischargeLabel2 As Label
    Friend WithEvents DischargeBox2 As TextBox
    Friend WithEvents DepthValueLabel2 As Label
    Friend WithEvents DepthValueBox2 As TextBox
    Friend WithEvents StepsCombo2 As ComboBox
    Friend WithEvents StepsLabel2 As Label
    Friend WithEvents RunButton2 As Button
    Friend WithEvents VanRijnWorker2 As System.ComponentModel.BackgroundWorker
    Friend WithEvents OutputPanel2 As Panel
    Friend WithEvents ToleranceLabel2 As Label
    Friend WithEvents MaxRunsCombo2 As ComboBox
    Friend WithEvents StepSizeLabel2 As Label
    Friend WithEvents StepSizeCombo2 As ComboBox
    Friend WithEvents ChartPanel2 As Panel
    Friend WithEvents ViscosityCombo2 As ComboBox
    Friend WithEvents ViscosityLabel2 As Label
    Friend WithEvents SaveButton2 As Button
    Friend WithEvents ProfileLabel2 As Label
    Friend WithEvents ProfileCombo2 As ComboBox
    Friend WithEvents PorosityLabel2 As Label
    Friend WithEvents PorosityCombo2 As ComboBox
    Friend WithEvents HelpTips2 As ToolTip
    Friend WithEvents MainMenu2 As MenuStrip
    Friend WithEvents FileMenu2 As ToolStripMenuItem
    Friend WithEvents NextMenuItem2 As ToolStripMenuItem
    Friend WithEvents BackMenuItem2 As ToolStripMenuItem
    Friend WithEvents FileSeparator2 As ToolStripSeparator
    Friend WithEvents ExitMenuItem2 As ToolStripMenuItem
    Friend WithEvents ToolsMenu2 As ToolStripMenuItem
    Friend WithEvents LambdaCalibrationMenuItem2 As ToolStripMenuItem
    Friend WithEvents HelpMenu2 As ToolStripMenuItem
    Friend WithEvents ViewHelpMenuItem2 As ToolStripMenuItem
    Friend WithEvents HelpSeparator2 As ToolStripSeparator
    Friend WithEvents AboutMenuItem2 As ToolStripMenuItem
    Friend WithEvents ModelGroup2 As GroupBox
    Friend WithEvents SlopeStatusLabel2 As Label
    Friend WithEvents SlopeValueLabel2 As Label
    Friend WithEvents SlopeButton2 As Button
    Friend WithEvents SlopeWorker2 As System.ComponentModel.BackgroundWorker
    Friend WithEvents LogoPictureBox2 As PictureBox
    Friend WithEvents GrainSizeLabel2 As Label
    Friend WithEvents SedimentPartCombo2 As ComboBox
    Friend WithEvents SuspendedLoadCheck2 As CheckBox
    Friend WithEvents SedimentFlowCheck2 As CheckBox
    Friend WithEvents RightFpBox2 As TextBox
    Friend WithEvents ShearLabel As Label
    Friend WithEvents LeftFpBox2 As TextBox
    Friend WithEvents LeftFpLabel2 As Label
    Friend WithEvents McLabel2 As Label
    Friend WithEvents McBox2 As TextBox
    Friend WithEvents ChartGroup2 As GroupBox
    Friend WithEvents ResultChart2 As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents LambdaGroup2 As GroupBox
    Friend WithEvents EddyRfpBox2 As TextBox
    Friend WithEvents EddyRfpLabel2 As Label
    Friend WithEvents EddyMcLabel2 As Label
    Friend WithEvents EddyMcBox2 As TextBox
    Friend WithEvents EddyLfpBox2 As TextBox
    Friend WithEvents EddyLfpLabel2 As Label
    Friend WithEvents ExponentGroup2 As GroupBox
    Friend WithEvents ExponentRfpBox2 As TextBox
    Friend WithEvents ExponentRfpLabel2 As Label
    Friend WithEvents ExponentMcLabel2 As Label
    Friend WithEvents ExponentMcBox2 As TextBox
    Friend WithEvents ExponentLfpBox2 As TextBox
    Friend WithEvents ExponentLfpLabel2 As Label
    Friend WithEvents PointIdColumn2 As DataGridViewTextBoxColumn
    Friend WithEvents XValuesColumn2 As DataGridViewTextBoxColumn
    Friend WithEvents YValuesColumn2 As DataGridViewTextBoxColumn
    Friend WithEvents ValueColumn2 As DataGridViewTextBoxColumn
    Friend WithEvents CoherenceWorker2 As System.ComponentModel.BackgroundWorker
    Friend WithEvents BasicWorker2 As System.ComponentModel.BackgroundWorker
    Friend WithEvents MessageLabel2 As ToolStripStatusLabel
    Friend WithEvents ProgressLabel2 As ToolStripStatusLabel
    Friend WithEvents StartButton2 As Button
    Friend WithEvents StopButton2 As Button
    Friend WithEvents FlowDischargeMenuItem2 As ToolStripMenuItem
    Friend WithEvents QblWorker2 As System.ComponentModel.BackgroundWorker
    Friend WithEvents SeekingStepsMenuItem2 As ToolStripMenuItem
    Friend WithEvents CalculateMenuItem2 As ToolStripMenuItem
    Friend WithEvents StepsHblBox As ToolStripTextBox
    Friend Shadows WithEvents CancelButton As Button
    Friend WithEvents HydrologicModelsMenu As ToolStripMenuItem
    Friend WithEvents ModelMenuItemTwo2 As ToolStripMenuItem
    Friend WithEvents ModelMenuItemFive2 As ToolStripMenuItem
    Friend WithEvents ModelMenuItemSix As ToolStripMenuItem
    Friend WithEvents ModelMenuItemOne2 As ToolStripMenuItem
    Friend WithEvents ModelMenuItemThree2 As ToolStripMenuItem
    Friend WithEvents ModelMenuItemFour2 As ToolStripMenuItem
    Friend WithEvents M5TreeMenuItem As ToolStripMenuItem
    Friend WithEvents ZahiriMenuItem As ToolStripMenuItem
    Friend WithEvents HaidraValenWorker As System.ComponentModel.BackgroundWorker
    Friend WithEvents EinsteinWorker As System.ComponentModel.BackgroundWorker
    Friend WithEvents OptionsMenu2 As ToolStripMenuItem
    Friend WithEvents PreferencesMenuItem As ToolStripMenuItem
    Friend WithEvents OptionsSeparator2 As ToolStripSeparator
    Friend WithEvents SpecificEnergyMenuItem As ToolStripMenuItem
    Friend WithEvents SpecificEnergyWorker As System.ComponentModel.BackgroundWorker
    Friend WithEvents RoughnessMethodCombo As ComboBox
    Friend WithEvents RoughnessMethodLabel2 As Label
    Friend WithEvents ModelMenuItemEight2 As ToolStripMenuItem
    Friend WithEvents ReportCheckBox2 As CheckBox
    Friend WithEvents ReportButton2 As Button
    Friend WithEvents PrintButton As Button
    Friend WithEvents ElementaryTableMenuItem2 As ToolStripMenuItem
    Friend WithEvents PrimaryTableMenuItem2 As ToolStripMenuItem
    Friend WithEvents CriticalDepthMenuItem2 As ToolStripMenuItem
    Friend WithEvents NormalDepthMenuItem2 As ToolStripMenuItem
    Friend WithEvents ManningDepthMenuItem2 As ToolStripMenuItem
    Friend WithEvents PrimaryTableMenuItemTwo As ToolStripMenuItem
    Friend WithEvents OpenModelMenuItem2 As ToolStripMenuItem
    Friend WithEvents ToolsSeparator2 As ToolStripSeparator
End Class
