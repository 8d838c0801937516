<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class MethodFlagsForm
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

    Friend WithEvents TvGrid As DataGridView
    Friend WithEvents RunButton As Button
    Friend WithEvents TvNameColumn As DataGridViewTextBoxColumn
    Friend WithEvents TvFlagColumn As DataGridViewCheckBoxColumn
    Friend WithEvents MvGrid As DataGridView
    Friend WithEvents MvNameColumn As DataGridViewTextBoxColumn
    Friend WithEvents MvFlagColumn As DataGridViewCheckBoxColumn
    Friend WithEvents SkmGrid As DataGridView
    Friend WithEvents SkmNameColumn As DataGridViewTextBoxColumn
    Friend WithEvents SkmFlagColumn As DataGridViewCheckBoxColumn
    Friend WithEvents ForceAllGrid As DataGridView
    Friend WithEvents ForceAllNameColumn As DataGridViewTextBoxColumn
    Friend WithEvents ForceAllFlagColumn As DataGridViewCheckBoxColumn
    Friend WithEvents UniformGrid As DataGridView
    Friend WithEvents UniformNameColumn As DataGridViewTextBoxColumn
    Friend WithEvents UniformFlagColumn As DataGridViewCheckBoxColumn
    Public MTS_TAU As DataGridView
    Friend WithEvents NonUniformGrid As DataGridView
    Friend WithEvents NonUniformNameColumn As DataGridViewTextBoxColumn
    Friend WithEvents NonUniformFlagColumn As DataGridViewCheckBoxColumn
    Friend WithEvents TfvGrid As DataGridView
    Friend WithEvents TfvNameColumn As DataGridViewTextBoxColumn
    Friend WithEvents TfvFlagColumn As DataGridViewCheckBoxColumn
    Friend WithEvents KsGrid As DataGridView
    Friend WithEvents KsNameColumn As DataGridViewTextBoxColumn
    Friend WithEvents KsFlagColumn As DataGridViewCheckBoxColumn
    Friend WithEvents FlowDepthGrid As DataGridView
    Friend WithEvents FlowDepthNameColumn As DataGridViewTextBoxColumn
    Friend WithEvents FlowDepthFlagColumn As DataGridViewCheckBoxColumn
    Friend WithEvents ForceUniformGrid As DataGridView
    Friend WithEvents ForceUniformNameColumn As DataGridViewTextBoxColumn
    Friend WithEvents ForceUniformFlagColumn As DataGridViewCheckBoxColumn
    Friend WithEvents ClearButton As Button
    Friend WithEvents SaveButton As Button
    Friend WithEvents GridMenu As ContextMenuStrip
    Friend WithEvents ConstantItem As ToolStripMenuItem
End Class
