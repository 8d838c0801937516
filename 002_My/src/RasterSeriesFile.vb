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

    ''' <summary>
    ''' The time of step sender.
    ''' </summary>
    Public Overrides Function GetValue(sender As Integer) As Double
        Return times(sender)
    End Function

    Public Overrides Function ReadName(sender As Integer) As String
        Return names(sender)
    End Function

    ''' <summary>
    ''' The number of steps in the series; sender is not used.
    ''' </summary>
    Public Overrides Function ReadCount(sender As Integer) As Integer
        Return times.Count
    End Function

    ''' <summary>
    ''' The last step whose time is at or before value, or -1 when value lies before the first step.
    ''' </summary>
    Public Overrides Function FindIndex(value As Double) As Integer
        Return times.FindLastIndex(Function(t) t <= value)
    End Function
End Class
