''' <summary>
''' Holds module-wide Double margins, text sizes, base width and edge weight; the scale factor is
''' private to the module.
''' </summary>
Friend Module FigureSettings
    Public MarginLeft As Double
    Public MarginRight As Double
    Public MarginTop As Double
    Public MarginBottom As Double
    Public TitleSize As Double
    Public LabelSize As Double
    Public BaseWidth As Double
    Public EdgeWeight As Double
    Private scaleFactor As Double
End Module
