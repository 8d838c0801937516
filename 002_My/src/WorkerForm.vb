' Partial form part storing private run settings: file paths, a rill flag, grid size and numeric
' parameters.
Imports MapWinGIS

Partial Public Class WorkerForm
    Private txtFile As String
    Private bUseRills As Boolean
    Private dVariableness As Double
    ''' <summary>
    ''' A String path here, unlike the Integer of the same name in ShapefileForm.
    ''' </summary>
    Private indexFile As String
    Private gridHeight As Double
    Private gridWidth As Double
    Private M As Double
    Private p As Double
    Private W As Double
    Private Wc As Double
End Class
