' Private form state: four integers, a string, a jagged Double table and two integer arrays.
Option Explicit On
Imports WELVATRO
Imports System.Windows.Forms

Public Class ProcessingOptionsForm

    Private firstValue As Integer

    Private textValue As String

    Private secondValue As Integer

    Private dataTable()() As Double

    Private firstIndices() As Integer

    Private secondIndices() As Integer

    Private thirdValue As Integer

    Private fourthValue As Integer
End Class
