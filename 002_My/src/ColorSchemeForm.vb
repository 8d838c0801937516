' Declares the form's public state as fields with no behavior of their own: two integers, a color
' DataTable, predefined and grid scheme objects, a scheme name and flags.
Imports System.Drawing.Drawing2D
Imports System.Drawing.Text
Imports MapWinGIS
Imports MathNet.Numerics.Random
Imports Triangle.Geometry

Public Class ColorSchemeForm
    Public StartDraw As Integer
    Public EndDraw As Integer

    Public ColorTable As DataTable

    Public PredefinedScheme As PredefinedColorScheme
    Public GridScheme As GridColorScheme
    Public SchemeName As String

    Public SchemeApplied As Boolean
    Dim isLoading As Boolean
    Dim schemeNames As String()

End Class
