''' <summary>
''' Shared chart drawing state: scale, offset, margins, zoom, pan and rotation, a value range with
''' grid and tick spacing, twenty-six Single data series with labels and timestamps, and summary
''' figures. Every form sees the same values.
''' </summary>
Module ChartData
    Public Property BaseValue As Double
    Public Property ScaleX As Single
    Public Property ScaleY As Single
    Public Property OffsetX As Single
    Public Property OffsetY As Single
    Public Property MarginLeft As Single
    Public Property MarginTop As Single
    Public Property MarginRight As Single
    Public Property MarginBottom As Single
    Public Property LineWidth As Single
    Public Property PointSize As Single
    Public Property GridStep As Single
    Public Property MinValue As Single
    Public Property MaxValue As Single
    Public Property RangeValue As Single
    Public Property TickSpacing As Single
    Public Property ZoomLevel As Single
    Public Property PanX As Single
    Public Property PanY As Single
    Public Property Rotation As Single
    ''' <summary>
    ''' Each series is Nothing until assigned. Arrays are reference types, so writing one element
    ''' changes the stored array itself.
    ''' </summary>
    Public Property SeriesA As Single()
    Public Property SeriesB As Single()
    Public Property SeriesC As Single()
    Public Property SeriesD As Single()
    Public Property SeriesE As Single()
    Public Property SeriesF As Single()
    Public Property SeriesG As Single()
    Public Property SeriesH As Single()
    Public Property SeriesI As Single()
    Public Property SeriesJ As Single()
    Public Property SeriesK As Single()
    Public Property SeriesL As Single()
    Public Property SeriesM As Single()
    Public Property SeriesN As Single()
    Public Property SeriesO As Single()
    Public Property SeriesP As Single()
    Public Property SeriesQ As Single()
    Public Property Labels As String()
    Public Property SeriesR As Single()
    Public Property SeriesS As Single()
    Public Property SeriesT As Single()
    Public Property SeriesU As Single()
    Public Property SeriesV As Single()
    Public Property SeriesW As Single()
    Public Property SeriesX As Single()
    Public Property SeriesY As Single()
    Public Property SeriesZ As Single()
    ''' <summary>
    ''' No shared length is enforced here between Labels, Timestamps and the series.
    ''' </summary>
    Public Property Timestamps As Double()
    ''' <summary>
    ''' Average, SampleCount and Total are stored separately, and none of them is computed from the
    ''' others in this module.
    ''' </summary>
    Public Property Average As Double
    Public Property SampleCount As Long
    Public Property Total As Double

End Module
