Imports System.Windows.Forms.DataVisualization.Charting
Imports System.Windows.Forms.DataVisualization
Imports WinFormAnimation
Imports CircularProgressBar

''' <summary>
''' Controls and both background workers are declared in the designer half of this partial class.
''' </summary>
Public Class ModelTrainingForm
    ''' <summary>
    ''' Jagged array, so each row is a separate Double() whose length may differ.
    ''' </summary>
    Dim data_arr As Double()()
    Dim p_eqdes As String() 'Parts of equation and description of parameters 
    Dim cbo As Integer 'number of parameters
    Dim rowcnt As Integer 'number of rows 
    Dim ccnt As Integer() 'For counting the number of checked data
    Dim cnt As Integer
    Dim indexofarray As Integer
    Dim paramcnt As Integer, cntr As Integer
    Dim m_r2 As Double
    Dim cnt_sel_params As Integer
    Dim sumvi As Double
    Dim v_vec As Double()
    Dim dim_selected As Integer
    Dim converge As Boolean
    Dim optim_results As Double()
End Class
