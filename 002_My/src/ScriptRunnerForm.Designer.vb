<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class ScriptRunnerForm
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents MainToolStrip As ToolStrip
    Friend WithEvents NewButton As ToolStripButton
    Friend WithEvents OpenButton As ToolStripButton
    Friend WithEvents SaveButton As ToolStripButton
    Friend WithEvents SaveAsButton As ToolStripButton

    Friend WithEvents FirstSeparator As ToolStripSeparator
    Friend WithEvents RunButton As ToolStripButton
    Friend WithEvents StopButton As ToolStripButton


    Friend WithEvents SecondSeparator As ToolStripSeparator

    Friend WithEvents ClearButton As ToolStripButton
    Friend WithEvents ThirdSeparator As ToolStripSeparator
    Friend WithEvents ScriptsLabel As ToolStripLabel
    Friend WithEvents ScriptsComboBox As ToolStripComboBox
    Friend WithEvents FolderButton As ToolStripButton
    Friend WithEvents ExamplesDropDownButton As ToolStripDropDownButton
    Friend WithEvents FourthSeparator As ToolStripSeparator
    Friend WithEvents SetupGeeButton As ToolStripButton
    Friend WithEvents SplitContainer As SplitContainer
    Friend WithEvents WebView As Microsoft.Web.WebView2.WinForms.WebView2
    Friend WithEvents ConsoleTextBox As RichTextBox
    Friend WithEvents StatusStrip As StatusStrip
    Friend WithEvents KeyStateLabel As ToolStripStatusLabel
    Friend WithEvents RunStateLabel As ToolStripStatusLabel
End Class
