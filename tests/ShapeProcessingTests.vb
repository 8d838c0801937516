''' <summary>
''' Checks that ShapeProcessingForm, opened for a three-point polyline, selects and locks the radio
''' buttons of frmprof.Instance and sets its own options. It must also open a loading dialog whose
''' bar maximum is the point count plus four. Closing it restores the profile window's earlier
''' choice and value.
''' </summary>
Public Class ShapeProcessingTests

    <Fact>
    Public Sub LoadSetsTheOptionsAndTheLoadingBarAndClosingPutsTheProfileWindowBack()
        Dim polyline As New MapWinGIS.Shape
        polyline.NumPoints = 3
        ' Shared state is reset so values left by another test don't change the outcome.
        ShapeProcessingState.MultipleShapes = False
        LoadingState.Dialog = Nothing
        frmprof.Instance.RadioButton2.Checked = True
        frmprof.Instance.NumericUpDownBV.Value = 7

        Dim form As New ShapeProcessingForm(polyline)
        form.Show()
        Assert.True(frmprof.Instance.RadioButton1.Checked)
        Assert.False(frmprof.Instance.RadioButton2.Enabled)
        Assert.True(form.CheckBox1.Checked)
        Assert.Equal(100D, form.NumericUpDown5.Value)
        Assert.True(form.Panel2.Enabled)
        Assert.False(form.Panel3.Enabled)

        ' The loading dialog opens on the worker's thread.
        Dim waited As Integer = 0
        ' Polls every 50 ms, at most 100 times, which is about 5 seconds.
        While (LoadingState.Dialog Is Nothing OrElse Not LoadingState.Dialog.IsHandleCreated) AndAlso waited < 100
            Threading.Thread.Sleep(50) : waited += 1
        End While
        Assert.Equal(3 + 4, LoadingState.Dialog.CircularProgressBar1.Maximum)
        ' Invoke runs Close on the thread that created the dialog.
        LoadingState.Dialog.Invoke(New MethodInvoker(AddressOf LoadingState.Dialog.Close))

        form.Close()
        Assert.False(frmprof.Instance.RadioButton1.Checked)
        Assert.True(frmprof.Instance.RadioButton2.Checked)
        Assert.True(frmprof.Instance.RadioButton1.Enabled)
        Assert.True(frmprof.Instance.RadioButton2.Enabled)
        Assert.Equal(7D, frmprof.Instance.NumericUpDownBV.Value)
    End Sub

End Class
