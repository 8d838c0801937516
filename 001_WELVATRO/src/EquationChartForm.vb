' Declares a chart form's state as fields only: text and value arrays, named string and numeric
' settings, and two public members that any caller can read or set directly.
Imports MathNet.Numerics
Imports System.Math
Imports System.Windows.Forms.DataVisualization.Charting
Imports System.Windows.Forms.VisualStyles.VisualStyleElement
Public Class EquationChartForm
    ''' <summary>
    ''' The arrays are declared without a size, so each stays Nothing until it is assigned.
    ''' </summary>
    Private firstTexts() As String
    Private secondTexts() As String
    Private firstValues() As Double
    Private secondValues() As Double
    Private campaign() As Double
    Private tp1() As Double
    Private tp2() As Double
    Private orgs As String
    Private objj As String
    Private pars As String
    Private designr As String
    Private prs As String
    Private flcn As String
    Private Evnt As String
    Private Sttn As String
    Private bottm As Double
    Private tpn As Double
    Private stpsize As Double
    Private min_far_range As Double
    Private obsloc As Double
    Private tp2max As Double
    Private End_polynomial_range As Double
    Private auxValue1 As Double
    Private auxValue2 As Double
    ''' <summary>
    ''' Starts as False until something sets it.
    ''' </summary>
    Public IsExportEnabled As Boolean
    Public SelectedIndex As Integer
End Class
