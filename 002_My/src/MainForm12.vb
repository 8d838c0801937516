' Declares private per-instance fields that every part of this partial class can use; nothing here
' assigns them, so numbers start at zero and strings at Nothing.
Partial Public Class MainForm12
    Private AA As Integer
    Private path As String
    Private fpath As String
    Private Beta As Integer
    Private P4 As Integer
    Private k As Integer
    Private str1 As String
    ''' <summary>
    ''' Declared without a size, so the array is Nothing until it is assigned or ReDim'd, and
    ''' indexing it before then throws.
    ''' </summary>
    Private Widths() As Integer
    Private outofrange As Integer
    Private selection As String
    Private nf As Integer
    Private n_reprt As Integer
    Private bcr As Integer
    Private ncr As Integer
    Private nrow As Integer
    Private vr As Double
    Private vS As Double
    Private vp As Double
    Private vx As Double
    Private v1 As String
    Private I As Integer
    Private Vv As Integer
    Private Coff3 As Double
    Private Coff4 As Double
    Private Coff5 As Double
End Class
