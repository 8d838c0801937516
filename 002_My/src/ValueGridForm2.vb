' Stores a TinMesh, an amount and an integer step in public fields, plus three private Double
' arrays.
Imports System.Windows.Forms
Imports System.Windows.Forms.DataVisualization.Charting

Public Class ValueGridForm2

    Public Mesh As GeometryStructs.TinMesh
    Public Amount As Double
    ''' <summary>
    ''' The brackets escape the Step keyword, so callers refer to this field as [Step] or .Step.
    ''' </summary>
    Public [Step] As Integer

    Dim firstValues() As Double
    Dim secondValues() As Double
    Dim thirdValues() As Double

End Class
