' Private form state only: three integers, five strings and a jagged Double table, with no
' methods.
Option Explicit On
Imports WELVATRO
Imports System.Windows.Forms

Public Class ChildListForm
    Private firstValue As Integer

    Private firstText As String

    Private secondText As String

    Private thirdText As String

    Private secondValue As Integer

    Private fourthText As String

    Private fifthText As String

    Private thirdValue As Int32

    ''' <summary>
    ''' Each row is a separate array, so rows may differ in length.
    ''' </summary>
    Private dataTable()() As Double

End Class
