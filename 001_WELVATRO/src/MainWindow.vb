' Declares the shared fields of this part of MainWindow, which holds only state and no logic;
' being Dim fields, they are private but open to every part of the class.
Imports System.ComponentModel
Imports MathNet.Numerics
Imports MathNet.Numerics.Distributions
Imports MathNet.Numerics.Statistics
Imports ModelDeploy
Imports System.Drawing.Drawing2D
Imports System.Runtime.Remoting.Metadata.W3cXsd2001
Imports System.Windows.Forms.DataVisualization.Charting


Partial Public Class MainWindow
#Region "Table Attributes"
    'This Dictionary contains all column "ListSortDirection" in the Editor
    Dim SortingList As Dictionary(Of Integer, System.ComponentModel.ListSortDirection)
    ''' <summary>
    ''' Starts as Nothing, like every array field below, while the Integer and Double fields start
    ''' at zero.
    ''' </summary>
    Dim FileName As String
    Dim ActiveColumnsID As Integer()
    ''' <summary>
    ''' Jagged array, so each inner row is its own array and rows need not share a length.
    ''' </summary>
    Dim data As Double()()
    Dim Average As Double()
    Dim YColumn As Integer()
    Dim YStrings As String()
    Dim XColumns As Integer()
    Dim dataTrain As Double()()
    Dim AverageTrain As Double()
    Dim dataTest As Double()()
    Dim NumHidden1 As Integer
    Dim YClassIDStr As String()
    Dim myFilePath As String
    Dim kTestRecordNum As Integer
    Dim kTestRecordIDs As Integer()
    Dim NumHidden2 As Integer
    Dim TestPercentage As Double
    Dim TrainPercentage As Double
    Dim loopBreak As Integer
    Dim Concurrency As Integer
    Dim threshold As Double
#End Region

End Class
