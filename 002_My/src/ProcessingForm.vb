' Gathers the state of one processing run as plain fields. These are the input, output and source
' paths with a folder and file format, the lower and upper X, Y and Z bounds, layer names with
' parallel-looking value, low, high and step arrays, and run flags with status text, error text
' and a progress number. Nothing in this part reads or writes them, so any order of use is set by
' the other parts of the partial class.
Partial Public Class ProcessingForm

    Private _sourcePath As String
    Private _minX As Double
    Private _maxX As Double
    Private _minY As Double
    Private _maxY As Double
    Private _minZ As Double
    Private _maxZ As Double
    Private _layerNames As String()
    Private _xValues As Double()
    Private _yValues As Double()
    Private _zValues As Double()
    Private _lowValues As Double()
    Private _highValues As Double()
    Private _stepValues As Double()
    Private _inputFile As String
    Private _outputFile As String
    Private _outputFolder As String
    Private _fileFormat As String
    Private _isRunning As Boolean
    Private _statusText As String
    Private _errorText As String
    Private _isCancelled As Boolean
    Private _isCompleted As Boolean
    Private _progress As Double

End Class
