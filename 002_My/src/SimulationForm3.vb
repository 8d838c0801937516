' Holds the state of a simulation form, declared as fields only: a run-completion signal, a
' running flag, run settings, model input, a list of mesh solvers, jagged schema elements,
' parallel-loop options, and many working arrays, tables, data sets and shapes. Two small value
' types, a legend entry and a cell position, are declared alongside them. No methods appear, so
' the fields set no call order of their own. The public fields can be read and written from
' outside the class.
Imports System.Threading
Imports MapWinGIS

Public Class SimulationForm3
    ''' <summary>
    ''' A ManualResetEventSlim stays signaled after Set until Reset is called, so it releases every
    ''' waiting thread, not just one. It is Nothing until something assigns it.
    ''' </summary>
    Public _runCompleteEvent As ManualResetEventSlim
    ''' <summary>
    ''' As a Structure, a LegendEntry is copied when assigned or passed by value. Changing a field
    ''' of such a copy leaves the original entry unchanged.
    ''' </summary>
    Public Structure LegendEntry
        Public Name As String
        Public Color As Color
        Public Index As Integer
    End Structure
    ''' <summary>
    ''' A default CellPosition holds row 0 and column 0. It cannot be told apart from a real cell at
    ''' the first row and column.
    ''' </summary>
    Public Structure CellPosition
        Public Row As Integer
        Public Column As Integer
    End Structure
    Public _isRunning As Boolean
    Public _runSettings As ResultsFile
    Private _modelInput As ModelInput
    ''' <summary>
    ''' In a jagged array each inner array is sized on its own, so inner lengths can differ. An
    ''' outer slot stays Nothing until its own inner array is assigned.
    ''' </summary>
    Public _schemaElements()() As SolverSchema.SchemaElement
    Public _runFolder As String

    ''' <summary>
    ''' The list is declared without New, so it is Nothing until assigned.
    ''' </summary>
    Private _meshSolvers As List(Of MeshSolver)

    ''' <summary>
    ''' Being ReadOnly, this field can be assigned only here or in a constructor. With no
    ''' initializer it stays Nothing unless a constructor sets it.
    ''' </summary>
    Private ReadOnly _text1 As String

    Private _index1 As Integer

    Private _text2 As String


    Private _option1 As Boolean

    Private _faceRecord As GeometryRecords.FaceRecord
    Private _value1 As Double

    Private _ticks As Long

    Private _value2 As Double
    Private _value3 As Double
    Private _option2 As Boolean
    Private _index2 As Integer
    ''' <summary>
    ''' ParallelOptions carries settings for Parallel loops, such as the maximum degree of
    ''' parallelism and a cancellation token. Because the field is public, those settings can be
    ''' changed from outside the class.
    ''' </summary>
    Public _parallelOptions As ParallelOptions
    Private _index3, _index4 As Integer
    ''' <summary>
    ''' This ReadOnly Integer has no initializer, so it stays 0 unless a constructor assigns it.
    ''' </summary>
    Private ReadOnly _index5 As Integer

    Private _option3 As Boolean
    Private _text3 As String
    Private _index6 As Integer

    Private _activeGrid As DataGridView
    Private _activeComboColumn As DataGridViewComboBoxColumn
    Private _option4 As Boolean

    Private _option5 As Boolean
    Private _indices1() As Integer

    Private _shapes1() As Shape

    Private _indexTable1()() As Integer

    Private _indexTable2()() As Integer

    Private _indices2() As Integer

    Private _solverOptions() As SolverSchema.SolverOptions
    Private _indexList1 As List(Of Integer)
    Private _option6 As Boolean
    Private _series1() As Double
    Private _series2() As Double
    Private _option7 As Boolean
    Private _text4 As String

    Private _value4 As Double

    Private _index7, _index8, _index9, _index10 As Integer

    Private _option8 As Boolean
    Private _value5 As Double
    Private _option9 As Boolean

    Private _index11, _index12 As Integer

    Private _value6, _value7 As Double

    Private _option10 As Boolean

    Private _text5 As String
    Private _value8, _value9 As Double

    Private _value10 As Double
    Private _value11 As Double

    Private _value12, _value13 As Double
    Private _index13 As Integer
    Private _option11 As Boolean
    Private _option12 As Boolean
    Private _option13 As Boolean
    ''' <summary>
    ''' The field is typed as Object, so using a stored value as a specific type needs a cast. That
    ''' cast fails at run time if the stored value is of another type.
    ''' </summary>
    Private _state As Object
    Private _text6 As String
    Private _option14 As Boolean

    Private _value14 As Double
    Private _option15 As Boolean
    Private _index14 As Integer
    Private _text7 As String

    Private _value15 As Double

    Private _index15 As Integer
    Private _indices3() As Integer
    Private _indices4() As Integer
    ''' <summary>
    ''' Each inner Boolean array starts with every element False when it is allocated.
    ''' </summary>
    Private _mask1()() As Boolean
    Private _index16 As Integer

    Private _indices5() As Integer

    Private _indices6() As Integer
    Private _index17 As Integer
    Private _indices7() As Integer
    Private _indices8() As Integer

    Private _index18 As Integer
    ''' <summary>
    ''' CellPosition is a value type, so new slots made by ReDim hold (0, 0) rather than Nothing.
    ''' </summary>
    Private _cellPositions() As CellPosition
    Private _mask2()() As Boolean
    Private _value16 As Double

    Private _value17 As Double
    Private _value18, _value19 As Double

    Private _value20, _value21 As Double
    Private _value22 As Double
    Private _text8 As String

    Private _value23, _value24, _value25 As Double
    Private _value26 As Double
    Private _option16 As Boolean

    Private _value27 As Double

    Private _index19 As Integer
    Private _value28, _value29, _value30 As Double
    Private _value31 As Double
    Private _text9 As String

    ''' <summary>
    ''' The four DataSet fields are declared without New, so each one is Nothing until a DataSet is
    ''' assigned to it.
    ''' </summary>
    Private _dataSet1 As DataSet
    Private _dataSet2 As DataSet
    Private _dataSet3 As DataSet
    Private _dataSet4 As DataSet

    Private _value32 As Double
    Private _text10 As String

    Private _value33, _value34, _value35, _value36 As Double
    Private _text11 As String
    Private _value37, _value38, _value39, _value40, _value41 As Double
    Private _value42 As Double

    Private _indices9() As Integer
    Private _indexTable3()() As Integer
    Private _indexTable4()() As Integer
    Private _names1() As String
    Private _indices10() As Integer
    Private _text12 As String

    Private _value43 As Double
    Private _value44 As Double
    Private _value45 As Double
    Private _value46 As Double
    Private _value47 As Double
    Private _value48 As Double
    Private _series3() As Double
    Private _names2() As String
    Private _option17 As Boolean

    Private _indices11() As Integer

    Private _names3() As String

    Private _shapes2() As Shape
    Private _indexTable5()() As Integer

    Private _indexTable6()() As Integer

    Private _valueTable1()() As Double

    Private _indexTable7()() As Integer

    Private _indexTable8()() As Integer

    Private _valueTable2()() As Double

    Private _indexTable9()() As Integer

    Private _indexTable10()() As Integer

    Private _valueTable3()() As Double

    Private _names4() As String

    Private _indices12() As Integer

    Private _names5() As String

    Private _shapes3() As Shape

    Private _indexTable11()() As Integer

    Private _indexTable12()() As Integer

    Private _valueTable4()() As Double

    Private _names6() As String
    Public _reportPath As String
    Private _text13, _text14 As String
    Private _value49 As Double
    Private _option18 As Boolean
    Private _value50 As Double
    Private _text15, _text16 As String
    Private _option19 As Boolean

    Private _sedimentRecord As SedimentTransport.SedimentRecord

    Private _index20 As Integer
    Private _text17 As String
    Private _value51 As Double

    Private _index21 As Integer
    Private _text18 As String

    Private _text19 As String
    Private _index22 As Integer

    Private _value52 As Double
    Private _index23 As Integer

    Private _value53, _value54, _value55 As Double
    Private _value56, _value57, _value58, _value59, _value60, _value61, _value62 As Double
    ''' <summary>
    ''' The Stopwatch is Nothing until assigned. A new Stopwatch measures nothing until Start is
    ''' called.
    ''' </summary>
    Private _stopwatch As Stopwatch
    Private _text20 As String

    Private _option20, _option21 As Boolean
    Private _text21 As String
    Private _index24 As Integer
    Private _indices13() As Integer
    Private _indices14() As Integer
    Private _option22 As Boolean
    Private _option23 As Boolean
    Private _indexList2 As List(Of Integer)
    Private _option24 As Boolean

    Private _index25 As Integer
    Private _text22 As String
    Private _points As List(Of GeometryStructs.Point3)

    Private _value63 As Double
    Private _index26 As Integer
    Private _exportContexts() As SectionExporter.ExportContext
    Private _value64 As Double
End Class
