' Holds per-form state for the partial class: integer index arrays, double value arrays, two
' strings and a background worker.
Imports System.ComponentModel
Imports MathNet.Numerics.LinearAlgebra

Partial Public Class MainForm2
    Dim indexes1(), indexes2(), indexes3(), indexes4() As Integer
    Dim values1(), values2(), values3(), values4(), values5(), values6(), values7(), values8(), values9(), values10(), values11(), values12(), values13(), values14() As Double
    ''' <summary>
    ''' Jagged array, so each row is its own array and rows may differ in length.
    ''' </summary>
    Dim valueRows()() As Double
    Dim firstText As String
    Dim secondText As String
    Dim backgroundTask As BackgroundWorker
End Class
