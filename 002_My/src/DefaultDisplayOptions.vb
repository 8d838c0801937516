''' <summary>
''' Display settings for titles, labels, grid lines, padding, margins and axis ticks are held in
''' Shared properties, so the whole process reads and writes one set without creating an instance,
''' and the class cannot be inherited. Private constants give a padding of 8 and a spacing of 4, and
''' Current exposes a DisplayOptions read-only.
''' </summary>
Public NotInheritable Class DefaultDisplayOptions
    Private Const DefaultPadding As Integer = 8
    Private Const DefaultSpacing As Integer = 4

    Private Shared currentOptions As DisplayOptions

    Public Shared ReadOnly Property Current As DisplayOptions
    Public Shared Property LabelMode As LineOrientation
    Public Shared Property LabelAlignment As AxisLabelAlignment
    Public Shared Property Spacing As Integer
    Public Shared Property TitleFont As Font
    Public Shared Property LabelFont As Font
    Public Shared Property TitleColor As Color
    Public Shared Property LabelColor As Color
    Public Shared Property LineWidth As Integer
    Public Shared Property GridColor As Color
    Public Shared Property Margin As Integer
    Public Shared Property PaddingLeft As Integer
    Public Shared Property PaddingTop As Integer
    Public Shared Property PaddingRight As Integer
    Public Shared Property PaddingBottom As Integer
    Public Shared Property TickLength As Integer
    Public Shared Property TickCount As Integer
End Class
