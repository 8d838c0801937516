''' <summary>
''' Checks that a shown MainForm23 becomes My.Globals.MainWindow and that its threshold shear
''' velocity menu item opens exactly one visible HydraulicCalculatorForm.
''' </summary>
Public Class MainWindowTests
    <Fact>
    Public Sub MainWindowOpensTheCalculatorFromItsMenuItem()
        Using main As New MainForm23()
            main.Show()
            Assert.Same(main, Global.My.Globals.MainWindow)
            main.ThresholdShearVelocityToolStripMenuItem.PerformClick()
            Dim calculator = Application.OpenForms.OfType(Of HydraulicCalculatorForm)().Single()
            Assert.True(calculator.Visible)
            calculator.Close()
        End Using
    End Sub
End Class
