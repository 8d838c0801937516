' Holds form-level state with no logic of its own: an array of TinMesh values, input and output
' paths, minimum and maximum X and Y, cell sizes, an origin, extent and step per axis, coordinate
' and layer arrays, column and row index arrays, arrays of elevations, depths, areas and volumes,
' and Boolean flags.
Partial Class MainForm26

    Private meshes As GeometryStructs.TinMesh()
    Private inputPath As String
    Private xMin As Double
    Private yMin As Double
    Private xMax As Double
    Private yMax As Double
    Private cellSizeX As Double
    Private cellSizeY As Double
    Private isRunning As Boolean
    Private outputPath As String
    Private originX As Double
    Private originY As Double
    Private extentX As Double
    Private extentY As Double
    Private stepX As Double
    Private stepY As Double
    Private xValues As Double()
    Private yValues As Double()
    Private layerNames As String()
    Private layerPaths As String()
    Private statusMessage As String
    Private cancelRequested As Boolean
    Private hasResult As Boolean
    Private columnIndices As Integer()
    Private rowIndices As Integer()
    Private elevations As Double()
    Private depths As Double()
    Private areas As Double()
    Private volumes As Double()
    Private exportEnabled As Boolean

End Class
