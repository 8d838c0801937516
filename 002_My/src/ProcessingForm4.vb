' Holds the form's state as private fields only: block records with a jagged array of Boolean
' flags, row and column counts, three text values, fourteen doubles, and an array of Point3 values
' kept beside a separate count.
Imports MathNet.Numerics.Interpolation
Imports CircularProgressBar

Public Class ProcessingForm4

    Private stateObject As Object
    Private itemCount As Integer
    Private blocks As GeometryStructs.BlockInfo()
    ''' <summary>
    ''' Jagged, so each inner Boolean array is allocated separately and may differ in length.
    ''' </summary>
    Private blockFlags As Boolean()()
    Private rowCount As Integer
    Private columnCount As Integer
    Private firstText As String
    Private value1 As Double
    Private value2 As Double
    Private value3 As Double
    Private value4 As Double
    Private value5 As Double
    Private value6 As Double
    Private secondText As String
    Private value7 As Double
    Private value8 As Double
    Private value9 As Double
    Private value10 As Double
    Private value11 As Double
    Private value12 As Double
    Private pointCount As Integer
    Private points As GeometryStructs.Point3()
    Private value13 As Double
    Private thirdText As String
    Private optionFlag As Boolean
    Private value14 As Double

End Class
