' Hands this form's grid, buttons, combo boxes, count label and background worker to a new CalEFF
' object, then runs its Start method on a separate thread. The other buttons cancel both of that
' object's background workers, hide the form, or copy the chosen section into column 12 of every
' checked grid row.
Imports System.Threading

Public Class RiverSelectionForm

    Private firstIndex As Integer
    Private lastIndex As Integer
    Private rowTotal As Integer
    Private currentIndex As Integer
    Private stepCount As Integer
    Private calculator As CalEFF

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles LoadButton.Click
        calculator = New CalEFF()
        calculator.DataGridView1 = ResultsGrid
        ResultsGrid.Rows(0).Cells(1).Value = RiverComboBox.Text
        calculator.Button1 = LoadButton
        calculator.Button2 = SaveButton
        calculator.Button3 = ExportButton
        calculator.TextBox1 = CountComboBox
        calculator.River = RiverComboBox
        calculator.BackgroundWorker1 = Worker
        calculator.Label_time = CountLabel
        Dim calculationThread As Thread = New Thread(AddressOf calculator.Start)
        calculationThread.Start()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles SaveButton.Click
        ' Needs LoadButton to have been clicked first, because calculator is assigned only in that
        ' handler.
        calculator.BackgroundWorker1.CancelAsync()
        calculator.BackgroundWorker2.CancelAsync()
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles ExportButton.Click
        Me.Hide()
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles CancelButton.Click
        Try
            ResultsGrid.ContextMenuStrip = RowMenu
            For rowIndex = 0 To ResultsGrid.RowCount - 2
                ' EditedFormattedValue reads the column 0 checkbox including any uncommitted edit,
                ' and the loop stops one row before the last.
                If ResultsGrid.Rows(rowIndex).Cells(0).EditedFormattedValue = True Then
                    ResultsGrid.Rows(rowIndex).Cells(12).Value = SectionComboBox.SelectedItem
                End If
            Next
        Catch ex As Exception

        End Try

    End Sub

End Class
