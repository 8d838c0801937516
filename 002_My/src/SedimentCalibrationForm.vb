' Holds the per-instance state of the SedimentCalibrationForm class in arrays, strings, counters
' and scalars, none initialized here, so arrays and strings start as Nothing and numbers as zero
' until other members assign them.
Imports System.Net.Mail
Imports MathNet.Numerics.Distributions
Imports MathNet.Numerics.IntegralTransforms
Imports MathNet.Numerics

Partial Public Class SedimentCalibrationForm

    'Particle size and distribution in series
    Private Part As Integer()

    'Date and time in series
    Private Dryt As Double()

    'Debi in a series
    Private QD As Double()

    'Sediment concentration in series
    Private CD As Double()

    Private Q_c As Double()

    'Date
    Private DATE_n As String

    'Time
    Private time_n As String

    'River
    Private rot As String

    Private size_string As String

    Private ANN_Data_string As String

    Private k_str As Integer
    Private beginrow As Integer

    Private tt_string As String

    ''' <summary>
    ''' No bounds are fixed here, so each array must be created, for example with ReDim, before its
    ''' elements are read or written.
    ''' </summary>
    Private eqs_string() As String
    Private eqs_string2() As String
    Private eqs_init() As String

    Private eq_name As String
    Private eq_Fcn As String

    Private n_ca As Integer
    Private n_ca2 As Integer

    Private Data_sort_num() As Integer
    ''' <summary>
    ''' Jagged array: every inner Double array is allocated on its own and may differ in length, and
    ''' both levels stay Nothing until created.
    ''' </summary>
    Private S()() As Double

    'Number of Valid data for analysis
    Private N_act As Integer
    Private hour_c As Integer

    Private tt_txt As String

    Private eq_init_sn As Integer
    Private step_count As Integer
    Private row_index As Integer
    Private col_index As Integer
    Private sel_index As Integer

    Private Q_s As Double

    Private n_best As Integer

    Private C_s As Double

    Private C_c As Double()

    Private n_points As Integer

    Private Obs_values As Double()
    Private Calc_values As Double()

    Private Tavg_T As Double

    Private Mean_DR As Double

End Class
