''' <summary>
''' Declares private fields for an amplitude range, mean Bx, By and Bz values, weight and bias
''' arrays, layer and sample counts, training metadata, and running counters, flags and intermediate
''' results, with no methods in this declaration.
''' </summary>
Public Class MainForm3
    Dim fitdata As String
    ''' <summary>
    ''' One As Double at the end of the line types all five names, so each starts at 0.
    ''' </summary>
    Dim ANN_amp_max, ANN_amp_min, ANN_current_Bx_mean, ANN_current_By_mean, ANN_current_Bz_mean As Double
    Dim ANN_name, ANN_version, ANN_date As String
    ''' <summary>
    ''' Unsized arrays stay Nothing until ReDim or assignment, so indexing them earlier throws.
    ''' </summary>
    Dim ANN_W1() As Double
    Dim ANN_W2() As Double
    Dim ANN_B() As Double
    Dim ANN_Type As String

    Dim ANN_Train_info() As String
    Dim ANN_Train_amp As String
    Dim ANN_Train_num As String
    Dim ANN_Train_Bwidth As String
    Dim ANN_Train_inputname As String
    Dim ANN_Train_freq() As Integer
    Dim ANN_Train_freq2() As String
    Dim ANN_Train_freq3() As String
    Dim ANN_Train_OrbID() As Integer
    Dim ANN_Train_stationlist() As Integer
    Dim ANN_Train_station() As String
    Dim ANN_Train_mag_lat() As Integer
    Dim ANN_Train_CPIU() As String
    Dim ANN_Train_weind() As String
    Dim ANN_Train_weindseg() As String
    Dim ANN_Train_weindseg2() As String
    Dim ANN_Train_eqDst() As String
    Dim ANN_Train_Vbin() As String
    Dim ANN_Train_SwP() As Double
    Dim ANN_Train_SSNstr() As String
    Dim ANN_Train_SSN() As Double
    Dim ANN_Train_Variable() As Double
    Dim ANN_Train_Variable1 As Integer

    Dim ANN_program_name As String
    Dim ANN_input_num, ANN_hidden_num, ANN_output_num, ANN_training_samp_num As Integer

    Dim ANN_state_value1 As Double
    Dim ANN_state_count1 As Integer
    Dim ANN_state_value2 As Double
    ''' <summary>
    ''' Both flags start False until set.
    ''' </summary>
    Dim ANN_state_flag1 As Boolean
    Dim ANN_state_count2 As Integer
    Dim ANN_state_flag2 As Boolean
    Dim ANN_state_count3 As Integer
    ''' <summary>
    ''' All thirteen names share the trailing As Double, so each begins at 0.
    ''' </summary>
    Dim ANN_calc1, ANN_calc2, ANN_calc3, ANN_calc4, ANN_calc5, ANN_calc6, ANN_calc7, ANN_calc8, ANN_calc9, ANN_calc10, ANN_calc11, ANN_calc12, ANN_calc13 As Double
    Dim ANN_state_count4 As Integer

End Class
