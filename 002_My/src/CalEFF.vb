Imports System.ComponentModel
Imports System.Threading

''' <summary>
''' Section calculation of RiverSelectionForm. The screen hands it its grid, buttons, count box,
''' river box, worker and time label, and runs Start on a thread of its own. For every grid row of
''' the chosen river it computes Area = Width * Depth and Volume = Area * Length.
''' </summary>
Public Class CalEFF

    Public DataGridView1 As DataGridView
    Public Button1 As Button                                    'Starts the calculation
    Public Button2 As Button                                    'Stops it
    Public Button3 As Button
    Public TextBox1 As Control                                  'Count of rows done
    Public River As Control
    ''' <summary>
    ''' The row calculation; set to the screen's worker, which it lets go of when the run ends.
    ''' </summary>
    Public WithEvents BackgroundWorker1 As BackgroundWorker
    ''' <summary>
    ''' The elapsed-time clock of the run.
    ''' </summary>
    Public WithEvents BackgroundWorker2 As New BackgroundWorker With {.WorkerReportsProgress = True, .WorkerSupportsCancellation = True}
    Public Label_time As Label

    Private watch As Stopwatch

    ''' <summary>
    ''' Starts both workers on the grid's thread, so that their progress and completion come back
    ''' on it and reach the controls there.
    ''' </summary>
    Public Sub Start()
        DataGridView1.Invoke(Sub()
                                 Button1.Enabled = False
                                 Button2.Enabled = True
                                 watch = Stopwatch.StartNew()
                                 BackgroundWorker1.RunWorkerAsync(River.Text)
                                 BackgroundWorker2.RunWorkerAsync()
                             End Sub)
    End Sub

    ''' <summary>
    ''' Columns: 1 river, 7 length, 8 width, 9 depth, 10 area, 11 volume. The last grid row is the
    ''' new row and is not visited.
    ''' </summary>
    Private Sub BackgroundWorker1_DoWork(sender As Object, e As DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        Dim rowTotal As Integer = DataGridView1.RowCount - 1
        For rowIndex = 0 To rowTotal - 1
            If BackgroundWorker1.CancellationPending Then
                e.Cancel = True
                Exit Sub
            End If
            Dim cells As DataGridViewCellCollection = DataGridView1.Rows(rowIndex).Cells
            Dim area As Double = Val(cells(8).Value) * Val(cells(9).Value)
            BackgroundWorker1.ReportProgress(100 * (rowIndex + 1) \ rowTotal, {rowIndex, e.Argument, area, area * Val(cells(7).Value)})
        Next
    End Sub

    Private Sub BackgroundWorker1_ProgressChanged(sender As Object, e As ProgressChangedEventArgs) Handles BackgroundWorker1.ProgressChanged
        Dim result As Object() = e.UserState
        Dim cells As DataGridViewCellCollection = DataGridView1.Rows(result(0)).Cells
        cells(1).Value = result(1)
        cells(10).Value = result(2)
        cells(11).Value = result(3)
        TextBox1.Text = result(0) + 1
        Label_time.Text = watch.Elapsed.ToString("hh\:mm\:ss")
    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted(sender As Object, e As RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        watch.Stop()
        BackgroundWorker2.CancelAsync()
        Label_time.Text = watch.Elapsed.ToString("hh\:mm\:ss")
        Button1.Enabled = True
        Button2.Enabled = False
        BackgroundWorker1 = Nothing
    End Sub

    Private Sub BackgroundWorker2_DoWork(sender As Object, e As DoWorkEventArgs) Handles BackgroundWorker2.DoWork
        Do Until BackgroundWorker2.CancellationPending
            BackgroundWorker2.ReportProgress(0)
            Thread.Sleep(1000)
        Loop
    End Sub

    Private Sub BackgroundWorker2_ProgressChanged(sender As Object, e As ProgressChangedEventArgs) Handles BackgroundWorker2.ProgressChanged
        Label_time.Text = watch.Elapsed.ToString("hh\:mm\:ss")
    End Sub

End Class
