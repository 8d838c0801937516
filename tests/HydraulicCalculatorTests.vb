Imports System.ComponentModel
Imports System.Reflection
Imports System.Threading

Public Class HydraulicCalculatorTests

    ''' <summary>
    ''' Reads a non-public instance property by name, which is how the form's controls and worker
    ''' are reached. For an unknown name GetProperty gives Nothing, and GetValue then throws.
    ''' </summary>
    Private Shared Function Part(form As Form, name As String) As Object
        Return form.GetType().GetProperty(name, BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(form)
    End Function

    ' Chooses the model (if any), presses Calculate and waits for CoherenceWorker2 to finish.
    ' Mono's forms context hands every post to the first thread that made one, so with tests on
    ' several threads the worker reports through a plain context (the thread pool).
    Private Shared Function Calculate(form As Form, model As String) As RunWorkerCompletedEventArgs
        SynchronizationContext.SetSynchronizationContext(New SynchronizationContext())
        Dim done As RunWorkerCompletedEventArgs = Nothing
        Dim worker As BackgroundWorker = Part(form, "CoherenceWorker2")
        Dim handler As RunWorkerCompletedEventHandler = Sub(s, e) done = e
        AddHandler worker.RunWorkerCompleted, handler
        If model IsNot Nothing Then CType(Part(form, "MethodCombo2"), ComboBox).SelectedItem = model
        CType(Part(form, "CalculateButton2"), Button).PerformClick()
        ' The 20-second limit means a worker that never completes returns Nothing instead of
        ' blocking the test.
        Dim until As Date = Now.AddSeconds(20)
        Do While done Is Nothing AndAlso Now < until
            ' DoEvents keeps the form processing its messages while the worker runs.
            Application.DoEvents()
        Loop
        ' Removing the handler stops a later Calculate on the same form from also writing into
        ' this call's result.
        RemoveHandler worker.RunWorkerCompleted, handler
        Return done
    End Function

    Private Shared Function Entries(form As Form) As List(Of Tuple(Of String, Object))
        ' Each row gives column 0 as text and column 1 as its raw value, so an empty cell compares
        ' as "".
        Return CType(Part(form, "ResultsGrid2"), DataGridView).Rows.Cast(Of DataGridViewRow)().
            Select(Function(r) Tuple.Create(CStr(r.Cells(0).Value), r.Cells(1).Value)).ToList()
    End Function

    <Fact>
    Public Sub SkmThenRaudkiviFillTheGridWithTheBandValues()
        Using form As New HydraulicCalculatorForm()
            form.Show()
            ' Width 4 m and depth 2 m give a hydraulic radius of 1 m.
            CType(Part(form, "ChannelWidthBox2"), TextBox).Text = "4"
            CType(Part(form, "MaxDepthBox2"), TextBox).Text = "2"

            Dim skm = Calculate(form, "SKM")
            Assert.Null(skm.Error)
            Dim rows = Entries(form)
            Assert.Equal(12, rows.Count)
            Assert.Equal("Chang 100 μm (calculated)", rows(1).Item1)
            Assert.Equal(0.04 * 1.65 * 0.0001 * 1000 * 1.65 * 0.00005, CDbl(rows(1).Item2), 12)
            Assert.Equal("Chang 300 μm (calculated)", rows(5).Item1)
            Assert.Equal(0.045 * 1.65 * 0.0003 * 1000 * 1.65 * 0.00005, CDbl(rows(5).Item2), 12)
            ' The same 142.6 appears again at index 12 + 7 in the Raudkivi block.
            Assert.Equal(142.6, CDbl(rows(10).Item2), 6)
            Assert.Equal("", rows(11).Item2)

            Dim raudkivi = Calculate(form, "Raudkivi(1997)")
            Assert.Null(raudkivi.Error)
            rows = Entries(form)
            ' The second calculation appends 9 rows after the first 12 rather than replacing them,
            ' so its rows start at index 12.
            Assert.Equal(12 + 9, rows.Count)
            Assert.Equal("Chang 300 μm (considered in plot)", rows(12 + 4).Item1)
            Assert.Equal(29.4, CDbl(rows(12 + 4).Item2), 6)
            Assert.Equal(142.6, CDbl(rows(12 + 7).Item2), 6)
        End Using
    End Sub

    <Fact>
    Public Sub WithNoModelChosenNothingIsPlotted()
        Using form As New HydraulicCalculatorForm()
            form.Show()
            Dim run = Calculate(form, Nothing)
            ' NotNull shows the run completed within the limit even with no model chosen.
            Assert.NotNull(run)
            Assert.Null(run.Error)
            Assert.Empty(Entries(form))
        End Using
    End Sub

End Class
