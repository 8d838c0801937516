''' <summary>
''' Checks small pieces of several classes through their public members: KeyValueStore parses
''' "key=value" lines and refuses others, MeshProject and ModelData2.ModelRecord derive their status
''' values from the fields set here, and My.MySettings hands a saved UpgradeSnoozeUntil to a fresh
''' instance.
''' </summary>
Public Class ClassGapsTests
    <Fact>
    Public Sub ThemeLinesParseIntoPairsAndALineWithoutEqualsIsRefused()
        Dim store As New KeyValueStore({"Key=Blue", "Width = 2"})
        Assert.Equal(2, store.Pairs.Count)
        Assert.Equal("Blue", store.Name)
        store("Width") = "3"
        Assert.Equal("3", store("Width"))
        ' The exception message is expected to quote the line that has no "=", here "Width 2".
        Dim ex = Assert.Throws(Of ShapeFileCorruptedException)(Function() New KeyValueStore({"Key=Blue", "Width 2"}))
        Assert.Contains("Width 2", ex.Message)
    End Sub

    <Fact>
    Public Sub MeshProjectAndModelRecordStatusComeFromTheirFields()
        Dim project As New MeshProject With {.FilePath = "mesh", .SelectedIndex = 0}
        ' FilePath "mesh" with SelectedIndex 0 is expected to give "mesh_1".
        Assert.Equal("mesh_1", project.Status)
        Assert.False(project.HasData)
        project.OriginGrid = New ShapeDocument With {._xs = {1.0, 2.0}}
        Assert.True(project.HasData)
        project.EndPoint = New RasterLayer()
        Assert.Equal(1, project.LayerCount)

        Dim surface As New ShapeDocument With {._minZ = 1, ._maxZ = 5, .FileName = "grid.tin"}
        Dim record As New ModelData2.ModelRecord With {
            .Options = New SurfaceDefaults.EstimateOptions With {.Kind = SurfaceDefaults.SurfaceKind.Tin},
            .ActiveProcessor = New RasterLayer(), .Mode = ModelData2.RenderMode.Surface,
            .PrimaryBuffer = New ShapeDocument With {.adip = New ShapeDocument With {.adiu = surface}}}
        ' Statistics is expected to follow Options.Kind, and Ratio the _maxZ of the surface
        ' reached through PrimaryBuffer.adip.adiu (5 here). FileName stays Nothing although that
        ' surface has a name.
        Assert.Equal(SurfaceDefaults.SurfaceKind.Tin, record.Statistics)
        Assert.Equal(5.0, record.Ratio)
        Assert.Null(record.FileName)
    End Sub

    <Fact>
    Public Sub SavedUpgradeSnoozeUntilIsReadBackByFreshSettings()
        ' My.MySettings is looked up by name through reflection.
        Dim settingsType As Type = GetType(KeyValueStore).Assembly.GetType("My.MySettings")
        ' Up to 65535 minutes taken from the tick count are added, so a value left by an earlier
        ' run is unlikely to equal this one.
        Dim snooze As Date = New Date(2030, 1, 1).AddMinutes(Environment.TickCount And &HFFFF)
        Dim saved As Object = Activator.CreateInstance(settingsType)
        CallByName(saved, "UpgradeSnoozeUntil", CallType.Let, snooze)
        CallByName(saved, "Save", CallType.Method)
        Assert.Equal(snooze, CallByName(Activator.CreateInstance(settingsType), "UpgradeSnoozeUntil", CallType.Get))
    End Sub
End Class
