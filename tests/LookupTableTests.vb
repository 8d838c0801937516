Imports System.Reflection

Public Class LookupTableTests
    Private Shared Sub SetField(target As Object, name As String, value As Object)
        target.GetType().GetField(name, BindingFlags.Instance Or BindingFlags.NonPublic).SetValue(target, value)
    End Sub

    Private Shared Function NewSeries() As ILookupTable
        Dim series As New RasterSeriesFile()
        SetField(series, "times", New List(Of Double) From {0, 10, 20})
        SetField(series, "names", New List(Of String) From {"a", "b", "c"})
        Return series
    End Function

    <Fact>
    Public Sub RasterSeriesFileAnswersLookupsByStepTimeAndName()
        Dim table = NewSeries()
        Assert.Equal("b", table.GetName(1))
        Assert.Equal(1, table.FindIndex(15))
        Assert.Equal(2, table.FindIndex(20))
    End Sub

    <Fact>
    Public Sub RasterSeriesFileFindsNoStepBeforeTheFirst()
        Assert.Equal(-1, NewSeries().FindIndex(-1))
    End Sub

    <Fact>
    Public Sub BufferedSourceFindsNothingWhileNoBufferIsOpen()
        Dim table As ILookupTable = New WaterFlowResult()
        Assert.Equal(-1, table.FindIndex(1.0))
    End Sub
End Class
