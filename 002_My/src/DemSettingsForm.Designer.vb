<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class DemSettingsForm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.ColorPicker = New System.Windows.Forms.ColorDialog()
        Me.ApplyButton = New System.Windows.Forms.Button()
        Me.CancelButton = New System.Windows.Forms.Button()
        Me.LoadButton = New System.Windows.Forms.Button()
        Me.SaveButton = New System.Windows.Forms.Button()
        Me.ResetButton = New System.Windows.Forms.Button()
        Me.MinLabel = New System.Windows.Forms.Label()
        Me.MaxLabel = New System.Windows.Forms.Label()
        Me.TextureCombo = New System.Windows.Forms.ComboBox()
        Me.ReverseCheck = New System.Windows.Forms.CheckBox()
        Me.DemTextureCombo = New System.Windows.Forms.ComboBox()
        Me.HistogramCheck = New System.Windows.Forms.CheckBox()
        Me.HillshadeLabel = New System.Windows.Forms.Label()
        Me.HillshadeSlider = New System.Windows.Forms.TrackBar()
        Me.TransparencyLabel = New System.Windows.Forms.Label()
        Me.TransparencySlider = New System.Windows.Forms.TrackBar()
        Me.BrowseButton = New System.Windows.Forms.Button()
        Me.ElevationRadio = New System.Windows.Forms.RadioButton()
        Me.ClassRadio = New System.Windows.Forms.RadioButton()
        Me.RgbRadio = New System.Windows.Forms.RadioButton()
        Me.ImageRadio = New System.Windows.Forms.RadioButton()
        Me.OptionsGroup = New System.Windows.Forms.GroupBox()
        Me.ClassGroup = New System.Windows.Forms.GroupBox()
        Me.ElevationGroup = New System.Windows.Forms.GroupBox()
        Me.ValuesGrid = New System.Windows.Forms.DataGridView()
        Me.CheckColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.NameColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ValueColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TextColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ImageGroup = New System.Windows.Forms.GroupBox()
        Me.CaptionLabel = New System.Windows.Forms.Label()
        Me.MainLayout = New System.Windows.Forms.TableLayoutPanel()
        Me.ButtonLayout = New System.Windows.Forms.TableLayoutPanel()
        Me.EnableCheck = New System.Windows.Forms.CheckBox()
        Me.ValueUpDown = New System.Windows.Forms.NumericUpDown()
        Me.UnitsLabel = New System.Windows.Forms.Label()
        Me.SourceGroup = New System.Windows.Forms.GroupBox()
        Me.RangeLabel = New System.Windows.Forms.Label()
        Me.SourceCombo = New System.Windows.Forms.ComboBox()
        CType(Me.HillshadeSlider, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TransparencySlider, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.OptionsGroup.SuspendLayout()
        Me.ElevationGroup.SuspendLayout()
        CType(Me.ValuesGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MainLayout.SuspendLayout()
        Me.ButtonLayout.SuspendLayout()
        CType(Me.ValueUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ColorPicker
        '
        Me.ColorPicker.FullOpen = True
        '
        'ApplyButton
        '
        Me.ApplyButton.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ApplyButton.Location = New System.Drawing.Point(2, 2)
        Me.ApplyButton.Margin = New System.Windows.Forms.Padding(2)
        Me.ApplyButton.Name = "ApplyButton"
        Me.ApplyButton.Size = New System.Drawing.Size(43, 12)
        Me.ApplyButton.TabIndex = 6
        Me.ApplyButton.Text = "Color"
        Me.ApplyButton.UseVisualStyleBackColor = True
        '
        'CancelButton
        '
        Me.CancelButton.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CancelButton.Location = New System.Drawing.Point(2, 2)
        Me.CancelButton.Margin = New System.Windows.Forms.Padding(2)
        Me.CancelButton.Name = "CancelButton"
        Me.CancelButton.Size = New System.Drawing.Size(43, 12)
        Me.CancelButton.TabIndex = 7
        Me.CancelButton.Text = "Color"
        Me.CancelButton.UseVisualStyleBackColor = True
        '
        'LoadButton
        '
        Me.LoadButton.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LoadButton.Location = New System.Drawing.Point(2, 2)
        Me.LoadButton.Margin = New System.Windows.Forms.Padding(2)
        Me.LoadButton.Name = "LoadButton"
        Me.LoadButton.Size = New System.Drawing.Size(43, 12)
        Me.LoadButton.TabIndex = 8
        Me.LoadButton.Text = "Color"
        Me.LoadButton.UseVisualStyleBackColor = True
        '
        'SaveButton
        '
        Me.SaveButton.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SaveButton.Location = New System.Drawing.Point(2, 2)
        Me.SaveButton.Margin = New System.Windows.Forms.Padding(2)
        Me.SaveButton.Name = "SaveButton"
        Me.SaveButton.Size = New System.Drawing.Size(43, 12)
        Me.SaveButton.TabIndex = 9
        Me.SaveButton.Text = "Color"
        Me.SaveButton.UseVisualStyleBackColor = True
        '
        'ResetButton
        '
        Me.ResetButton.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ResetButton.Location = New System.Drawing.Point(2, 2)
        Me.ResetButton.Margin = New System.Windows.Forms.Padding(2)
        Me.ResetButton.Name = "ResetButton"
        Me.ResetButton.Size = New System.Drawing.Size(43, 12)
        Me.ResetButton.TabIndex = 13
        Me.ResetButton.Text = "Color"
        Me.ResetButton.UseVisualStyleBackColor = True
        '
        'MinLabel
        '
        Me.MinLabel.AutoSize = True
        Me.MinLabel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MinLabel.Location = New System.Drawing.Point(2, 1)
        Me.MinLabel.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.MinLabel.Name = "MinLabel"
        Me.MinLabel.Size = New System.Drawing.Size(42, 10)
        Me.MinLabel.TabIndex = 1
        Me.MinLabel.Text = "Color 3"
        Me.MinLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MaxLabel
        '
        Me.MaxLabel.AutoSize = True
        Me.MaxLabel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MaxLabel.Location = New System.Drawing.Point(2, 1)
        Me.MaxLabel.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.MaxLabel.Name = "MaxLabel"
        Me.MaxLabel.Size = New System.Drawing.Size(42, 10)
        Me.MaxLabel.TabIndex = 0
        Me.MaxLabel.Text = "Texture"
        Me.MaxLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextureCombo
        '
        Me.TextureCombo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextureCombo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.TextureCombo.FormattingEnabled = True
        Me.TextureCombo.Location = New System.Drawing.Point(48, 2)
        Me.TextureCombo.Margin = New System.Windows.Forms.Padding(2)
        Me.TextureCombo.Name = "TextureCombo"
        Me.TextureCombo.Size = New System.Drawing.Size(93, 21)
        Me.TextureCombo.TabIndex = 14
        '
        'ReverseCheck
        '
        Me.ReverseCheck.AutoSize = True
        Me.ReverseCheck.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ReverseCheck.Location = New System.Drawing.Point(2, 25)
        Me.ReverseCheck.Margin = New System.Windows.Forms.Padding(2)
        Me.ReverseCheck.Name = "ReverseCheck"
        Me.ReverseCheck.Size = New System.Drawing.Size(87, 17)
        Me.ReverseCheck.TabIndex = 13
        Me.ReverseCheck.Text = "Reverse"
        Me.ReverseCheck.UseVisualStyleBackColor = True
        '
        'DemTextureCombo
        '
        Me.DemTextureCombo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DemTextureCombo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.DemTextureCombo.FormattingEnabled = True
        Me.DemTextureCombo.Location = New System.Drawing.Point(48, 2)
        Me.DemTextureCombo.Margin = New System.Windows.Forms.Padding(2)
        Me.DemTextureCombo.Name = "DemTextureCombo"
        Me.DemTextureCombo.Size = New System.Drawing.Size(93, 21)
        Me.DemTextureCombo.TabIndex = 14
        '
        'HistogramCheck
        '
        Me.HistogramCheck.AutoSize = True
        Me.HistogramCheck.Dock = System.Windows.Forms.DockStyle.Fill
        Me.HistogramCheck.Location = New System.Drawing.Point(2, 25)
        Me.HistogramCheck.Margin = New System.Windows.Forms.Padding(2)
        Me.HistogramCheck.Name = "HistogramCheck"
        Me.HistogramCheck.Size = New System.Drawing.Size(87, 17)
        Me.HistogramCheck.TabIndex = 12
        Me.HistogramCheck.Text = "Histogram"
        Me.HistogramCheck.UseVisualStyleBackColor = True
        '
        'HillshadeLabel
        '
        Me.HillshadeLabel.AutoSize = True
        Me.HillshadeLabel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.HillshadeLabel.Location = New System.Drawing.Point(2, 1)
        Me.HillshadeLabel.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.HillshadeLabel.Name = "HillshadeLabel"
        Me.HillshadeLabel.Size = New System.Drawing.Size(42, 10)
        Me.HillshadeLabel.TabIndex = 0
        Me.HillshadeLabel.Text = "Texture"
        Me.HillshadeLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'HillshadeSlider
        '
        Me.ButtonLayout.SetColumnSpan(Me.HillshadeSlider, 2)
        Me.HillshadeSlider.Dock = System.Windows.Forms.DockStyle.Fill
        Me.HillshadeSlider.Location = New System.Drawing.Point(48, 49)
        Me.HillshadeSlider.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.HillshadeSlider.Maximum = 100
        Me.HillshadeSlider.Name = "HillshadeSlider"
        Me.ButtonLayout.SetRowSpan(Me.HillshadeSlider, 2)
        Me.HillshadeSlider.Size = New System.Drawing.Size(93, 22)
        Me.HillshadeSlider.TabIndex = 11
        Me.HillshadeSlider.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'TransparencyLabel
        '
        Me.TransparencyLabel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TransparencyLabel.Location = New System.Drawing.Point(2, 49)
        Me.TransparencyLabel.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.TransparencyLabel.Name = "TransparencyLabel"
        Me.ButtonLayout.SetRowSpan(Me.TransparencyLabel, 2)
        Me.TransparencyLabel.Size = New System.Drawing.Size(42, 22)
        Me.TransparencyLabel.TabIndex = 0
        Me.TransparencyLabel.Text = "HillShade"
        Me.TransparencyLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TransparencySlider
        '
        Me.ButtonLayout.SetColumnSpan(Me.TransparencySlider, 2)
        Me.TransparencySlider.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TransparencySlider.Location = New System.Drawing.Point(48, 25)
        Me.TransparencySlider.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.TransparencySlider.Maximum = 100
        Me.TransparencySlider.Name = "TransparencySlider"
        Me.ButtonLayout.SetRowSpan(Me.TransparencySlider, 2)
        Me.TransparencySlider.Size = New System.Drawing.Size(93, 22)
        Me.TransparencySlider.TabIndex = 11
        Me.TransparencySlider.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'BrowseButton
        '
        Me.MainLayout.SetColumnSpan(Me.BrowseButton, 3)
        Me.BrowseButton.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BrowseButton.Location = New System.Drawing.Point(2, 2)
        Me.BrowseButton.Margin = New System.Windows.Forms.Padding(2)
        Me.BrowseButton.Name = "BrowseButton"
        Me.MainLayout.SetRowSpan(Me.BrowseButton, 2)
        Me.BrowseButton.Size = New System.Drawing.Size(138, 12)
        Me.BrowseButton.TabIndex = 6
        Me.BrowseButton.Text = "Apply"
        Me.BrowseButton.UseVisualStyleBackColor = True
        '
        'ElevationRadio
        '
        Me.ElevationRadio.AutoSize = True
        Me.ElevationRadio.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ElevationRadio.Location = New System.Drawing.Point(2, 2)
        Me.ElevationRadio.Margin = New System.Windows.Forms.Padding(2)
        Me.ElevationRadio.Name = "ElevationRadio"
        Me.ElevationRadio.Size = New System.Drawing.Size(32, 17)
        Me.ElevationRadio.TabIndex = 7
        Me.ElevationRadio.TabStop = True
        Me.ElevationRadio.Text = "EL"
        Me.ElevationRadio.UseVisualStyleBackColor = True
        '
        'ClassRadio
        '
        Me.ClassRadio.AutoSize = True
        Me.ClassRadio.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ClassRadio.Location = New System.Drawing.Point(2, 2)
        Me.ClassRadio.Margin = New System.Windows.Forms.Padding(2)
        Me.ClassRadio.Name = "ClassRadio"
        Me.ClassRadio.Size = New System.Drawing.Size(46, 17)
        Me.ClassRadio.TabIndex = 6
        Me.ClassRadio.TabStop = True
        Me.ClassRadio.Text = "Class"
        Me.ClassRadio.UseVisualStyleBackColor = True
        '
        'RgbRadio
        '
        Me.RgbRadio.AutoSize = True
        Me.RgbRadio.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RgbRadio.Location = New System.Drawing.Point(2, 2)
        Me.RgbRadio.Margin = New System.Windows.Forms.Padding(2)
        Me.RgbRadio.Name = "RgbRadio"
        Me.RgbRadio.Size = New System.Drawing.Size(63, 17)
        Me.RgbRadio.TabIndex = 5
        Me.RgbRadio.TabStop = True
        Me.RgbRadio.Text = "Image3"
        Me.RgbRadio.UseVisualStyleBackColor = True
        '
        'ImageRadio
        '
        Me.ImageRadio.AutoSize = True
        Me.ImageRadio.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ImageRadio.Location = New System.Drawing.Point(2, 2)
        Me.ImageRadio.Margin = New System.Windows.Forms.Padding(2)
        Me.ImageRadio.Name = "ImageRadio"
        Me.ImageRadio.Size = New System.Drawing.Size(63, 17)
        Me.ImageRadio.TabIndex = 4
        Me.ImageRadio.TabStop = True
        Me.ImageRadio.Text = "Image1"
        Me.ImageRadio.UseVisualStyleBackColor = True
        '
        'OptionsGroup
        '
        Me.OptionsGroup.Controls.Add(Me.MainLayout)
        Me.OptionsGroup.Dock = System.Windows.Forms.DockStyle.Fill
        Me.OptionsGroup.Location = New System.Drawing.Point(2, 2)
        Me.OptionsGroup.Margin = New System.Windows.Forms.Padding(2)
        Me.OptionsGroup.Name = "OptionsGroup"
        Me.OptionsGroup.Padding = New System.Windows.Forms.Padding(0)
        Me.OptionsGroup.Size = New System.Drawing.Size(366, 255)
        Me.OptionsGroup.TabIndex = 12
        Me.OptionsGroup.TabStop = False
        Me.OptionsGroup.Text = "Raster"
        '
        'ClassGroup
        '
        Me.ClassGroup.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ClassGroup.Location = New System.Drawing.Point(2, 2)
        Me.ClassGroup.Margin = New System.Windows.Forms.Padding(2)
        Me.ClassGroup.Name = "ClassGroup"
        Me.ClassGroup.Padding = New System.Windows.Forms.Padding(2)
        Me.MainLayout.SetRowSpan(Me.ClassGroup, 1)
        Me.ClassGroup.Size = New System.Drawing.Size(357, 161)
        Me.ClassGroup.TabIndex = 7
        Me.ClassGroup.TabStop = False
        Me.ClassGroup.Text = "Polygon Layers"
        '
        'ElevationGroup
        '
        Me.ElevationGroup.Controls.Add(Me.ValuesGrid)
        Me.ElevationGroup.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ElevationGroup.Location = New System.Drawing.Point(2, 167)
        Me.ElevationGroup.Margin = New System.Windows.Forms.Padding(2)
        Me.ElevationGroup.Name = "ElevationGroup"
        Me.ElevationGroup.Padding = New System.Windows.Forms.Padding(2)
        Me.MainLayout.SetRowSpan(Me.ElevationGroup, 1)
        Me.ElevationGroup.Size = New System.Drawing.Size(357, 81)
        Me.ElevationGroup.TabIndex = 6
        Me.ElevationGroup.TabStop = False
        Me.ElevationGroup.Text = "Classification energy level bands"
        '
        'ValuesGrid
        '
        Me.ValuesGrid.AllowUserToAddRows = False
        Me.ValuesGrid.AllowUserToResizeColumns = False
        Me.ValuesGrid.AllowUserToResizeRows = False
        Me.ValuesGrid.BackgroundColor = System.Drawing.Color.Gray
        Me.ValuesGrid.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ValuesGrid.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.ValuesGrid.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.CheckColumn, Me.NameColumn, Me.ValueColumn, Me.TextColumn})
        Me.ValuesGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ValuesGrid.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnEnter
        Me.ValuesGrid.Location = New System.Drawing.Point(2, 15)
        Me.ValuesGrid.Margin = New System.Windows.Forms.Padding(2)
        Me.ValuesGrid.Name = "ValuesGrid"
        Me.ValuesGrid.RowHeadersVisible = False
        Me.ValuesGrid.RowTemplate.Height = 24
        Me.ValuesGrid.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.ValuesGrid.Size = New System.Drawing.Size(353, 64)
        Me.ValuesGrid.TabIndex = 28
        '
        'CheckColumn
        '
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.Color.Gray
        Me.CheckColumn.DefaultCellStyle = DataGridViewCellStyle4
        Me.CheckColumn.FillWeight = 25.0!
        Me.CheckColumn.HeaderText = "Select"
        Me.CheckColumn.Name = "CheckColumn"
        Me.CheckColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.CheckColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.CheckColumn.TrueValue = "True"
        '
        'NameColumn
        '
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.Color.Gray
        Me.NameColumn.DefaultCellStyle = DataGridViewCellStyle1
        Me.NameColumn.FillWeight = 75.0!
        Me.NameColumn.HeaderText = "Class Name"
        Me.NameColumn.Name = "NameColumn"
        Me.NameColumn.ReadOnly = True
        Me.NameColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.NameColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'ValueColumn
        '
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.Gray
        Me.ValueColumn.DefaultCellStyle = DataGridViewCellStyle2
        Me.ValueColumn.FillWeight = 30.0!
        Me.ValueColumn.HeaderText = "Amount"
        Me.ValueColumn.Name = "ValueColumn"
        Me.ValueColumn.ReadOnly = True
        '
        'TextColumn
        '
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.Color.Gray
        Me.TextColumn.DefaultCellStyle = DataGridViewCellStyle3
        Me.TextColumn.FillWeight = 30.0!
        Me.TextColumn.HeaderText = "Color"
        Me.TextColumn.Name = "TextColumn"
        Me.TextColumn.ReadOnly = True
        '
        'ImageGroup
        '
        Me.ImageGroup.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ImageGroup.Location = New System.Drawing.Point(2, 98)
        Me.ImageGroup.Margin = New System.Windows.Forms.Padding(2)
        Me.ImageGroup.Name = "ImageGroup"
        Me.ImageGroup.Padding = New System.Windows.Forms.Padding(2)
        Me.MainLayout.SetRowSpan(Me.ImageGroup, 1)
        Me.ImageGroup.Size = New System.Drawing.Size(357, 65)
        Me.ImageGroup.TabIndex = 5
        Me.ImageGroup.TabStop = False
        Me.ImageGroup.Text = "Image bands"
        '
        'CaptionLabel
        '
        Me.CaptionLabel.AutoSize = True
        Me.CaptionLabel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CaptionLabel.Location = New System.Drawing.Point(2, 1)
        Me.CaptionLabel.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.CaptionLabel.Name = "CaptionLabel"
        Me.CaptionLabel.Size = New System.Drawing.Size(42, 10)
        Me.CaptionLabel.TabIndex = 4
        Me.CaptionLabel.Text = "Color 2"
        Me.CaptionLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MainLayout
        '
        Me.MainLayout.AutoScroll = True
        Me.MainLayout.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.MainLayout.ColumnCount = 3
        Me.MainLayout.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 34.87047!))
        Me.MainLayout.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.21394!))
        Me.MainLayout.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 31.91559!))
        Me.MainLayout.Controls.Add(Me.ClassGroup, 0, 0)
        Me.MainLayout.Controls.Add(Me.BrowseButton, 0, 7)
        Me.MainLayout.Controls.Add(Me.ImageGroup, 0, 2)
        Me.MainLayout.Controls.Add(Me.ElevationGroup, 0, 4)
        Me.MainLayout.Controls.Add(Me.RgbRadio, 0, 1)
        Me.MainLayout.Controls.Add(Me.ClassRadio, 0, 5)
        Me.MainLayout.Controls.Add(Me.ImageRadio, 0, 3)
        Me.MainLayout.Controls.Add(Me.ElevationRadio, 0, 6)
        Me.MainLayout.Controls.Add(Me.ButtonLayout, 1, 0)
        Me.MainLayout.SetColumnSpan(Me.ButtonLayout, 2)
        Me.MainLayout.SetRowSpan(Me.ButtonLayout, 7)
        Me.MainLayout.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MainLayout.Location = New System.Drawing.Point(0, 0)
        Me.MainLayout.Margin = New System.Windows.Forms.Padding(0)
        Me.MainLayout.Name = "MainLayout"
        Me.MainLayout.RowCount = 8
        Me.MainLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.MainLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.MainLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.MainLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.MainLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.MainLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.MainLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.MainLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.MainLayout.Size = New System.Drawing.Size(366, 255)
        Me.MainLayout.TabIndex = 8
        '
        'ButtonLayout
        '
        Me.ButtonLayout.ColumnCount = 3
        Me.ButtonLayout.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.ButtonLayout.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 46.0!))
        Me.ButtonLayout.Controls.Add(Me.TransparencyLabel, 0, 0)
        Me.ButtonLayout.Controls.Add(Me.TransparencySlider, 1, 0)
        Me.ButtonLayout.Controls.Add(Me.HillshadeSlider, 1, 4)
        Me.ButtonLayout.Controls.Add(Me.HillshadeLabel, 0, 5)
        Me.ButtonLayout.Controls.Add(Me.MaxLabel, 0, 6)
        Me.ButtonLayout.Controls.Add(Me.ApplyButton, 1, 6)
        Me.ButtonLayout.Controls.Add(Me.TextureCombo, 2, 6)
        Me.ButtonLayout.Controls.Add(Me.RangeLabel, 0, 7)
        Me.ButtonLayout.Controls.Add(Me.CancelButton, 1, 7)
        Me.ButtonLayout.Controls.Add(Me.SourceCombo, 2, 7)
        Me.ButtonLayout.Controls.Add(Me.MinLabel, 0, 8)
        Me.ButtonLayout.Controls.Add(Me.LoadButton, 1, 8)
        Me.ButtonLayout.Controls.Add(Me.DemTextureCombo, 2, 8)
        Me.ButtonLayout.Controls.Add(Me.CaptionLabel, 0, 9)
        Me.ButtonLayout.Controls.Add(Me.SaveButton, 1, 9)
        Me.ButtonLayout.Controls.Add(Me.ReverseCheck, 2, 9)
        Me.ButtonLayout.Controls.Add(Me.UnitsLabel, 0, 10)
        Me.ButtonLayout.Controls.Add(Me.ResetButton, 1, 10)
        Me.ButtonLayout.Controls.Add(Me.ValueUpDown, 2, 10)
        Me.ButtonLayout.Controls.Add(Me.EnableCheck, 0, 11)
        Me.ButtonLayout.Controls.Add(Me.HistogramCheck, 2, 11)
        Me.ButtonLayout.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonLayout.RowCount = 5
        Me.ButtonLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 12.75555!))
        Me.ButtonLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 12.75555!))
        Me.ButtonLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 12.75555!))
        Me.ButtonLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 12.75555!))
        Me.ButtonLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.125!))
        Me.ButtonLayout.Size = New System.Drawing.Size(216, 113)
        Me.ButtonLayout.TabIndex = 8
        '
        'EnableCheck
        '
        Me.EnableCheck.AutoSize = True
        Me.EnableCheck.Dock = System.Windows.Forms.DockStyle.Fill
        Me.EnableCheck.Location = New System.Drawing.Point(2, 2)
        Me.EnableCheck.Margin = New System.Windows.Forms.Padding(2)
        Me.EnableCheck.Name = "EnableCheck"
        Me.EnableCheck.Size = New System.Drawing.Size(86, 17)
        Me.EnableCheck.TabIndex = 11
        Me.EnableCheck.Text = "Apply all bands"
        Me.EnableCheck.UseVisualStyleBackColor = True
        '
        'ValueUpDown
        '
        Me.ValueUpDown.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ValueUpDown.Location = New System.Drawing.Point(48, 2)
        Me.ValueUpDown.Margin = New System.Windows.Forms.Padding(2)
        Me.ValueUpDown.Name = "ValueUpDown"
        Me.ValueUpDown.Size = New System.Drawing.Size(93, 20)
        Me.ValueUpDown.TabIndex = 9
        '
        'UnitsLabel
        '
        Me.UnitsLabel.AutoSize = True
        Me.UnitsLabel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UnitsLabel.Location = New System.Drawing.Point(2, 1)
        Me.UnitsLabel.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.UnitsLabel.Name = "UnitsLabel"
        Me.UnitsLabel.Size = New System.Drawing.Size(42, 10)
        Me.UnitsLabel.TabIndex = 2
        Me.UnitsLabel.Text = "Number"
        Me.UnitsLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'SourceGroup
        '
        Me.SourceGroup.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SourceGroup.Location = New System.Drawing.Point(0, 0)
        Me.SourceGroup.Margin = New System.Windows.Forms.Padding(2)
        Me.SourceGroup.Name = "SourceGroup"
        Me.SourceGroup.Padding = New System.Windows.Forms.Padding(2)
        Me.SourceGroup.Size = New System.Drawing.Size(370, 259)
        Me.SourceGroup.TabIndex = 7
        Me.SourceGroup.TabStop = False
        Me.SourceGroup.Text = "Raster"
        '
        'RangeLabel
        '
        Me.RangeLabel.AutoSize = True
        Me.RangeLabel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RangeLabel.Location = New System.Drawing.Point(2, 1)
        Me.RangeLabel.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.RangeLabel.Name = "RangeLabel"
        Me.RangeLabel.Size = New System.Drawing.Size(42, 10)
        Me.RangeLabel.TabIndex = 2
        Me.RangeLabel.Text = "Display"
        Me.RangeLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'SourceCombo
        '
        Me.SourceCombo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SourceCombo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.SourceCombo.FormattingEnabled = True
        Me.SourceCombo.Items.AddRange(New Object() {"Gray Scale", "Pseudo color grid", "RGB", "Single band color"})
        Me.SourceCombo.Location = New System.Drawing.Point(48, 2)
        Me.SourceCombo.Margin = New System.Windows.Forms.Padding(2)
        Me.SourceCombo.Name = "SourceCombo"
        Me.SourceCombo.Size = New System.Drawing.Size(93, 21)
        Me.SourceCombo.TabIndex = 16
        '
        'DemSettingsForm
        '
        Me.AcceptButton = Me.BrowseButton
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(370, 259)
        Me.Controls.Add(Me.OptionsGroup)
        Me.Controls.Add(Me.SourceGroup)
        Me.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(2)
        Me.Name = "DemSettingsForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Select Layers to Display"
        CType(Me.HillshadeSlider, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TransparencySlider, System.ComponentModel.ISupportInitialize).EndInit()
        Me.OptionsGroup.ResumeLayout(False)
        Me.ElevationGroup.ResumeLayout(False)
        CType(Me.ValuesGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MainLayout.ResumeLayout(False)
        Me.MainLayout.PerformLayout()
        Me.ButtonLayout.ResumeLayout(False)
        CType(Me.ValueUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents ColorPicker As ColorDialog
    Friend WithEvents ApplyButton As Button
    Friend Shadows WithEvents CancelButton As Button
    Friend WithEvents LoadButton As Button
    Friend WithEvents SaveButton As Button
    Friend WithEvents ResetButton As Button
    Friend WithEvents MinLabel As Label
    Friend WithEvents MaxLabel As Label
    Friend WithEvents TextureCombo As ComboBox
    Friend WithEvents ReverseCheck As CheckBox
    Friend WithEvents DemTextureCombo As ComboBox
    Friend WithEvents HistogramCheck As CheckBox
    Friend WithEvents HillshadeLabel As Label
    Friend WithEvents HillshadeSlider As TrackBar
    Friend WithEvents TransparencyLabel As Label
    Friend WithEvents TransparencySlider As TrackBar
    Friend WithEvents BrowseButton As Button
    Friend WithEvents ElevationRadio As RadioButton
    Friend WithEvents ClassRadio As RadioButton
    Friend WithEvents RgbRadio As RadioButton
    Friend WithEvents ImageRadio As RadioButton
    Friend WithEvents OptionsGroup As GroupBox
    Friend WithEvents ClassGroup As GroupBox
    Friend WithEvents ElevationGroup As GroupBox
    Friend WithEvents ValuesGrid As DataGridView
    Friend WithEvents ImageGroup As GroupBox
    Friend WithEvents CaptionLabel As Label
    Friend WithEvents MainLayout As TableLayoutPanel
    Friend WithEvents ButtonLayout As TableLayoutPanel
    Friend WithEvents EnableCheck As CheckBox
    Friend WithEvents ValueUpDown As NumericUpDown
    Friend WithEvents UnitsLabel As Label
    Friend WithEvents SourceGroup As GroupBox
    Friend WithEvents RangeLabel As Label
    Friend WithEvents SourceCombo As ComboBox
    Friend WithEvents CheckColumn As DataGridViewCheckBoxColumn
    Friend WithEvents NameColumn As DataGridViewTextBoxColumn
    Friend WithEvents ValueColumn As DataGridViewTextBoxColumn
    Friend WithEvents TextColumn As DataGridViewTextBoxColumn
End Class
