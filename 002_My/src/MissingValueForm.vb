' Form storing source and result time series as parallel Double arrays, plus an Integer index
' array.
Imports Microsoft.VisualBasic.FileIO
Imports WELVATRO.ModRHHFit
Imports WELVATRO.NonlinearRegression

Public Class MissingValueForm
    Dim sourceTimes() As Double
    Dim sourceValues() As Double
    Dim resultTimes() As Double
    Dim resultValues() As Double
    Dim missingIndices() As Integer


End Class
