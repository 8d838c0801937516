<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ResultsGridForm2
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    Friend WithEvents ResultsGrid As System.Windows.Forms.DataGridView
    Friend WithEvents FirstDataColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SecondDataColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ThirdDataColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FourthDataColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FifthDataColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SixthDataColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SeventhDataColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EighthDataColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NinthDataColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TenthDataColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EleventhDataColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TwelfthDataColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ThirteenthDataColumn As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
