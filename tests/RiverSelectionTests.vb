Imports System.Reflection
Imports System.Threading

Public Class RiverSelectionTests

    ''' <summary>
    ''' Reads a non-public instance property by name, which is how the form's controls are reached.
    ''' </summary>
    Private Shared Function Part(form As Form, name As String) As Object
        Return form.GetType().GetProperty(name, BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(form)
    End Function

    ' A shown screen with three rows of length, width and depth. Mono's forms context hands every
    ' post to the first thread that made one, so with tests on several threads the workers report
    ' through a plain context (the thread pool).
    Private Shared Function NewScreen() As RiverSelectionForm
        SynchronizationContext.SetSynchronizationContext(New SynchronizationContext())
        Dim form As New RiverSelectionForm()
        form.Show()
        Dim grid As DataGridView = Part(form, "ResultsGrid")
        ' Each triple goes into columns 7, 8 and 9 as text: length, width and depth.
        For Each row In {({100, 10, 2}), ({50, 4, 1.5}), ({20, 3, 0.5})}
            Dim index = grid.Rows.Add()
            grid.Rows(index).Cells(7).Value = row(0).ToString()
            grid.Rows(index).Cells(8).Value = row(1).ToString()
            grid.Rows(index).Cells(9).Value = row(2).ToString()
        Next
        Return form
    End Function

    <Fact>
    Public Sub CalculationFillsEveryRowAndShowsTheElapsedTime()
        Using form = NewScreen()
            Dim grid As DataGridView = Part(form, "ResultsGrid")
            Dim load As Button = Part(form, "LoadButton")
            CType(Part(form, "RiverComboBox"), ComboBox).Text = "Karun"
            load.PerformClick()
            Dim until As Date = Now.AddSeconds(20)
            ' Waits until the last row's column 11 is filled and LoadButton is enabled again, or
            ' until 20 seconds pass.
            Do Until (grid.Rows(2).Cells(11).Value IsNot Nothing AndAlso load.Enabled) OrElse Now > until
                Application.DoEvents()
            Loop
            ' Column 10 is width times depth: 10 × 2 = 20, 4 × 1.5 = 6, 3 × 0.5 = 1.5.
            Assert.Equal({20.0, 6.0, 1.5}, {0, 1, 2}.Select(Function(i) CDbl(grid.Rows(i).Cells(10).Value)))
            ' Column 11 is length times width times depth: 100 × 10 × 2 = 2000, 50 × 4 × 1.5 =
            ' 300, 20 × 3 × 0.5 = 30.
            Assert.Equal({2000.0, 300.0, 30.0}, {0, 1, 2}.Select(Function(i) CDbl(grid.Rows(i).Cells(11).Value)))
            ' Column 1 of every row takes the river name typed into RiverComboBox.
            Assert.All({0, 1, 2}, Sub(i) Assert.Equal("Karun", grid.Rows(i).Cells(1).Value))
            ' CountComboBox shows the number of rows. CountLabel shows the elapsed time as two
            ' digits each for hours, minutes and seconds.
            Assert.Equal("3", CType(Part(form, "CountComboBox"), ComboBox).Text)
            Assert.Matches("^\d\d:\d\d:\d\d$", CType(Part(form, "CountLabel"), Label).Text)
            ' Saving is expected to stay disabled after the calculation.
            Assert.False(CType(Part(form, "SaveButton"), Button).Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub SectionButtonWritesTheSectionIntoTheTickedRowsOnly()
        Using form = NewScreen()
            Dim grid As DataGridView = Part(form, "ResultsGrid")
            Dim sections As ComboBox = Part(form, "SectionComboBox")
            ' The section button is the control named CancelButton.
            Dim sectionButton As Button = Part(form, "CancelButton")

            sections.SelectedIndex = 0
            sectionButton.PerformClick()
            ' With no row ticked in column 0, the click writes no section into column 12.
            Assert.All({0, 1, 2}, Sub(i) Assert.Null(grid.Rows(i).Cells(12).Value))

            grid.Rows(0).Cells(0).Value = True
            grid.Rows(2).Cells(0).Value = True
            sections.SelectedIndex = 1
            sectionButton.PerformClick()
            ' Only the ticked rows, 0 and 2, receive the selected section.
            Assert.Equal(sections.SelectedItem, grid.Rows(0).Cells(12).Value)
            Assert.Null(grid.Rows(1).Cells(12).Value)
            Assert.Equal(sections.SelectedItem, grid.Rows(2).Cells(12).Value)
        End Using
    End Sub

    <Fact>
    Public Sub ReopenedFromItsMenuItemTheFormStillHoldsItsRows()
        Using main As New MainForm23()
            main.Show()
            main.SedimentTransportEvaluationToolStripMenuItem.PerformClick()
            Using form = Application.OpenForms.OfType(Of RiverSelectionForm)().Single()
                Dim grid As DataGridView = Part(form, "ResultsGrid")
                grid.Rows(grid.Rows.Add()).Cells(7).Value = "100"
                ' ExportButton hides the form rather than closing it. The menu item then shows the
                ' same instance again, still holding its rows.
                CType(Part(form, "ExportButton"), Button).PerformClick()
                Assert.False(form.Visible)
                main.SedimentTransportEvaluationToolStripMenuItem.PerformClick()
                Assert.Same(form, Application.OpenForms.OfType(Of RiverSelectionForm)().Single())
                Assert.True(form.Visible)
                Assert.Equal("100", grid.Rows(0).Cells(7).Value)
            End Using
        End Using
    End Sub

End Class
