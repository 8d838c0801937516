Public Class AnnModelForm
    ''' <summary>
    ''' Jagged array: each inner Double array is allocated on its own, so rows may differ in length
    ''' and each stays Nothing until it is assigned.
    ''' </summary>
    Private inputData As Double()()
    Private headers As String()
    Private sampleCount As Integer
    Private inputCount As Integer
    Private layerSizes As Integer()
    Private hiddenCount As Integer
    Private outputCount As Integer
    Private epochCount As Integer
    Private iteration As Integer
    Private learningRate As Double
    Private maxEpochs As Integer
    Private momentum As Double
    Private errors As Double()
    Private currentEpoch As Integer
    ''' <summary>
    ''' Starts False until code sets it, just as every Integer and Double field here starts at zero.
    ''' </summary>
    Private isTraining As Boolean
    Private observed As Double()
    Private predicted As Double()
    Private weights As Double()
    Private minValue As Double
    Private maxValue As Double
End Class
