<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class SedimentReachAreaForm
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
        Me.AreaGrid = New System.Windows.Forms.DataGridView()
        Me.StageColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VolIncrementColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AreaColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OkButton = New System.Windows.Forms.Button()
        CType(Me.AreaGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'AreaGrid
        '
        Me.AreaGrid.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.StageColumn, Me.VolIncrementColumn, Me.AreaColumn})
        Me.AreaGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.AreaGrid.Location = New System.Drawing.Point(0, 0)
        Me.AreaGrid.Name = "AreaGrid"
        Me.AreaGrid.Size = New System.Drawing.Size(384, 228)
        Me.AreaGrid.TabIndex = 0
        '
        'StageColumn
        '
        Me.StageColumn.HeaderText = "Depth off normal pool"
        Me.StageColumn.Name = "StageColumn"
        '
        'VolIncrementColumn
        '
        Me.VolIncrementColumn.HeaderText = "Volume increment"
        Me.VolIncrementColumn.Name = "VolIncrementColumn"
        '
        'AreaColumn
        '
        Me.AreaColumn.HeaderText = "Area"
        Me.AreaColumn.Name = "AreaColumn"
        '
        'OkButton
        '
        Me.OkButton.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.OkButton.Location = New System.Drawing.Point(0, 228)
        Me.OkButton.Name = "OkButton"
        Me.OkButton.Size = New System.Drawing.Size(384, 33)
        Me.OkButton.TabIndex = 1
        Me.OkButton.Text = "OK"
        Me.OkButton.UseVisualStyleBackColor = True
        '
        'SedimentReachAreaForm
        '
        Me.AcceptButton = Me.OkButton
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(384, 261)
        Me.Controls.Add(Me.AreaGrid)
        Me.Controls.Add(Me.OkButton)
        CType(Me.AreaGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents AreaGrid As System.Windows.Forms.DataGridView
    Friend WithEvents StageColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents VolIncrementColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AreaColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents OkButton As System.Windows.Forms.Button
End Class
