''' <summary>
''' Shared state; the shape-processing screen starts NumericUpDown5 at dom.gtj / dom.gtn.
''' </summary>
Module dui
    Public NotInheritable Class dom
        Public Shared gtj As Double = 100
        Public Shared gtn As Double = 1
    End Class
End Module
