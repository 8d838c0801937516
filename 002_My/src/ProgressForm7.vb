' Declares a class holding a public Title string and two private fields, one of them untyped.
Imports System.Windows.Forms.DataVisualization
Imports NetTopologySuite.Geometries
Imports MathNet.Numerics.Interpolation
Imports System.Numerics
Imports Ookii.Dialogs.WinForms
Imports NetTopologySuite.Operation.Buffer

Public Class ProgressForm7
    Public Title As String
    ''' <summary>
    ''' Dim at class level makes the field Private, and As Object allows any value.
    ''' </summary>
    Dim sairplace As Object
    Dim cq As String

End Class
