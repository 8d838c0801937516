' Holds the private state of this part of the partial form class: double values, integer counts,
' strings, and arrays of doubles, integers and strings, none of which is given an initial value in
' this file.
Imports System.Windows.Forms.DataVisualization.Charting

Partial Public Class CalculatorForm

    ''' <summary>
    ''' Double fields such as this one start at zero until code assigns them.
    ''' </summary>
    Private Value1 As Double
    Private Value2 As Double
    ''' <summary>
    ''' Array fields start as Nothing, so each must be allocated before its elements are read or
    ''' written.
    ''' </summary>
    Private IndexList1 As Integer()
    Private Data1 As Double()
    Private Data2 As Double()
    Private Data3 As Double()
    Private Data4 As Double()
    Private Data5 As Double()
    ''' <summary>
    ''' Integer count fields start at zero.
    ''' </summary>
    Private Count1 As Integer
    Private Value3 As Double
    Private Value4 As Double
    Private Value5 As Double
    Private Count2 As Integer
    Private Count3 As Integer
    Private TextValue1 As String
    Private Count4 As Integer
    Private Count5 As Integer
    Private IndexList2 As Integer()
    Private Count6 As Integer
    Private Count7 As Integer
    Private Count8 As Integer
    Private Count9 As Integer
    Private Value6 As Double
    Private Count10 As Integer
    Private Value7 As Double
    Private Count11 As Integer
    Private Count12 As Integer
    Private Data6 As Double()
    Private Labels1 As String()
    ''' <summary>
    ''' Jagged array: the outer array and each row are allocated separately, so rows can differ in
    ''' length.
    ''' </summary>
    Private Table1 As Double()()
    Private Count13 As Integer
    Private Data7 As Double()
    Private Data8 As Double()
    Private Data9 As Double()
    Private Data10 As Double()
    Private IndexList3 As Integer()
    Private Labels2 As String()
    Private Labels3 As String()
    Private IndexList4 As Integer()
    Private IndexList5 As Integer()
    Private Labels4 As String()
    Private TextValue2 As String
    Private TextValue3 As String
    Private Data11 As Double()
    Private Data12 As Double()
    Private Data13 As Double()
    Private Count14 As Integer
    Private Data14 As Double()
    Private Data15 As Double()
    Private Value8 As Double
    Private Value9 As Double
    Private Value10 As Double
    Private Value11 As Double
    Private Value12 As Double
    Private Value13 As Double
    Private Value14 As Double
    Private Value15 As Double
    Private Value16 As Double
    Private Value17 As Double

End Class
