' Declares the state of a partial form class: upstream and downstream file paths and data series,
' a delay search range with its best value, a time window, and playback flags, with a Windows
' Forms chart vertical line annotation.
Imports sc = System.Drawing.Color
Imports sdi = System.Drawing.Image
Imports sdp = System.Drawing.Point
Imports sds = System.Drawing.Size
Imports swf = System.Windows.Forms
Imports vbm = System.Windows.Forms.MessageBox

Public Class LagEstimateForm

    Public Session As WaterSurfaceForm

    ''' <summary>
    ''' Four distinct integer constants, 0 through 3, one per series field declared below.
    ''' </summary>
    Private Const SeriesUp As Integer = 0
    Private Const SeriesDown As Integer = 1
    Private Const SeriesRouted As Integer = 2
    Private Const SeriesLagged As Integer = 3

    Private upPath, downPath As String
    Private upSeries, downSeries, routedSeries, laggedSeries As DataSeries
    Private delayMin, delayMax, delayStep, delayBest As Double
    Private delayFound As Boolean
    Private timeStart, timeEnd, timeStep As Double

    Private isPlaying As Boolean
    Private isLooping As Boolean
    Private timeFormat As String
    Private currentTime, maxTime As Double
    Private timeLine As swf.DataVisualization.Charting.VerticalLineAnnotation
    Private isLoading As Boolean

End Class
