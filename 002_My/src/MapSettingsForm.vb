''' <summary>
''' Groups legend display values (colors, fonts, sizes, padding, flags and MapWinGIS interpolation
''' modes) in one structure held by a public field, next to an integer constant set to 2.
''' </summary>
Public Class MapSettingsForm
    ''' <summary>
    ''' LegendStyle is a Structure, so assigning this field copies every member, but the Font
    ''' members are references, so copies share the same Font objects.
    ''' </summary>
    Public LegendSettings As LegendStyle
    Public Structure LegendStyle
        Public TitleColor As System.Drawing.Color
        Public InterpolationMode As MapWinGIS.tkInterpolationMode
        Public ShadeInterpolationMode As MapWinGIS.tkInterpolationMode
        Public ShowLegend As Boolean
        Public LegendMargin As Integer
        Public ShowTitle As Boolean
        Public TitleMaxWidth As Integer
        Public Opacity As Double
        Public MaxEntries As Integer
        Public BarLength As Integer
        Public BarThickness As Integer
        Public Horizontal As Boolean
        Public BarLengthH As Integer
        Public ClassBoxWidth As Integer
        Public ClassBoxHeight As Integer
        ''' <summary>
        ''' Position and Alignment are plain Integers with no range check here, so any value can be
        ''' stored.
        ''' </summary>
        Public Position As Integer
        Public TitleFont As System.Drawing.Font
        Public LabelFont As System.Drawing.Font
        Public TextColor As System.Drawing.Color
        Public BackColor As System.Drawing.Color
        Public BackAlpha As Integer
        Public BorderColor As System.Drawing.Color
        Public BorderWidth As Integer
        Public PaddingLeft As Integer
        Public PaddingTop As Integer
        Public PaddingBottom As Integer
        Public PaddingRight As Integer
        Public ItemSpacing As Integer
        Public Alignment As Integer
    End Structure

    Public Const LegendStyleVersion As Integer = 2

End Class
