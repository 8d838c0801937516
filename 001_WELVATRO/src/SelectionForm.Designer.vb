<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SelectionForm
    Inherits System.Windows.Forms.Form

    'Form 覆寫 Dispose 以清除元件清單。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    '為 Windows Form 設計工具的必要項
    Private components As System.ComponentModel.IContainer

    Friend WithEvents SelectionGroup As GroupBox
    Friend WithEvents SourceLabel As Label
    Friend WithEvents TargetLabel As Label
    Friend WithEvents SourceList As ListBox
    Friend WithEvents TargetList As ListBox
    Friend WithEvents AddButton As Button
    Friend WithEvents RemoveButton As Button
    Friend WithEvents ClearButton As Button
    Friend WithEvents CountLabel As Label
    Friend WithEvents MoveUpButton As Button
    Friend WithEvents MoveDownButton As Button
    Friend WithEvents Worker As System.ComponentModel.BackgroundWorker
    Friend WithEvents Tooltip As ToolTip
End Class
