''' <summary>
''' Auto-properties start at their type defaults (0, Nothing, Color.Empty) until assigned. Each
''' instance gets its own copy, unlike the shared settings in DefaultDisplayOptions.
''' </summary>
Public Class DisplayOptions
    Public Property LabelMode As LineOrientation
    Public Property LabelAlignment As AxisLabelAlignment
    Public Property Spacing As Integer
    ''' <summary>
    ''' Fonts are held only by reference; nothing here creates or disposes them, so whoever assigns
    ''' a Font keeps charge of its lifetime.
    ''' </summary>
    Public Property TitleFont As Font
    Public Property LabelFont As Font
    Public Property TitleColor As Color
    Public Property LabelColor As Color
    Public Property LineWidth As Integer
    Public Property GridColor As Color
    Public Property Margin As Integer
    Public Property PaddingLeft As Integer
    Public Property PaddingTop As Integer
    Public Property PaddingRight As Integer
    Public Property PaddingBottom As Integer
    Public Property TickLength As Integer
    Public Property TickCount As Integer

    ''' <summary>
    ''' Assigning Nothing to an enum field yields its zero value, so these Nothing initializers
    ''' leave the same value as no initializer at all.
    ''' </summary>
    Private labelModeValue As LineOrientation = Nothing
    Private labelAlignmentValue As AxisLabelAlignment = Nothing
    Private spacingValue As Integer = 4
    Private titleFontValue As Font = Nothing
    Private labelFontValue As Font = Nothing
    ''' <summary>
    ''' For the Color structure, Nothing gives the default value, which equals Color.Empty and
    ''' reports IsEmpty as True.
    ''' </summary>
    Private titleColorValue As Color = Nothing
    Private labelColorValue As Color = Nothing
    Private lineWidthValue As Integer = 4
    Private gridColorValue As Color = Nothing
    Private marginValue As Integer = 6
    Private paddingLeftValue As Integer = 10
    Private paddingTopValue As Integer = 8
    Private paddingRightValue As Integer = 30
    Private paddingBottomValue As Integer = 14
    Private tickLengthValue As Integer = 5
    Private tickCountValue As Integer = 6
End Class
