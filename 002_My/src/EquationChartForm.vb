' Holds private state for an equation chart form (text values, column and sample indices, and
' arrays of found results), with no members here yet reading or writing it.
Imports System.Windows.Forms.DataVisualization.Charting

Public Class EquationChartForm


    '=========================================================================
    Private deviation As String  ' Deviation
    Private devPath As String  'Dev_path
    ''' <summary>
    ''' Starts at zero, like the other Integer fields, until assigned.
    ''' </summary>
    Private nSamp As Integer     'Nsamp
    Private xCol As Integer     'X_col
    Private yCol As Integer     'Y_col
    Private userDefEq As String      'user_def_eq
    ''' <summary>
    ''' The array fields here are declared without bounds, so each stays Nothing until an array is
    ''' assigned.
    ''' </summary>
    Private allFoundE() As Double    'All_found_E
    Private usedCol As Integer     'Used_col
    Private usedSample() As Integer   'Used_sample
    Private allFoundBeta() As Double    'All_found_beta
    Private allFoundF() As Double    'All_found_F
    Private allFoundR2() As Double    'All_found_R2
    Private allFoundErr() As Double    'All_found_Err
    Private extraText1 As String
    Private extraText2 As String


    '========================================================================================


End Class
