''' <summary>
''' Holds form-level state only: private fields for text, numbers and arrays, and no method here
''' reads or writes them. A field declared with Dim at class level is private, and each form
''' instance gets its own copy. The fifteen Double fields AA1 through CA5 are set to Nothing, which
''' for a Double means 0, the same value they would have with no initializer. The array fields start
''' as Nothing rather than as empty arrays, so they must be assigned before any code reads Length or
''' indexes them. The String fields likewise start as Nothing.
''' </summary>
Public Class AnnouncementForm

    Dim Equation_text As String

    Dim Observed_G, Ratio_D50_D84, Mean_V_from_Q_Data As Double
    Dim Sale_S As Double
    Dim Sale_Value As Double
    Dim User_Slope As String
    Dim Slope_User As String
    Dim Water_Velocit As String
    Dim Sediment_gradation_Table As Double()
    Dim Zero_Flow_Array As Double()
    Dim Orginal_Data_array As Double()
    Dim D50_Bad_Data As String
    Dim Gradation_Text As String()
    Dim D84_Bad_Data As String
    Dim Suggestions As String
    Dim End_No_Equations As String
    Dim ANN_Number As String
    Dim Layer_Sizes() As Integer
    Dim Activition_Function() As String
    Dim Layer_Names() As String
    Dim Neurons_Number() As Integer
    Dim Layer_Counts() As Integer
    Dim ANN_Name_text() As String
    Dim Laqminion() As Integer
    Dim Inputs() As String
    Dim outputs() As String
    Dim Result_HBF() As String
    Dim Result_Names() As String
    Dim Result_Units() As String
    Dim Har_A_HBF() As String
    Dim E_MA_arr() As Double
    Dim Report() As String
    Dim R_arr() As Double
    Dim Error_arr() As Double
    Dim Cou_Masala As Integer
    Dim Block_Number As String
    Dim Block_No As Integer
    Dim Har_A_HBF_Number As Integer
    Dim Row_Count As Integer
    Dim Column_Count As Integer
    Dim AA1 As Double = Nothing
    Dim Iteration_No As Integer
    Dim AA2 As Double = Nothing
    Dim AA3 As Double = Nothing
    Dim AA4 As Double = Nothing
    Dim AA5 As Double = Nothing
    Dim BA1 As Double = Nothing
    Dim BA2 As Double = Nothing
    Dim BA3 As Double = Nothing
    Dim BA4 As Double = Nothing
    Dim BA5 As Double = Nothing
    Dim CA1 As Double = Nothing
    Dim CA2 As Double = Nothing
    Dim CA3 As Double = Nothing
    Dim CA4 As Double = Nothing
    Dim CA5 As Double = Nothing
    Dim Equation_Count As Integer
End Class
