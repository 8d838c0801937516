<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MeanStatisticsForm
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents MainTabs As TabControl
    Friend WithEvents FirstTab As TabPage
    Friend WithEvents SecondTab As TabPage
    Friend WithEvents ThirdButton As Button
    Friend WithEvents SecondButton As Button
    Friend WithEvents SecondGroup As GroupBox
    Friend WithEvents FifthLabel As Label
    Friend WithEvents SecondLabel As Label
    Friend WithEvents FirstGroup As GroupBox
    Friend WithEvents SixthLabel As Label
    Friend WithEvents HMeanTextBox As TextBox
    Friend WithEvents FirstLabel As Label
    Friend WithEvents VMeanTextBox As TextBox
    Friend WithEvents FirstButton As Button
    Friend WithEvents Worker As System.ComponentModel.BackgroundWorker
    Friend WithEvents AMeanTextBox As TextBox
    Friend WithEvents QMeanTextBox As TextBox
    Friend WithEvents ThirdLabel As Label
    Friend WithEvents FourthButton As Button
End Class
