<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SurfaceEstimateForm
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents ResolutionCombo As System.Windows.Forms.ComboBox
    Friend WithEvents ResolutionLabel As System.Windows.Forms.Label
    Friend WithEvents MaterialCombo As System.Windows.Forms.ComboBox
    Friend WithEvents MaterialLabel As System.Windows.Forms.Label
    Friend WithEvents CellSizeLabel As System.Windows.Forms.Label
    Friend WithEvents HeightLabel As System.Windows.Forms.Label
    Friend WithEvents SmoothingTrackBar As System.Windows.Forms.TrackBar
    Friend WithEvents OkButton As System.Windows.Forms.Button
    Friend WithEvents CancelButton As System.Windows.Forms.Button
    Friend WithEvents SmoothingLabel As System.Windows.Forms.Label
    Friend WithEvents CellSizeBox As System.Windows.Forms.TextBox
    Friend WithEvents EstimateLabel As System.Windows.Forms.Label
    Friend WithEvents HintToolTip As System.Windows.Forms.ToolTip
    Friend WithEvents UnitsLabel As System.Windows.Forms.Label
    Friend WithEvents MinValueBox As System.Windows.Forms.TextBox
    Friend WithEvents MinValueLabel As System.Windows.Forms.Label
    Friend WithEvents MaxValueLabel As System.Windows.Forms.Label
    Friend WithEvents MaxValueBox As System.Windows.Forms.TextBox
    Friend WithEvents ScaleLabel As System.Windows.Forms.Label
End Class
