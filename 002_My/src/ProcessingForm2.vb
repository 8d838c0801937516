''' <summary>
''' Windows form that declares only private state: Hdf5Interop project data and a dataset list, step
''' counters held as Double, a lower and upper value, input and output paths, a ShapeDocument, and
''' flags for running, cancelling, overwriting, clipping and changes.
''' </summary>
Public Class ProcessingForm2
    Inherits Form

    Private projectInfo As Hdf5Interop.ProjectData
    Private datasetList As List(Of Hdf5Interop.DatasetInfo)
    Private currentStep As Double
    Private layerIndex As Integer
    Private totalSteps As Double
    Private scaleFactor As Double
    Private enableForm As Boolean
    Private isRunning As Boolean
    Private lowerValue As Double
    Private upperValue As Double
    Private outputPath As String
    Private useManning As Boolean
    Private currentDocument As ShapeDocument
    Private inputPath As String
    Private overwriteOutput As Boolean
    Private clipToBoundary As Boolean
    Private isCancelled As Boolean
    Private layerName As String
    Private fileExtension As String
    Private hasChanged As Boolean

End Class
