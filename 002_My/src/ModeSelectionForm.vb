' Private form state: three integers, a string, a jagged Double table and an integer array.
Option Explicit On
Imports WELVATRO
Imports System.Windows.Forms

Public Class ModeSelectionForm
    Private firstValue As Integer

    Private textValue As String

    Private secondValue As Integer

    Private dataTable()() As Double

    Private indices() As Integer

    Private thirdValue As Integer

End Class
