<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ProgressDialogForm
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

    Friend WithEvents FirstButton As Button
    Friend WithEvents SecondButton As Button
    Friend WithEvents FirstLabel As Label
    Friend WithEvents FirstPanel As Panel
    Friend WithEvents ThirdButton As Button
    Friend WithEvents SecondPanel As Panel
    Friend WithEvents SecondLabel As Label
    Friend WithEvents ThirdLabel As Label
    Friend WithEvents ProgressCircle As CircularProgressBar.CircularProgressBar
    Friend WithEvents FourthLabel As Label
    Friend WithEvents FifthLabel As Label
    Friend WithEvents ThirdPanel As Panel
    Friend WithEvents SixthLabel As Label
End Class
