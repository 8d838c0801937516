' Gives the series settings form a public ShapefileSource field and a private PolyFace field.
Imports System.Windows.Forms.DataVisualization.Charting

Partial Public Class SeriesSettingsForm
    Public _options As ShapefileSource
    Private _polyFace As GeometryStructs.PolyFace
End Class
