''' <summary>
''' Declares only private state for a form: grid row and column counts, input and output paths, five
''' string arrays each paired with an integer index, a chosen method and variable, a three-level
''' results array, iteration and population sizes, two pairs of bounds, parameter names with a
''' count, and three scores.
''' </summary>
Public Class SedimentEstimatorForm

    Private rowCount As Integer
    Private columnCount As Integer
    Private inputPath As String
    Private firstValues As String()
    Private secondValues As String()
    Private thirdValues As String()
    Private selectedMethod As String
    Private selectedVariable As String
    Private firstIndex As Integer
    Private secondIndex As Integer
    Private thirdIndex As Integer
    Private indices As Integer()
    ''' <summary>
    ''' Jagged, so each level is its own array and inner lengths may differ; like the other array
    ''' fields it stays Nothing until assigned.
    ''' </summary>
    Private results As Double()()()
    Private iterationCount As Integer
    Private populationSize As Integer
    Private outputPath As String
    Private lowerBound As Double
    Private higherBound As Double
    Private lowerAValue As Double
    Private higherAValue As Double
    Private parameterNames As String()
    Private parameterCount As Integer
    Private fourthValues As String()
    Private fifthValues As String()
    Private fourthIndex As Integer
    Private fifthIndex As Integer
    Private firstScore As Double
    Private secondScore As Double
    Private thirdScore As Double

End Class
