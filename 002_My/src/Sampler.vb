''' <summary>
''' Declares the class's state only: X and Y value arrays, two index arrays with sizes, minimum and
''' maximum values, buffers with a position, three sums, a transform handler, five history lists, a
''' random generator and three public constants.
''' </summary>
Public Class Sampler

    Private valuesX As Double()
    Private valuesY As Double()
    Private indexA As Integer()
    Private indexB As Integer()
    Private sizeA As Integer
    Private sizeB As Integer
    ''' <summary>
    ''' Starts as False until assigned, just as the numeric fields start at zero and the arrays as
    ''' Nothing.
    ''' </summary>
    Private initialized As Boolean
    Private minX As Double
    Private maxX As Double
    Private minY As Double
    Private maxY As Double
    Private bufferX As Double()
    Private bufferY As Double()
    Private position As Integer
    Private sumA As Double
    Private sumB As Double
    Private sumC As Double
    Private transform As PointTransformHandler
    ''' <summary>
    ''' ReadOnly fixes only which list each history field refers to; the lists' contents can still
    ''' change.
    ''' </summary>
    Private ReadOnly historyX As List(Of Double)
    Private ReadOnly historyY As List(Of Double)
    Private ReadOnly historyZ As List(Of Double)
    Private ReadOnly historyW As List(Of Double)
    Private ReadOnly historyIndex As List(Of Integer)
    ''' <summary>
    ''' On .NET Framework, Random instances created close together with the default time-based seed
    ''' can produce identical sequences.
    ''' </summary>
    Private ReadOnly generator As Random
    Public Const DefaultSize As Integer = 256
    Public Const Depth As Integer = 24
    Public Const Rate As Double = 0.2

End Class
