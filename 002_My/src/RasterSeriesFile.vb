Partial Public Class RasterSeriesFile
    Inherits ModelElement

    ''' <summary>
    ''' A Const is compiled into referencing code, so other assemblies need rebuilding after a
    ''' change.
    ''' </summary>
    Public Const FormatHeader As String = "STEGIS Raster Series 1"
    Private ReadOnly times As List(Of Double)
    Private ReadOnly names As List(Of String)
    Private ReadOnly bandIndices As List(Of Integer)
End Class
