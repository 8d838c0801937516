<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class TreeSelectForm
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

    Friend WithEvents SplitView As Windows.Forms.SplitContainer
    Friend WithEvents FolderTree As Windows.Forms.TreeView
    Friend WithEvents NameBox As Windows.Forms.TextBox
    Friend WithEvents NameLabel As Windows.Forms.Label
    Friend WithEvents PathLabel As Windows.Forms.Label
    Friend WithEvents OkButton As Windows.Forms.Button
    Friend WithEvents CancelButton As Windows.Forms.Button
End Class
