' Declares fields for a partial form class; importing System.Math lets Math members be called
' without the Math prefix.
Imports System.Math

Partial Public Class SedimentEstimatorForm2

    Dim GA As Integer
    Dim GR As Integer
    Dim GP As Integer
    Dim fch As String
    ''' <summary>
    ''' Arrays declared without bounds stay Nothing until assigned or sized with ReDim.
    ''' </summary>
    Dim ParameterN() As String
    Dim ParameterP() As String
    Dim ParameterNM() As String
    Dim ParameterV() As String
    Dim his1 As String
    Dim tst_cs1 As String
    Dim n As Integer
    Dim p As Integer
    Dim am_q As Integer
    Dim Row_index() As Integer
    ''' <summary>
    ''' Jagged array: each row is a separate array and may differ in length.
    ''' </summary>
    Dim test As Double()()
    Dim tri As Integer
    Dim t_data2 As Integer
    Dim t_index As Integer
    Dim pw_n As String
    Dim pw_v As Integer
    Dim test11 As Double()()
    Dim tri11 As Integer
    Dim t_data21 As Integer
    Dim si_s() As Integer
    Dim si_err() As Integer
    Dim si_merr As Double
    Dim si_p As Double
    Dim si_mp As Double
End Class
