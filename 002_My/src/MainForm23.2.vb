' Declares the form's ribbon buttons, separators, item groups, menu items and panel, plus a
' MeshMonitor reference and a SimulationState enumeration, as one part of the partial class
' MainForm23. Every field is WithEvents, so a handler bound with a Handles clause follows whatever
' object the field holds when it is reassigned.
Partial Public Class MainForm23
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Friend scope lets any code in the same assembly reach these controls, not only the form
    ''' itself.
    ''' </summary>
    Friend WithEvents FirstButton As System.Windows.Forms.RibbonButton
    Friend WithEvents FirstSeparator2 As System.Windows.Forms.RibbonSeparator
    Friend WithEvents SecondButton As System.Windows.Forms.RibbonButton
    Friend WithEvents ThirdButton As System.Windows.Forms.RibbonButton
    Friend WithEvents FourthButton As System.Windows.Forms.RibbonButton
    Friend WithEvents FifthButton As System.Windows.Forms.RibbonButton
    Friend WithEvents SecondSeparator2 As System.Windows.Forms.RibbonSeparator
    Friend WithEvents FirstGroup As System.Windows.Forms.RibbonItemGroup
    Friend WithEvents SixthButton As System.Windows.Forms.RibbonButton
    Friend WithEvents SeventhButton As System.Windows.Forms.RibbonButton
    Friend WithEvents EighthButton As System.Windows.Forms.RibbonButton
    Friend WithEvents NinthButton As System.Windows.Forms.RibbonButton
    Friend WithEvents ThirdSeparator2 As System.Windows.Forms.RibbonSeparator
    Friend WithEvents SecondGroup As System.Windows.Forms.RibbonItemGroup
    Friend WithEvents TenthButton As System.Windows.Forms.RibbonButton
    Friend WithEvents EleventhButton As System.Windows.Forms.RibbonButton
    Friend WithEvents TwelfthButton As System.Windows.Forms.RibbonButton
    Friend WithEvents FourthSeparator2 As System.Windows.Forms.RibbonSeparator
    Friend WithEvents FirstMenuItem As ToolStripMenuItem
    Friend WithEvents SecondMenuItem As ToolStripMenuItem
    Friend WithEvents ThirdMenuItem As ToolStripMenuItem
    Friend WithEvents MenuSeparator As ToolStripSeparator
    Friend WithEvents MainPanel As System.Windows.Forms.RibbonPanel

    ''' <summary>
    ''' Private, unlike the Friend controls, so only MainForm23 can read or replace this monitor.
    ''' </summary>
    Private WithEvents ActiveWorkspace As MeshMonitor

    ''' <summary>
    ''' Members carry explicit Integer values 0 to 2, so renumbering them changes any value stored
    ''' or compared as a number.
    ''' </summary>
    Public Enum SimulationState As Integer
        Local = 0
        Portable = 1
        Recovered = 2
    End Enum

End Class
