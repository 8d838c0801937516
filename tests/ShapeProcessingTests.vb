Public Class ShapeProcessingTests

    <Fact>
    Public Sub LoadSetsTheOptionsAndTheLoadingBarAndClosingPutsTheProfileWindowBack()
        Dim polyline As New MapWinGIS.Shape
        polyline.NumPoints = 3
        cbo.nbm = False
        cbp.bjj = Nothing
        frmprof.bout.RadioButton2.Checked = True
        frmprof.bout.NumericUpDownBV.Value = 7

        Dim form As New ShapeProcessingForm(polyline)
        form.Show()
        Assert.True(frmprof.bout.RadioButton1.Checked)
        Assert.False(frmprof.bout.RadioButton2.Enabled)
        Assert.True(form.CheckBox1.Checked)
        Assert.Equal(100D, form.NumericUpDown5.Value)
        Assert.True(form.Panel2.Enabled)
        Assert.False(form.Panel3.Enabled)

        ' The loading dialog opens on the worker's thread.
        Dim waited As Integer = 0
        While (cbp.bjj Is Nothing OrElse Not cbp.bjj.IsHandleCreated) AndAlso waited < 100
            Threading.Thread.Sleep(50) : waited += 1
        End While
        Assert.Equal(3 + 4, cbp.bjj.CircularProgressBar1.Maximum)
        cbp.bjj.Invoke(New MethodInvoker(AddressOf cbp.bjj.Close))

        form.Close()
        Assert.False(frmprof.bout.RadioButton1.Checked)
        Assert.True(frmprof.bout.RadioButton2.Checked)
        Assert.True(frmprof.bout.RadioButton1.Enabled)
        Assert.True(frmprof.bout.RadioButton2.Enabled)
        Assert.Equal(7D, frmprof.bout.NumericUpDownBV.Value)
    End Sub

End Class
