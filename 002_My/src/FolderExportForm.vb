' Declares the form-level state of a class as fields only. Arrays, strings and the list start as
' Nothing, and numbers start as zero, until they are assigned.
Imports System.Drawing.Drawing2D
Imports System.Net.NetworkInformation
Imports System.Windows.Forms.DataVisualization.Charting
Imports Ookii.Dialogs.WinForms

Public Class FolderExportForm
    Dim zChan_ID() As Integer
    Dim zCKm() As String
    Dim zHeader() As String
    ''' <summary>
    ''' This is a jagged array. Each outer element is its own String array, so the rows can differ
    ''' in length and each row must be allocated separately.
    ''' </summary>
    Dim zQData()() As String
    Dim zTimeD() As Integer
    Dim FN_type As String
    Dim Tot_row As Integer
    Dim FilePth As String
    Dim Rnc As Integer
    Dim TOI_CB As Boolean
    Dim DoY_Col As List(Of Integer)
End Class
