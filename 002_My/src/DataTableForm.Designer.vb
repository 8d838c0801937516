<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DataTableForm
    Inherits System.Windows.Forms.Form

    'Форма переопределяет dispose для очистки списка компонентов.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Является обязательной для конструктора форм Windows Forms
    Private components As System.ComponentModel.IContainer

    Friend WithEvents FirstLabel As Label
    Friend WithEvents FirstComboBox As ComboBox
    Friend WithEvents SecondComboBox As ComboBox
    Friend WithEvents SecondLabel As Label
    Friend WithEvents CountNumericUpDown As NumericUpDown
    Friend WithEvents ThirdLabel As Label
    Friend WithEvents FourthLabel As Label
    Friend WithEvents ThirdComboBox As ComboBox
    Friend WithEvents EnableCheckBox As CheckBox
    Friend WithEvents FifthLabel As Label
    Friend WithEvents ResultsGrid As DataGridView
    Friend WithEvents NoteLabel As Label
    Friend WithEvents FirstColumn As DataGridViewTextBoxColumn
    Friend WithEvents FourthColumn As DataGridViewTextBoxColumn
    Friend WithEvents SecondColumn As DataGridViewTextBoxColumn
    Friend WithEvents ExtraColumn As DataGridViewTextBoxColumn
    Friend WithEvents ActionButton As Button
End Class
