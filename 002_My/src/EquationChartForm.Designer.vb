<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class EquationChartForm
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents MainPanel As Panel
    Friend WithEvents DataFilter2Label As Label
    Friend WithEvents DataFilterLabel As Label
    Friend WithEvents Caption2Label As Label
    Friend WithEvents TtLabel As Label
    Friend WithEvents Caption5Label As Label
    Friend WithEvents LogoPictureBox As PictureBox
    Friend WithEvents TitleLabel As Label
    Friend WithEvents FirstButton As Button
    Friend WithEvents EqRichTextBox As RichTextBox
    Friend WithEvents Caption1Label As Label
    Friend WithEvents InputBoxA As TextBox
    Friend WithEvents ParameterBox3 As TextBox
    Friend WithEvents ParameterBox2 As TextBox
    Friend WithEvents ParameterBox1 As TextBox
    Friend WithEvents EquationChart As DataVisualization.Charting.Chart
    Friend WithEvents SecondButton As Button
    Friend WithEvents EquationNameBox As TextBox
    Friend WithEvents MeanDrLabel As Label
    Friend WithEvents Dr2Label As Label
    Friend WithEvents Caption18Label As Label
    Friend WithEvents ResultsGroupBox As GroupBox
    Friend WithEvents PprLabel As Label
    Friend WithEvents Caption16Label As Label
    Friend WithEvents NscLabel As Label
    Friend WithEvents Caption13Label As Label
    Friend WithEvents UpRangeLabel As Label
    Friend WithEvents Caption8Label As Label
    Friend WithEvents DownRangeLabel As Label
    Friend WithEvents Caption7Label As Label
    Friend WithEvents CriticalLabel As Label
    Friend WithEvents Caption4Label As Label
    Friend WithEvents Caption3Label As Label
    Friend WithEvents Error2Label As Label
    Friend WithEvents Caption9Label As Label
    Friend WithEvents PointLabel As Label
    Friend WithEvents Caption10Label As Label
    Friend WithEvents Caption6Label As Label
    Friend WithEvents RiverComboBox As ComboBox
    Friend WithEvents Caption11Label As Label
    Friend WithEvents Cal_mode As ComboBox
    Friend WithEvents ProcessOneWorker As System.ComponentModel.BackgroundWorker
    Friend WithEvents Caption12Label As Label
    Friend WithEvents DescriptionTextBox As RichTextBox
    Friend WithEvents InputBox6 As TextBox
    Friend WithEvents InputBox5 As TextBox
    Friend WithEvents InputBox12 As TextBox
    Friend WithEvents InputBox11 As TextBox
    Friend WithEvents InputBox4 As TextBox
    Friend WithEvents InputBox3 As TextBox
    Friend WithEvents InputBox10 As TextBox
    Friend WithEvents InputBox9 As TextBox
    Friend WithEvents InputBox2 As TextBox
    Friend WithEvents InputBox1 As TextBox
    Friend WithEvents InputBox8 As TextBox
    Friend WithEvents InputBox7 As TextBox
    Friend WithEvents Modify1Worker As System.ComponentModel.BackgroundWorker
    Friend WithEvents SeriesComboBox As ComboBox
    Friend WithEvents Caption14Label As Label
    Friend WithEvents Selector5ComboBox As ComboBox
    Friend WithEvents Caption15Label As Label
    Friend WithEvents Selector3ComboBox As ComboBox
    Friend WithEvents Caption17Label As Label
    Friend WithEvents Modify2Worker As System.ComponentModel.BackgroundWorker
    Friend WithEvents ExportWorker As System.ComponentModel.BackgroundWorker
    Friend WithEvents ContextMenu As ContextMenuStrip
    Friend WithEvents ContextMenuItem2 As ToolStripMenuItem
    Friend WithEvents ContextMenuSeparator As ToolStripSeparator
    Friend WithEvents ContextMenuItem3 As ToolStripMenuItem
    Friend WithEvents ExportChartMenuItem As ToolStripMenuItem
    Friend WithEvents EighthButton As Button
End Class
