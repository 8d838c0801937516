''' <summary>
''' Defines a three-way palette mode and an immutable name/value pair set only through its
''' constructor.
''' </summary>
Public Enum PaletteMode
    Values
    Rgb
    Palette
End Enum

Public Structure NamedValue2
    Public Sub New(eqname As String, eqAppliable As Double)

        Name = eqname
        Value = eqAppliable

    End Sub

    Public ReadOnly Name As String
    Public ReadOnly Value As Double
End Structure
