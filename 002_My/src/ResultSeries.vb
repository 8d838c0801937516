''' <summary>
''' Defines two plain data holders. ResultSeries is a labelled x/y series with a count, time range,
''' value extremes, total, scale, units, flags, and text, multiplier and offset fields. SummaryBlock
''' groups depth, velocity, flow and elevation arrays with an integer cell array, coordinates, a
''' step and a title.
''' </summary>
Public Class ResultSeries
    Public Index As Integer
    Public Label As String
    Public Xs() As Double, Ys() As Double
    Public Count As Integer

    Public StartTime As Double
    Public EndTime As Double
    Public MinValue As Double
    Public MaxValue As Double
    Public Total As Double
    Public Scale As Double

    Public Units As String

    Public IsSelected As Boolean
    Public IsHidden As Boolean

    Public Description, Source As String
    Public Order As Integer
    Public Category, Tag As String
    Public Multiplier, Offset As Double
    Public Prefix, Suffix As String
    Public IsEnabled As Boolean
    Public Kind As String

End Class

Public Class SummaryBlock
    Public Depths() As Double
    Public Velocities() As Double
    Public Flows() As Double
    Public Elevations() As Double

    Public Cells() As Integer
    Public IsFinal As Boolean

    Public XCoords() As Double
    Public YCoords() As Double

    Public [Step] As Integer
    Public Title As String

End Class
