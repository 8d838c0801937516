''' <summary>
''' Builds MeshProject reaches through SedimentReachAreaForm, then checks the table VolumeChartForm
''' fills. The table must have a label row and then a row per stage step. It must have an "Area n"
''' column for each distinct reach, a total area and a water volume. Showing the extent any number
''' of times must give one map layer.
''' </summary>
Public Class VolumeChartTests

    ''' <summary>
    ''' Each row goes into AreaGrid as three strings. OkButton is expected to add the reach to the
    ''' project before the form is disposed.
    ''' </summary>
    Private Shared Sub AddReach(project As MeshProject, ParamArray rows As String()())
        Using reach As New SedimentReachAreaForm(project, Nothing)
            reach.Show()
            For Each row In rows
                reach.AreaGrid.Rows.Add(row)
            Next
            reach.OkButton.PerformClick()
        End Using
    End Sub

    <Fact>
    Public Sub TwoReachesGiveARowPerStageStepAndOneExtentLayer()
        Dim project As New MeshProject
        AddReach(project, {"0", "0.01", "100"}, {"0.05", "0.01", "100"})
        AddReach(project, {"0", "0.01", "200"}, {"0.05", "0.01", "200"})
        Dim main As New MainForm23
        ' The map control may not exist yet, so one is made. The form is also registered as
        ' My.Globals.MainWindow, so the extent layer lands on this map.
        If main.AxMap1 Is Nothing Then main.AxMap1 = New AxMapWinGIS.AxMap
        Global.My.Globals.MainWindow = main

        Using form As New VolumeChartForm(project)
            form.Show()
            Application.DoEvents()
            Dim table = CType(form.DataGrid.DataSource, DataTable)
            ' The label row, then the stages 0 to 0.04 in 0.01 steps.
            Assert.Equal(6, table.Rows.Count)
            Assert.Equal({"Stage", "Area 1", "Area 2", "Total Area", "Water Volume"}, table.Columns.Cast(Of DataColumn).Select(Function(c) c.ColumnName).ToArray())
            ' At stage 0 the areas 100 and 200 total 300, and the expected volume 3 equals 300
            ' times the 0.01 step.
            Assert.Equal({"0", "100", "200", "300", "3"}, table.Rows(1).ItemArray.Select(Function(v) CStr(v)).ToArray())
            Assert.Equal(0.04, CDbl(table.Rows(5)("Stage")), 9)
            Assert.True(project.Reaches.StageVolumeIsActive)

            ' Clicking twice must still leave a single layer, found by its name.
            form.ShowExtentButton.PerformClick()
            form.ShowExtentButton.PerformClick()
            Assert.True(main.MainPluginContainer.GISLayerExists("Stage–Volume Extent"))
            Assert.Equal(1, main.AxMap1.NumLayers)
        End Using
    End Sub

    <Fact>
    Public Sub AVolumeJustBelowTheLevelCountStillGivesEveryRow()
        Dim project As New MeshProject
        AddReach(project, {"0", "0.01", "100"}, {"0.05", "0.01", "100"})

        Using form As New VolumeChartForm(project)
            form.Show()
            ' The fourth stage's volume, 2.6, falls just below the three levels stored so far.
            Assert.Equal(6, CType(form.DataGrid.DataSource, DataTable).Rows.Count)
        End Using
    End Sub

    <Fact>
    Public Sub EachAreaGoesUnderItsOwnReachAtItsOwnStage()
        Dim project As New MeshProject
        AddReach(project, {"0", "0.01", "100"}, {"0.02", "0.01", "120"}, {"0.04", "0.01", "160"})
        ' The same reach listed twice keeps one column.
        project.Reaches.Add(project.Reaches(0))
        Using form As New VolumeChartForm(project)
            form.Show()
            Dim table = CType(form.DataGrid.DataSource, DataTable)
            ' Stage 0 is in row 1 and stage 0.02 in row 3, so each area sits at its own stage.
            Assert.Equal("100", CStr(table.Rows(1)("Area 1")))
            Assert.Equal("120", CStr(table.Rows(3)("Area 1")))
        End Using

        ' The first reach starts higher, so the lowest stages belong to the second reach alone.
        project = New MeshProject
        AddReach(project, {"0.02", "0.01", "100"}, {"0.05", "0.01", "100"})
        AddReach(project, {"0", "0.01", "200"}, {"0.05", "0.01", "200"})
        Using form As New VolumeChartForm(project)
            form.Show()
            Dim table = CType(form.DataGrid.DataSource, DataTable)
            ' At stage 0 the first reach, which starts at 0.02, has no value, so the total is the
            ' second reach's 200 alone.
            Assert.True(table.Rows(1).IsNull("Area 1"))
            Assert.Equal("200", CStr(table.Rows(1)("Area 2")))
            Assert.Equal("200", CStr(table.Rows(1)("Total Area")))
        End Using
    End Sub

End Class
