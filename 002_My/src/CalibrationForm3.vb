' Holds the private state of one form class as fields (jagged integer tables, chart labels, area
' and mass totals, a MapWinGIS shape and flags) and has no logic of its own.
Imports System.Windows.Forms.DataVisualization
Imports System.Math
Imports MathNet.Numerics.LinearRegression
Imports MathNet.Numerics
Imports MapWinGIS

Public Class CalibrationForm3
    ''' <summary>
    ''' ReadOnly, so this can be set only in its declaration or in a constructor, and it stays fixed
    ''' afterwards.
    ''' </summary>
    Private ReadOnly StartupPath As String
    Private IsUpdatingComboBox As Boolean = False
    Private URMinfo As String

    'Channel module's definition

    Private CHRowNumber As Integer()
    ''' <summary>
    ''' These are jagged arrays, so each inner row is a separate array whose length may differ from
    ''' the others.
    ''' </summary>
    Private CHAbove As Integer()()
    Private CHBelow As Integer()()
    Private xValues As String()
    Private ChartArea0 As String
    Private DepositionArea As Double
    Private ErosionArea As Double
    Private NetTransportArea As Double
    Private NetTransportMass As Double
    Private totalDepositionMass As Double
    Private totalErosionMass As Double
    Private bedType As Boolean
    Private RiverCompDir As String
    Private countT As Integer
    Private subBasin As Shape
    ''' <summary>
    ''' The parentheses after the name make these Double arrays, and they stay Nothing until
    ''' assigned.
    ''' </summary>
    Private getXfid() As Double
    Private getYfid() As Double
    Private VolumeFactor As Integer
    Private PrintCharts As String
    Private StatusText As String

    Private bedShow As Boolean
    Private theBd As Double
    Private SetBedratio As Double
    Private theMinBd As Double
    Private theMaxBd As Double
    Private clrs As String
    Private resetAxis As Boolean
    Private hasTotal As Boolean
    Private seriesLg As String
End Class
