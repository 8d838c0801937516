Imports MathNet.Numerics.Distributions
Imports MathNet.Numerics.Statistics
Imports NetTopologySuite.IO
Imports System.Windows.Forms.VisualStyles.VisualStyleElement

''' <summary>
''' Holds only private fields, and no method in this class reads or assigns them, so each keeps its
''' type default.
''' </summary>
Public Class ReprojectionForm2

    ''' <summary>
    ''' OutputName and ExtensionString start as Nothing, and OutputIterator starts at 0.
    ''' </summary>
    Private OutputName As String
    Private OutputIterator As Integer
    Private ExtensionString As String

    ''' <summary>
    ''' Starts False until something sets it.
    ''' </summary>
    Private Removable As Boolean
    Private CalculationWKT As String

    Private IDColumnIndex As Double
    Private OutputColumnIndex As Double

    ''' <summary>
    ''' These and the point bounds below read 0 until assigned.
    ''' </summary>
    Private RangeMin, RangeMax As Double

    Private PointMin, PointMax As Double

End Class
