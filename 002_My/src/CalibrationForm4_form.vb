' Holds the form's state as private fields with no initializers, so each array, including the
' jagged dataG array whose rows are Double arrays, starts as Nothing and each number as zero until
' assigned; i_Worker, declared with Dim, is private like the rest.
Partial Public Class CalibrationForm4
#Region "Properties"
    Dim i_Worker As Integer
    Private Comb_var() As String
    Private Xtitle As String
    Private Ytitle As String
    Private VN() As String
    Private VT() As String
    Private CN() As Integer
    Private Cn_row As Integer
    Private Cn_col As Integer
    Private Cn_pag As Integer
    Private CP() As Integer
    Private dataG()() As Double
    Private Gn As Integer
    Private Gbehavior As Integer
    Private Err_val As Integer
    Private Gr_NAME As String
    Private IDT As Integer
    Private Win_RuN As Integer
    Private N_inputs As Integer
    Private N_hidden As Integer
    Private N_outputs As Integer
    Private K_coF As Double
    Private Iter_max As Integer
    Private N_activFcn As Double
    Private ER_iN() As Double
    Private N_samples As Integer
    Private ER_AN() As Double
    Private ER_Grn() As Double
    Private ER_Val() As Double
    Private ER_Test() As Double
#End Region
End Class
