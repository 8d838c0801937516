''' <summary>
''' Holds only class-level state, with no methods: integer counters and sizes, string arrays for
''' sheet, column and unit names, jagged Double arrays (A and the four _trap arrays), and from/to
''' coefficient, power and bias pairs. Every field is private to the class, and each array stays
''' Nothing until it is assigned, so it must be allocated before it is indexed.
''' </summary>
Public Class ConversionForm3
    Dim Nn As Integer
    Dim DN_dates As Integer
    Dim save_base_analysis As String
    Dim Sheet_names() As String
    Dim Column_names() As String
    Dim Unit_names() As String
    Dim rg_des As String
    Dim rg_pol As String
    Dim read_column As Integer
    Dim num_column As Integer
    Dim sheet_save() As Integer
    Dim max_row_D As Integer
    Dim max_column As Integer
    Dim save_file As String
    Dim Counter As Integer

    Dim A()() As Double
    Dim parameter_counter As Integer
    Dim max_row_des As Integer
    Dim Transformation_counter As Integer
    Dim B As Double

    Dim SD_trap()() As Double
    Dim LL_trap()() As Double
    Dim VV_trap()() As Double
    Dim UP_trap()() As Double
    Dim Spred_column() As String
    Dim Newcol() As Integer

    Dim Fix_col() As String
    Dim fix_col_2() As Integer

    Dim Read_pre() As String

    Dim CNC_sum As String

    Dim Dra As String

    Dim m_GroupedSand As Double
    Dim m_GroupedClay As Double

    Dim from_coef As Double
    Dim from_power As Double
    Dim from_bias As Double
    Dim to_coef As Double
    Dim to_power As Double
    Dim to_bias As Double

    Dim S_0 As Double
    Dim v_0 As Double
    Dim dt_in As Double

    Dim nada As Integer

    Dim ClassMaximum() As Double

End Class
