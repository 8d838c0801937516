''' <summary>
''' One reach of the sediment project. The user types its stage–area table, one row per stage:
''' the stage as depth off the normal pool, the volume increment and the area. OK adds the reach to
''' the project's Reaches.
''' </summary>
Public Class SedimentReachAreaForm

    Private ReadOnly _project As MeshProject

    Public ID As Integer
    Public Volumes As New List(Of SedimentCrossSectionForm)
    ''' <summary>
    ''' The area at every 0.01 step from the lowest stage up, found linearly between the rows.
    ''' </summary>
    Public TotalAreas As New List(Of Double)
    Public WaterLevels As New List(Of Double)
    Public TotalWaterVol As Double
    Public StartElevation, MinElevation, MaxElevation As Double
    ''' <summary>
    ''' The reach's polygon on the map; Nothing when the reach was given without one.
    ''' </summary>
    Public Extent As MapWinGIS.Shape

    Public Sub New(project As MeshProject, extent As MapWinGIS.Shape)
        InitializeComponent()
        _project = project
        Me.Extent = extent
        ID = project.Reaches.Count + 1
        Name = "Reach " & ID
        Text = Name
    End Sub

    Private Sub OkButton_Click(sender As Object, e As EventArgs) Handles OkButton.Click
        Dim areas As New List(Of Double)
        For Each row As DataGridViewRow In AreaGrid.Rows
            If row.IsNewRow Then Continue For
            Volumes.Add(New SedimentCrossSectionForm With {.DepthoffNormalPool = CDbl(row.Cells(0).Value), .VolIncrement = CDbl(row.Cells(1).Value)})
            areas.Add(CDbl(row.Cells(2).Value))
        Next
        For k = 1 To Volumes.Count - 1
            Dim steps As Integer = CInt((Volumes(k).DepthoffNormalPool - Volumes(k - 1).DepthoffNormalPool) / 0.01)
            For s = 0 To steps - 1
                TotalAreas.Add(areas(k - 1) + (areas(k) - areas(k - 1)) * s / steps)
            Next
        Next
        TotalAreas.Add(areas(areas.Count - 1))
        MinElevation = Volumes(0).DepthoffNormalPool
        MaxElevation = Volumes(Volumes.Count - 1).DepthoffNormalPool
        StartElevation = MinElevation
        _project.Reaches.Add(Me)
        DialogResult = DialogResult.OK
    End Sub

End Class
