''' <summary>
''' Declares only private fields, with no methods: a string list, a list of doubles, two indices, a
''' scale, flags, a path and a step.
''' </summary>
Public Class RasterTimeSeriesForm

    'List of available rasters.
    Private Rasters As List(Of String)
    Private Timeseries As List(Of Double)
    Private TimeIndex As Integer, LandUseIndex As Integer
    Private zscale As Double
    Private LoadTsToMemory As Boolean
    Private GroupID As Integer
    Private Path As String
    Private RunningOnStartup As Boolean
    Private DeltaT As Double

End Class
