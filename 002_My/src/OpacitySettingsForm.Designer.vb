<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class OpacitySettingsForm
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

    Friend WithEvents InfoTextBox As TextBox
    Friend WithEvents InfoLabel As Label
    Friend WithEvents OpacityTrackBar As TrackBar
    Friend WithEvents OpacityLabel As Label
    Friend WithEvents AttributionCheckBox As CheckBox
    Friend WithEvents ReloadButton As Button
    Friend WithEvents OkButton As Button
    Friend Shadows WithEvents CancelButton As Button
End Class
