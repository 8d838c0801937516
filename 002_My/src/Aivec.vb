''' <summary>
''' Declares only private fields: twenty-one Doubles, five Integers, two Strings, two Double arrays,
''' one Integer array and one jagged Double array. It has no methods or properties, so no shown code
''' reads or sets these fields. Each keeps its default: zero for numbers, Nothing for strings and
''' arrays.
''' </summary>
Public Class Aivec

    Private value1 As Double
    Private count1 As Integer
    Private value2 As Double
    Private text1 As String
    Private value3 As Double
    Private value4 As Double
    ''' <summary>
    ''' Jagged array, so each row may have its own length; the array and its rows stay Nothing until
    ''' assigned.
    ''' </summary>
    Private table As Double()()
    Private series1 As Double()
    Private series2 As Double()
    Private value5 As Double
    Private value6 As Double
    Private value7 As Double
    Private value8 As Double
    Private value9 As Double
    Private value10 As Double
    Private value11 As Double
    Private value12 As Double
    Private value13 As Double
    Private value14 As Double
    Private value15 As Double
    Private value16 As Double
    Private value17 As Double
    Private count2 As Integer
    Private indices As Integer()
    Private count3 As Integer
    Private text2 As String
    Private count4 As Integer
    Private count5 As Integer
    Private value18 As Double
    Private value19 As Double
    Private value20 As Double
    Private value21 As Double

End Class
