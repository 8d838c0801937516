Partial Class MainForm23
    Inherits System.Windows.Forms.Form

    Friend WithEvents MenuBar As System.Windows.Forms.MenuStrip
    Friend WithEvents PopupMenu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents FileMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EditMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ViewMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolsMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StatusBar As System.Windows.Forms.StatusStrip
    Friend WithEvents StatusLabel As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents OpenProjectMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveProjectMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MapControl As AxMapWinGIS.AxMap
    Friend WithEvents ZoomMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ZoomInMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ZoomOutMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ZoomExtentsMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ShapefileMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ImageMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GridMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MainTabs As System.Windows.Forms.TabControl
    Friend WithEvents MapTab As System.Windows.Forms.TabPage
    Friend WithEvents LayerMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AddLayerMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RemoveLayerMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MoveUpMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MoveDownMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolbarMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HintTips As System.Windows.Forms.ToolTip
    Friend WithEvents ProgressLabel As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents SplitActionButton As System.Windows.Forms.ToolStripSplitButton
    Friend WithEvents ExportMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExportImageMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExportShapeMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ImportMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ImportCsvMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ImportXmlMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SelectMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SelectAllMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FirstSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ClearSelectionMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ProjectionMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SetProjectionMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ReprojectMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MeasureMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DistanceMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SecondSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents AreaMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PerimeterMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CoordinatesMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ScaleMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AttributeGrid As System.Windows.Forms.DataGridView
    Friend WithEvents TableMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FieldsMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FilterMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SortMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StyleMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ColorMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FontMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LabelsMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LegendMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GridLinesMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TransparencyMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BlendMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HatchMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LineWidthMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PointSizeMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SymbolMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ShadowMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GlowMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BorderMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FillMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OutlineMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ReliefMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EmbossMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ThirdSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents FourthSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ReportMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MainSplitter As System.Windows.Forms.SplitContainer
    Friend WithEvents SideSplitter As System.Windows.Forms.SplitContainer
    Friend WithEvents ControlPanel As System.Windows.Forms.Panel
    Friend WithEvents OpacitySlider As System.Windows.Forms.TrackBar
    Friend WithEvents ApplyButton As System.Windows.Forms.Button
    Friend WithEvents ShowLabelsCheck As System.Windows.Forms.CheckBox
    Friend WithEvents CancelButton As System.Windows.Forms.Button
    Friend WithEvents ShowLegendCheck As System.Windows.Forms.CheckBox
    Friend WithEvents ShowGridCheck As System.Windows.Forms.CheckBox
    Friend WithEvents OpacityLabel As System.Windows.Forms.Label
    Friend WithEvents UndoMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RedoMenuItem As System.Windows.Forms.ToolStripMenuItem

    'NOTE: The following procedure is required by the Windows Form Designer
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me._components = New System.ComponentModel.Container()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FileMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LayerMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CalculationsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OpenProjectMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AddLayerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SelectLayersToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SendToGroupToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LabelsMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SelectedShapesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ImageMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TableMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ThresholdShearVelocityToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SedimentTransportEvaluationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BedRoughnessToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OptimizationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CreateDamConfigToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AreaMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Ribbon1 = New System.Windows.Forms.Ribbon()
        Me.RibbonTab1 = New System.Windows.Forms.RibbonTab()
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.DataGridViewLV = New System.Windows.Forms.DataGridView()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AxMap1 = New AxMapWinGIS.AxMap()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel2 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.MenuStrip1.SuspendLayout()
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.DataGridViewLV, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StatusStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileMenuItem, Me.LayerMenuItem, Me.CalculationsToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1184, 24)
        Me.MenuStrip1.TabIndex = 0
        '
        'FileMenuItem
        '
        Me.FileMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OpenProjectMenuItem})
        Me.FileMenuItem.Name = "FileMenuItem"
        Me.FileMenuItem.Text = "File"
        '
        'OpenProjectMenuItem
        '
        Me.OpenProjectMenuItem.Name = "OpenProjectMenuItem"
        Me.OpenProjectMenuItem.Text = "Open Project"
        '
        'LayerMenuItem
        '
        Me.LayerMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AddLayerToolStripMenuItem, Me.SelectLayersToolStripMenuItem, Me.SendToGroupToolStripMenuItem, Me.LabelsMenuItem, Me.SelectedShapesToolStripMenuItem, Me.ImageMenuItem, Me.TableMenuItem})
        Me.LayerMenuItem.Name = "LayerMenuItem"
        Me.LayerMenuItem.Text = "Layer"
        '
        'AddLayerToolStripMenuItem
        '
        Me.AddLayerToolStripMenuItem.Name = "AddLayerToolStripMenuItem"
        Me.AddLayerToolStripMenuItem.Text = "Add Layer"
        '
        'SelectLayersToolStripMenuItem
        '
        Me.SelectLayersToolStripMenuItem.Name = "SelectLayersToolStripMenuItem"
        Me.SelectLayersToolStripMenuItem.Text = "Select Layers"
        '
        'SendToGroupToolStripMenuItem
        '
        Me.SendToGroupToolStripMenuItem.Name = "SendToGroupToolStripMenuItem"
        Me.SendToGroupToolStripMenuItem.Text = "Send To Group"
        '
        'LabelsMenuItem
        '
        Me.LabelsMenuItem.Name = "LabelsMenuItem"
        Me.LabelsMenuItem.Text = "Labels"
        '
        'SelectedShapesToolStripMenuItem
        '
        Me.SelectedShapesToolStripMenuItem.Name = "SelectedShapesToolStripMenuItem"
        Me.SelectedShapesToolStripMenuItem.Text = "Selected Shapes"
        '
        'ImageMenuItem
        '
        Me.ImageMenuItem.Name = "ImageMenuItem"
        Me.ImageMenuItem.Text = "Image"
        '
        'TableMenuItem
        '
        Me.TableMenuItem.Name = "TableMenuItem"
        Me.TableMenuItem.Text = "Table"
        '
        'CalculationsToolStripMenuItem
        '
        Me.CalculationsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ThresholdShearVelocityToolStripMenuItem, Me.SedimentTransportEvaluationToolStripMenuItem, Me.BedRoughnessToolStripMenuItem, Me.OptimizationToolStripMenuItem, Me.CreateDamConfigToolStripMenuItem, Me.AreaMenuItem})
        Me.CalculationsToolStripMenuItem.Name = "CalculationsToolStripMenuItem"
        Me.CalculationsToolStripMenuItem.Text = "Calculations"
        '
        'ThresholdShearVelocityToolStripMenuItem
        '
        Me.ThresholdShearVelocityToolStripMenuItem.Name = "ThresholdShearVelocityToolStripMenuItem"
        Me.ThresholdShearVelocityToolStripMenuItem.Text = "Threshold Shear Velocity"
        '
        'SedimentTransportEvaluationToolStripMenuItem
        '
        Me.SedimentTransportEvaluationToolStripMenuItem.Name = "SedimentTransportEvaluationToolStripMenuItem"
        Me.SedimentTransportEvaluationToolStripMenuItem.Text = "Sediment Transport Evaluation"
        '
        'BedRoughnessToolStripMenuItem
        '
        Me.BedRoughnessToolStripMenuItem.Name = "BedRoughnessToolStripMenuItem"
        Me.BedRoughnessToolStripMenuItem.Text = "Bed Roughness"
        '
        'OptimizationToolStripMenuItem
        '
        Me.OptimizationToolStripMenuItem.Name = "OptimizationToolStripMenuItem"
        Me.OptimizationToolStripMenuItem.Text = "Optimization"
        '
        'CreateDamConfigToolStripMenuItem
        '
        Me.CreateDamConfigToolStripMenuItem.Name = "CreateDamConfigToolStripMenuItem"
        Me.CreateDamConfigToolStripMenuItem.Text = "Create Dam Config"
        '
        'AreaMenuItem
        '
        Me.AreaMenuItem.Name = "AreaMenuItem"
        Me.AreaMenuItem.Text = "Area"
        '
        'Ribbon1
        '
        Me.Ribbon1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Ribbon1.Name = "Ribbon1"
        Me.Ribbon1.Size = New System.Drawing.Size(1184, 60)
        Me.Ribbon1.TabIndex = 1
        Me.Ribbon1.Tabs.Add(Me.RibbonTab1)
        '
        'RibbonTab1
        '
        Me.RibbonTab1.Name = "RibbonTab1"
        Me.RibbonTab1.Text = "Home"
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.Name = "SplitContainer1"
        Me.SplitContainer1.Panel1.Controls.Add(Me.TabControl1)
        Me.SplitContainer1.Panel2.Controls.Add(Me.AxMap1)
        Me.SplitContainer1.Size = New System.Drawing.Size(1184, 630)
        Me.SplitContainer1.SplitterDistance = 300
        Me.SplitContainer1.TabIndex = 2
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.DataGridViewLV)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Text = "Layers"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'DataGridViewLV
        '
        Me.DataGridViewLV.AllowUserToAddRows = False
        Me.DataGridViewLV.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridViewLV.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.Column2, Me.Column3})
        Me.DataGridViewLV.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridViewLV.Name = "DataGridViewLV"
        Me.DataGridViewLV.RowHeadersVisible = False
        Me.DataGridViewLV.TabIndex = 0
        '
        'Column1
        '
        Me.Column1.HeaderText = "Visible"
        Me.Column1.Name = "Column1"
        '
        'Column2
        '
        Me.Column2.HeaderText = "Layer"
        Me.Column2.Name = "Column2"
        '
        'Column3
        '
        Me.Column3.HeaderText = "Type"
        Me.Column3.Name = "Column3"
        '
        'AxMap1
        '
        Me.AxMap1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.AxMap1.Name = "AxMap1"
        Me.AxMap1.TabIndex = 0
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1, Me.ToolStripStatusLabel2})
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.TabIndex = 3
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Text = "Ready"
        '
        'ToolStripStatusLabel2
        '
        Me.ToolStripStatusLabel2.Name = "ToolStripStatusLabel2"
        '
        'MainForm23
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1184, 761)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Controls.Add(Me.Ribbon1)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "MainForm23"
        Me.Text = "Sediment Transport"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        CType(Me.DataGridViewLV, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub

End Class
