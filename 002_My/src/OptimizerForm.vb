' Holds the private state of a Windows Forms class as fields only: integer index arrays, jagged
' Double arrays, channel measurements, file names and a read-only flag.
Imports System.Windows.Forms.DataVisualization

Public Class OptimizerForm

    Private globalColumn As Integer()
    Private globalRow As Integer()
    Private extendedColumnLeftOfCHAN As Integer()
    Private extendedColumnRightOfCHAN As Integer()
    Private globalSelectedRowIndex As Integer
    Private globalColumnCountLeftOfCHAN As Integer
    Private globalColumnCountRightOfCHAN As Integer
    ''' <summary>
    ''' Each jagged row is its own Double() array that may differ in length, so every inner array
    ''' must be created before indexing (i)(j).
    ''' </summary>
    Private localCellularData As Double()()
    Private extendedLocalCellularData As Double()()
    Private transportStageMatrix As Double()()
    Private extendedLocalVerticalHeightData As Double()()
    Private globalTransportStageArray As Double()
    Private globalExtendedTransportStageArray As Double()
    ''' <summary>
    ''' The String fields start as Nothing until assigned.
    ''' </summary>
    Private Project_Filename As String
    Private Channel_Left_Bank As Double
    Private Channel_Right_Bank As Double
    Private Channel_Column As Double
    Private Channel_D_Average As Double
    Private Channel_DO_Average As Double
    Private Channel_Water_Surface As Double
    Private Transect_Filename As String
    ''' <summary>
    ''' Starts False until assigned.
    ''' </summary>
    Private Read_Only_Data As Boolean
End Class
