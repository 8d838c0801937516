''' <summary>
''' Holds form-level state only: a source path, six Double parameters, column names, six Double
''' arrays, output path, mode and unit strings, a scale factor, and running and cancel flags, all
''' starting at their defaults of Nothing, zero or False.
''' </summary>
Public Class StatisticsForm

    Dim sourcePath As String
    Dim firstParameter As Double
    Dim secondParameter As Double
    Dim thirdParameter As Double
    Dim fourthParameter As Double
    Dim fifthParameter As Double
    Dim sixthParameter As Double
    Dim columnNames() As String
    Dim firstSeries() As Double
    Dim secondSeries() As Double
    Dim thirdSeries() As Double
    Dim fourthSeries() As Double
    Dim fifthSeries() As Double
    Dim sixthSeries() As Double

    Dim outputPath As String
    Dim selectedMode As String
    Dim isRunning As Boolean
    Dim unitName As String
    Dim cancelRequested As Boolean
    Dim scaleFactor As Double


End Class
