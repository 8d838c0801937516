' Declares the form's private state as class-level fields, each starting at zero or Nothing until
' assigned.
Partial Public Class SedimentTransportForm2
    Dim tile As Integer
    Dim B_index As Integer
    Dim t_name As String
    Dim p_name_n() As String
    Dim p_name_s() As String
    Dim p_name_a() As String
    Dim filename As String
    Dim colui As String
    Dim p_indx As Integer
    Dim tre As Integer
    Dim cr As Integer
    Dim col_indx() As Integer
    ''' <summary>
    ''' Three-level jagged array: the outer array and each inner array must be created separately,
    ''' or indexing into them throws a NullReferenceException.
    ''' </summary>
    Dim PLT As Double()()()
    Dim W As Integer
    Dim N As Integer
    Dim document As String

    Dim coef As Double
    Dim s_name() As String
    Dim s_count As Integer
    Dim plt_name() As String
    Dim plt_label() As String
    Dim o_count As Integer
    Dim cl() As String
    Dim ani() As String
    Dim az_t As Integer
    Dim az_s As Integer
    Dim pr As Double
    Dim pr2 As Double
    Dim pr3 As Double
End Class
