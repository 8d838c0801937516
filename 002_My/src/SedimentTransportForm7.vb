' Declares a form class whose body holds only class-level integer and string fields, with no
' methods here that set or read them; the imports let shared members such as Math functions be
' called unqualified.
Imports System.Math
Imports System.Data.OleDb
Imports System.Drawing.Drawing2D
Imports WinFormAnimation
Imports System.DateTime
Imports System.Drawing.Imaging
Imports System.Drawing.Text
Imports System.Windows.Forms.DataVisualization.Charting

Public Class SedimentTransportForm7
    ''' <summary>
    ''' Dim at class level makes these fields private; the integers start at 0 and the strings at
    ''' Nothing until assigned.
    ''' </summary>
    Dim n As Integer
    Dim Class_selected_index As Integer
    Dim subclass_selected_index As Integer
    Dim tbl_N As String
    Dim sheet_numbers_selected As Integer
    Dim month_selected_numbers As Integer
    Dim FF_selected_numbers As Integer
    Dim year_selection As String
    Dim month_selection As String
    Dim subseries_selected_index As Integer
    Dim month_number_select As Integer
    Dim selected_text1 As String
    Dim selected_text2 As String
    Dim selected_number As Integer

End Class
