<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class RiverSelectionForm
    Inherits System.Windows.Forms.Form

    'Форма переопределяет dispose для очистки списка компонентов.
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

    'Обязательно для конструктора форм Windows Forms
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.ResultsGrid = New System.Windows.Forms.DataGridView()
        Me.SelectColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.River_Name = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IdColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DateColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StatusColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NoteColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PageColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LengthColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.WidthColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DepthColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AreaColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VolumeColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Section_Name = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RowMenu = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.RiverLabel = New System.Windows.Forms.Label()
        Me.RiverComboBox = New System.Windows.Forms.ComboBox()
        Me.SectionLabel = New System.Windows.Forms.Label()
        Me.SectionComboBox = New System.Windows.Forms.ComboBox()
        Me.CountComboBox = New System.Windows.Forms.ComboBox()
        Me.CountLabel = New System.Windows.Forms.Label()
        Me.LoadButton = New System.Windows.Forms.Button()
        Me.SaveButton = New System.Windows.Forms.Button()
        Me.ExportButton = New System.Windows.Forms.Button()
        Me.CancelButton = New System.Windows.Forms.Button()
        Me.Worker = New System.ComponentModel.BackgroundWorker()
        CType(Me.ResultsGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ResultsGrid
        '
        Me.ResultsGrid.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ResultsGrid.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.ResultsGrid.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.SelectColumn, Me.River_Name, Me.IdColumn, Me.DateColumn, Me.StatusColumn, Me.NoteColumn, Me.PageColumn, Me.LengthColumn, Me.WidthColumn, Me.DepthColumn, Me.AreaColumn, Me.VolumeColumn, Me.Section_Name})
        Me.ResultsGrid.Location = New System.Drawing.Point(12, 70)
        Me.ResultsGrid.Name = "ResultsGrid"
        Me.ResultsGrid.Size = New System.Drawing.Size(760, 330)
        Me.ResultsGrid.TabIndex = 0
        '
        'SelectColumn
        '
        Me.SelectColumn.Name = "SelectColumn"
        Me.SelectColumn.Width = 30
        '
        'River_Name
        '
        Me.River_Name.HeaderText = "River"
        Me.River_Name.Name = "River_Name"
        Me.River_Name.Width = 70
        '
        'IdColumn
        '
        Me.IdColumn.HeaderText = "Id"
        Me.IdColumn.Name = "IdColumn"
        Me.IdColumn.Width = 50
        '
        'DateColumn
        '
        Me.DateColumn.HeaderText = "Date"
        Me.DateColumn.Name = "DateColumn"
        Me.DateColumn.Width = 50
        '
        'StatusColumn
        '
        Me.StatusColumn.HeaderText = "Status"
        Me.StatusColumn.Name = "StatusColumn"
        Me.StatusColumn.Width = 50
        '
        'NoteColumn
        '
        Me.NoteColumn.HeaderText = "Note"
        Me.NoteColumn.Name = "NoteColumn"
        Me.NoteColumn.Width = 50
        '
        'PageColumn
        '
        Me.PageColumn.HeaderText = "Page"
        Me.PageColumn.Name = "PageColumn"
        Me.PageColumn.Width = 50
        '
        'LengthColumn
        '
        Me.LengthColumn.HeaderText = "Length (m)"
        Me.LengthColumn.Name = "LengthColumn"
        Me.LengthColumn.Width = 70
        '
        'WidthColumn
        '
        Me.WidthColumn.HeaderText = "Width (m)"
        Me.WidthColumn.Name = "WidthColumn"
        Me.WidthColumn.Width = 70
        '
        'DepthColumn
        '
        Me.DepthColumn.HeaderText = "Depth (m)"
        Me.DepthColumn.Name = "DepthColumn"
        Me.DepthColumn.Width = 70
        '
        'AreaColumn
        '
        Me.AreaColumn.HeaderText = "Area (m²)"
        Me.AreaColumn.Name = "AreaColumn"
        Me.AreaColumn.Width = 70
        '
        'VolumeColumn
        '
        Me.VolumeColumn.HeaderText = "Volume (m³)"
        Me.VolumeColumn.Name = "VolumeColumn"
        Me.VolumeColumn.Width = 70
        '
        'Section_Name
        '
        Me.Section_Name.HeaderText = "Section"
        Me.Section_Name.Name = "Section_Name"
        Me.Section_Name.Width = 100
        '
        'RowMenu
        '
        Me.RowMenu.Name = "RowMenu"
        Me.RowMenu.Size = New System.Drawing.Size(61, 4)
        '
        'RiverLabel
        '
        Me.RiverLabel.AutoSize = True
        Me.RiverLabel.Location = New System.Drawing.Point(12, 15)
        Me.RiverLabel.Name = "RiverLabel"
        Me.RiverLabel.Size = New System.Drawing.Size(35, 13)
        Me.RiverLabel.TabIndex = 1
        Me.RiverLabel.Text = "River:"
        '
        'RiverComboBox
        '
        Me.RiverComboBox.FormattingEnabled = True
        Me.RiverComboBox.Location = New System.Drawing.Point(60, 12)
        Me.RiverComboBox.Name = "RiverComboBox"
        Me.RiverComboBox.Size = New System.Drawing.Size(160, 21)
        Me.RiverComboBox.TabIndex = 2
        '
        'SectionLabel
        '
        Me.SectionLabel.AutoSize = True
        Me.SectionLabel.Location = New System.Drawing.Point(240, 15)
        Me.SectionLabel.Name = "SectionLabel"
        Me.SectionLabel.Size = New System.Drawing.Size(46, 13)
        Me.SectionLabel.TabIndex = 3
        Me.SectionLabel.Text = "Section:"
        '
        'SectionComboBox
        '
        Me.SectionComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.SectionComboBox.FormattingEnabled = True
        Me.SectionComboBox.Items.AddRange(New Object() {"Main channel", "Left floodplain", "Right floodplain"})
        Me.SectionComboBox.Location = New System.Drawing.Point(292, 12)
        Me.SectionComboBox.Name = "SectionComboBox"
        Me.SectionComboBox.Size = New System.Drawing.Size(140, 21)
        Me.SectionComboBox.TabIndex = 4
        '
        'CountComboBox
        '
        Me.CountComboBox.FormattingEnabled = True
        Me.CountComboBox.Location = New System.Drawing.Point(450, 12)
        Me.CountComboBox.Name = "CountComboBox"
        Me.CountComboBox.Size = New System.Drawing.Size(60, 21)
        Me.CountComboBox.TabIndex = 5
        '
        'CountLabel
        '
        Me.CountLabel.AutoSize = True
        Me.CountLabel.Location = New System.Drawing.Point(520, 15)
        Me.CountLabel.Name = "CountLabel"
        Me.CountLabel.Size = New System.Drawing.Size(49, 13)
        Me.CountLabel.TabIndex = 6
        Me.CountLabel.Text = "00:00:00"
        '
        'LoadButton
        '
        Me.LoadButton.Location = New System.Drawing.Point(12, 40)
        Me.LoadButton.Name = "LoadButton"
        Me.LoadButton.Size = New System.Drawing.Size(90, 23)
        Me.LoadButton.TabIndex = 7
        Me.LoadButton.Text = "Calculate"
        Me.LoadButton.UseVisualStyleBackColor = True
        '
        'SaveButton
        '
        Me.SaveButton.Enabled = False
        Me.SaveButton.Location = New System.Drawing.Point(112, 40)
        Me.SaveButton.Name = "SaveButton"
        Me.SaveButton.Size = New System.Drawing.Size(90, 23)
        Me.SaveButton.TabIndex = 8
        Me.SaveButton.Text = "Stop"
        Me.SaveButton.UseVisualStyleBackColor = True
        '
        'ExportButton
        '
        Me.ExportButton.Location = New System.Drawing.Point(212, 40)
        Me.ExportButton.Name = "ExportButton"
        Me.ExportButton.Size = New System.Drawing.Size(90, 23)
        Me.ExportButton.TabIndex = 9
        Me.ExportButton.Text = "Close"
        Me.ExportButton.UseVisualStyleBackColor = True
        '
        'CancelButton
        '
        Me.CancelButton.Location = New System.Drawing.Point(312, 40)
        Me.CancelButton.Name = "CancelButton"
        Me.CancelButton.Size = New System.Drawing.Size(90, 23)
        Me.CancelButton.TabIndex = 10
        Me.CancelButton.Text = "Set section"
        Me.CancelButton.UseVisualStyleBackColor = True
        '
        'Worker
        '
        Me.Worker.WorkerReportsProgress = True
        Me.Worker.WorkerSupportsCancellation = True
        '
        'RiverSelectionForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(784, 412)
        Me.Controls.Add(Me.CancelButton)
        Me.Controls.Add(Me.ExportButton)
        Me.Controls.Add(Me.SaveButton)
        Me.Controls.Add(Me.LoadButton)
        Me.Controls.Add(Me.CountLabel)
        Me.Controls.Add(Me.CountComboBox)
        Me.Controls.Add(Me.SectionComboBox)
        Me.Controls.Add(Me.SectionLabel)
        Me.Controls.Add(Me.RiverComboBox)
        Me.Controls.Add(Me.RiverLabel)
        Me.Controls.Add(Me.ResultsGrid)
        Me.Name = "RiverSelectionForm"
        Me.Text = "River selection"
        CType(Me.ResultsGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub


    Friend WithEvents ResultsGrid As DataGridView
    Friend WithEvents FilterGroup As GroupBox
    Friend WithEvents ExportButton As Button
    Friend WithEvents SectionComboBox As ComboBox
    Friend WithEvents SectionLabel As Label
    Friend WithEvents RiverComboBox As ComboBox
    Friend WithEvents CountLabel As Label
    Friend WithEvents LoadButton As Button
    Friend WithEvents SaveButton As Button
    Friend Shadows WithEvents CancelButton As Button
    Friend WithEvents Worker As System.ComponentModel.BackgroundWorker
    Friend WithEvents RowMenu As ContextMenuStrip
    Friend WithEvents MarkSelectedItem As ToolStripMenuItem
    Friend WithEvents UnmarkSelectedItem As ToolStripMenuItem
    Friend WithEvents SelectColumn As DataGridViewCheckBoxColumn
    Friend WithEvents IdColumn As DataGridViewTextBoxColumn
    Friend WithEvents DateColumn As DataGridViewTextBoxColumn
    Friend WithEvents StatusColumn As DataGridViewTextBoxColumn
    Friend WithEvents NoteColumn As DataGridViewTextBoxColumn
    Friend WithEvents River_Name As DataGridViewTextBoxColumn
    Friend WithEvents Section_Name As DataGridViewTextBoxColumn
    Friend WithEvents PageColumn As DataGridViewTextBoxColumn
    Friend WithEvents LengthColumn As DataGridViewTextBoxColumn
    Friend WithEvents WidthColumn As DataGridViewTextBoxColumn
    Friend WithEvents DepthColumn As DataGridViewTextBoxColumn
    Friend WithEvents AreaColumn As DataGridViewTextBoxColumn
    Friend WithEvents VolumeColumn As DataGridViewTextBoxColumn
    Friend WithEvents CountComboBox As ComboBox
    Friend WithEvents RiverLabel As Label
End Class
