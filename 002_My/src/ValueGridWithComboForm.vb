' Stores a TinMesh, an amount and an integer step in public fields, plus three private Double
' arrays.
Imports System.Windows.Forms
Imports System.Windows.Forms.DataVisualization.Charting

Public Class ValueGridWithComboForm

    Public Mesh As GeometryStructs.TinMesh
    Public Amount As Double
    Public [Step] As Integer

    ''' <summary>
    ''' These arrays are declared without bounds, so each stays Nothing until an array is assigned
    ''' to it.
    ''' </summary>
    Dim firstValues() As Double
    Dim secondValues() As Double
    Dim thirdValues() As Double

End Class
