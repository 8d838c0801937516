' Builds a stage–volume table for the project's reaches each time the form is shown, and draws the
' reaches' extent as a map polygon layer on request. On Shown, the reaches are flagged as
' stage–volume active and ComputeAreasBasedOnVolume steps through the last reach's cross sections
' in 0.01 stage steps. At each step it sums the areas of the reaches whose elevation range covers
' that stage and accumulates a water volume. The results go into a DataTable bound to DataGrid and
' back into that reach's TotalWaterVol and WaterLevels. The Show Extent button clears chart series
' "Series2" and fills a named polygon layer with extent shapes. Closing the form clears the active
' flag and reloads settings.
Imports System.Runtime.InteropServices
Imports netDxf
Imports netDxf.Entities
Imports netDxf.Header
Imports System.Windows.Forms.VisualStyles.VisualStyleElement
Imports Microsoft.Web.WebView2.WinForms
Imports System.Windows.Controls
Imports Control = System.Windows.Forms.Control
Imports System.Windows.Forms.DataVisualization.Charting
Imports System.Collections.Concurrent

Public Class VolumeChartForm

    ''' <summary>
    ''' Holds mainWindow.MainSedimentProject, not the window passed to the constructor.
    ''' </summary>
    Private _project As MeshProject
    Private HasEverBeenShown As Integer = 0
    Private Wat_Chart As Boolean
    Private Max_Reach As Double
    Private HasModuleBeenUsed As Boolean
    Private ProjBeforeClosing As String
    Private FirstLaunch As String

    ''' <summary>
    ''' The extent layer is found by this name, so later clicks reuse the same map layer instead of
    ''' adding a new one.
    ''' </summary>
    Private Const STAGE_VOLUME_EXTENT_LAYER As String = "Stage–Volume Extent"
    Public Sub New(mainWindow As MeshProject)
        InitializeComponent()

        ' Awkward for now, but this tool is designed to be singleton, especially since we
        ' need the union functionality.
        _project = mainWindow.MainSedimentProject

        ' Default states
        HasEverBeenShown = 0
        ProjBeforeClosing = ""
        HasModuleBeenUsed = False
    End Sub

    ''' <summary>
    ''' Runs on every showing, so the table is rebuilt each time, and the active flag is set before
    ''' the computation starts.
    ''' </summary>
    Private Sub VolumeChartForm_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        _project.Reaches.StageVolumeIsActive = True
        ComputeAreasBasedOnVolume(_project.Reaches)
    End Sub

    Private Sub ShowExtentButton_Click(sender As Object, e As EventArgs) Handles ShowExtentButton.Click
        DisplayReachesAndAreaOnChart(_project.Reaches)
    End Sub


    ''' <summary>
    ''' Reload re-reads the stored settings, so any unsaved changes to My.Settings made while the
    ''' form was open are dropped.
    ''' </summary>
    Private Sub VolumeChartForm_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        _project.Reaches.StageVolumeIsActive = False
        My.Settings.Reload()
    End Sub

    ''' <summary>
    ''' Reuses the named layer if it exists, otherwise creates a polygon shapefile. Shapes are then
    ''' inserted without clearing the ones already there, so repeated calls append more features.
    ''' </summary>
    Private Sub CreateExtentFromReachesAndVolumes(reaches As List(Of SedimentReachAreaForm))
        If _project Is Nothing Then Return

        Dim extentLayer As MapWinGIS.Shapefile
        Dim extentLayerName As String = STAGE_VOLUME_EXTENT_LAYER

        Dim layerExists As Boolean = My.Globals.MainWindow.MainPluginContainer.GISLayerExists(extentLayerName)
        If layerExists Then
            Dim extentLayerHandle As Integer = My.Globals.MainWindow.MainPluginContainer.GetLayerHandle(extentLayerName)
            extentLayer = My.Globals.MainWindow.MainPluginContainer.GetShapefile(extentLayerHandle)
        Else
            extentLayer = My.Globals.MainWindow.MainPluginContainer.AddShapefileToMap(eShapefileType.Polygon, extentLayerName)
        End If

        Dim features As List(Of MapWinGIS.Shape) = _project.Reaches.GetExtentShapes(reaches)
        For Each feature In features
            extentLayer.EditInsertFeature(feature)
        Next
        ' Fill and outline styling comes from the application state colours and applies to the
        ' whole layer.
        extentLayer.DefaultDrawingOptions.FillColor = My.Globals.MainWindow.MainPluginContainer.AppState.SubAreaControlColor

        extentLayer.DefaultDrawingOptions.FillType = MapWinGIS.tkFillType.ftSolid
        extentLayer.DefaultDrawingOptions.FillTransparency = My.Globals.MainWindow.MainPluginContainer.AppState.SubAreaControlTransparency

        extentLayer.DefaultDrawingOptions.LineOrHatchColor = My.Globals.MainWindow.MainPluginContainer.AppState.TrapLabelColor
        extentLayer.DefaultDrawingOptions.LineWidth = 2

        ' Moves the layer to the top of the map so the extent draws above the other layers.
        My.Globals.MainWindow.MainPluginContainer.SetLayerPositionAtTop(extentLayerName)

        ' Update the GUI if needed
        My.Globals.MainWindow.MainPluginContainer.RefreshView()
    End Sub

    ''' <summary>
    ''' Empties the area series on the chart, then builds or extends the extent layer for the given
    ''' reaches.
    ''' </summary>
    Private Sub DisplayReachesAndAreaOnChart(reaches As List(Of SedimentReachAreaForm))
        Dim chartAreaWater = AreaChart.Series("Series2")
        chartAreaWater.Points.Clear()
        chartAreaWater.BorderDashStyle = DataVisualization.Charting.ChartDashStyle.Solid

        Dim polys As List(Of List(Of MapWinGIS.Point)) = _project.Reaches.GetExtentPoly(reaches)

        CreateExtentFromReachesAndVolumes(reaches)
    End Sub

    ''' <summary>
    ''' The last reach in the list drives the stage steps and receives the volume results. An empty
    ''' list throws here.
    ''' </summary>
    Private Sub ComputeAreasBasedOnVolume(reaches As List(Of SedimentReachAreaForm))
        Dim processReach As SedimentReachAreaForm = reaches(reaches.Count - 1)

        Dim dt As New DataTable()

        dt.Columns.Add(New DataColumn("Stage"))

        Dim rowT As New List(Of Object)
        rowT.Add("Stage")
        ' Maps each reach name to its table column index, starting at 1 because column 0 is Stage.
        ' A repeated name is skipped, so it gets no extra column.
        Dim reachesMap As New Dictionary(Of String, Integer)

        For i = 0 To reaches.Count - 1
            Dim area As SedimentReachAreaForm = reaches(i)
            'Checks if area has already been added
            If reachesMap.ContainsKey(area.Name) Then
                Debug.Print("Skipped " + area.Name)
                Continue For
            End If

            reachesMap.Add(area.Name, reachesMap.Count + 1)
            ' Columns are titled by ID but located through the name map at the row-fill step.
            dt.Columns.Add(New DataColumn("Area " & area.ID))
            rowT.Add(area.ID)
        Next
        dt.Columns.Add(New DataColumn("Total Area"))
        dt.Columns.Add(New DataColumn("Water Volume"))

        ' The header-like first row is added as an ordinary data row ahead of the numeric rows.
        rowT.Add("Total " & processReach.ID)
        rowT.Add("Total " & processReach.ID)

        dt.Rows.Add(rowT.ToArray)

        Dim Area_of_polygon As Double = -1

        Dim totalArea As Double = 0
        Dim currentArea As Double = 0

        ' Starts from the reach's stored TotalWaterVol and writes back to it later, so each
        ' showing keeps accumulating from the previous result.
        Dim cumulativeWaterVol = processReach.TotalWaterVol
        Dim waterVol As Double = 0
        Dim aggregateVol As Double = 0
        Dim builtAreaLevels As Double = 0

        Dim chartXArea As Double = 0
        Dim chartYNormalArea As Double = 0

        Dim skipped As Integer = 0

        Dim elevDifferenceData As Double = 0

        Dim builtAreaLevelDifference As Double = 0



        DataGrid.DataSource = dt

        ' Walks consecutive pairs of cross sections. With fewer than two volumes, no numeric rows
        ' are produced.
        For i = 0 To processReach.Volumes.Count - 2
            Dim currentVolumeData As SedimentCrossSectionForm = processReach.Volumes(i)
            Dim nextVolumeData As SedimentCrossSectionForm = processReach.Volumes(i + 1)

            elevDifferenceData = nextVolumeData.DepthoffNormalPool - currentVolumeData.DepthoffNormalPool

            ' A pair with equal depths is skipped because the volume formula divides by this
            ' difference.
            If elevDifferenceData = 0.0 Then
                aggregateVol += Double.NaN
                Continue For
            End If
            Dim currentDepth = currentVolumeData.DepthoffNormalPool
            Dim increment = 0.01
            ' Steps j by 0.01 from the current depth up to just below the next depth. For example,
            ' depths 100.00 and 100.05 give j = 100.00 through 100.04, which is five levels.
            For j = currentDepth To nextVolumeData.DepthoffNormalPool - increment Step increment
                ' New Object(n) has n+1 slots: Stage plus one per distinct reach. Total area and
                ' volume are appended with Add, so the row length matches the column count.
                Dim row As New List(Of Object)(New Object(reachesMap.Count) {})


                'Set NaN so that it doesn't mess up graph
                If builtAreaLevels < processReach.StartElevation Then
                    chartXArea = Double.NaN
                Else
                    chartXArea = processReach.TotalAreas(skipped)
                    skipped += 1
                End If
                row(0) = j

                'aggregateVol is set to 0 at the end of this nestled loop
                builtAreaLevels = j

                'Reset Area_of_polygon every loop
                Area_of_polygon = -1

                'Find if building area is withing any polys
                For k = 0 To reaches.Count - 1
                    Dim reach As SedimentReachAreaForm = reaches(k)
                    ' Only reaches whose elevation range contains j fill their cell; the others
                    ' stay empty.
                    If j >= reach.MinElevation And j <= reach.MaxElevation Then

                        'Second if checks if water intersects reach
                        Dim areaIndex As Integer = CInt((builtAreaLevels - reach.MinElevation) / increment)
                        If reach.TotalAreas.Count > areaIndex Then
                            ' TotalAreas holds one area per step up from the reach's lowest stage.
                            ' If the check fails, currentArea keeps the value from the previous
                            ' level.
                            currentArea = reach.TotalAreas(areaIndex)

                        End If

                        ' -1 means no reach has covered this stage yet. The first covering reach
                        ' sets the sum and later ones add to it, so areas of 50 and 30 give 80.
                        If Area_of_polygon = -1 Then
                            Area_of_polygon = currentArea
                        Else
                            Area_of_polygon = Area_of_polygon + currentArea
                        End If

                        ' Reaches sharing a name write to the same column, so the last one in list
                        ' order wins.
                        row(reachesMap(reach.Name)) = currentArea

                    End If

                Next
                builtAreaLevelDifference = builtAreaLevels - processReach.StartElevation
                'Set Area_of_polygon to 0 if it's -1
                If i = 0 AndAlso builtAreaLevelDifference < currentVolumeData.DepthoffNormalPool AndAlso
                    Area_of_polygon = -1 Then
                    Area_of_polygon = 0
                End If

                'This means that previous area levels did not exist
                'Since it is set with every iteration of the outer i loop
                If Area_of_polygon = -1 Then
                    Continue For
                End If

                aggregateVol = 0

                'Compute volume for aggregate areas in each cross section (volume)
                'The areas are found linearly in the for loop below
                totalArea += Area_of_polygon

                If currentVolumeData.VolIncrement <> 0 Then
                    Dim elevDifferenceRel As Double = j - currentVolumeData.DepthoffNormalPool

                    ' Combines a base term with a triangular term growing with the square of the
                    ' height above the section. For example, area 10, VolIncrement 20, pair
                    ' difference 1 and j 0.5 above: 200 + 0.5 × 10 × 0.5 / 2 = 201.25.
                    waterVol = (Area_of_polygon * currentVolumeData.VolIncrement) + (elevDifferenceRel * ((currentVolumeData.VolIncrement - Area_of_polygon) / elevDifferenceData) * elevDifferenceRel / 2)
                    aggregateVol += waterVol


                    chartYNormalArea = totalArea
                    cumulativeWaterVol += aggregateVol

                    ' WaterLevels is indexed by the rounded cumulative volume (1234.6 becomes
                    ' 1235). An index past the end is appended at the end rather than at that
                    ' index, while an existing slot is overwritten.
                    If CInt(cumulativeWaterVol) >= processReach.WaterLevels.Count Then
                        processReach.WaterLevels.Add(builtAreaLevels)
                    Else
                        processReach.WaterLevels(CInt(cumulativeWaterVol)) = builtAreaLevels
                    End If
                Else
                    ' With no volume increment, the summed area itself is added to the cumulative
                    ' volume.
                    cumulativeWaterVol += Area_of_polygon
                End If

                Debug.Print(cumulativeWaterVol & " " & builtAreaLevels)
                ' Written on every emitted row, so the stored value ends as the volume at the last
                ' stage.
                processReach.TotalWaterVol = cumulativeWaterVol

                row.Add(totalArea)
                row.Add(cumulativeWaterVol)

                'Incase an api is being called that uses the DataTable instead of the
                'Area custom object
                dt.Rows.Add(row.ToArray)
            Next

            aggregateVol = 0
        Next

    End Sub
End Class
