''' <summary>
''' This is a plain set of public fields. Nothing checks ranges, so Opacity, Alpha and Precision
''' keep whatever values a caller assigns.
''' </summary>
Public Class PlotStyle

    Public Visible As Boolean
    Public Opacity As Double
    Public Bordered As Boolean
    Public Filled As Boolean
    Public Width As Integer
    Public Height As Integer
    Public LineWidth As Single
    Public Scale As Double
    Public Dashed As Boolean
    Public Order As Integer
    Public Smooth As Boolean
    Public LineColor As System.Drawing.Color
    Public Thickness As Integer
    Public FillColor As System.Drawing.Color
    Public Alpha As Single
    Public Rows As Integer
    Public Columns As Integer
    Public Offset As Double
    Public Spacing As Single
    Public TextColor As System.Drawing.Color
    Public ShowLabels As Boolean
    Public Precision As Integer
    Public Rounded As Boolean
    Public Margin As Integer
    Public Padding As Double
    Public Zoom As Integer

End Class
