''' <summary>
''' Groups two mode constants with classes that hold paired X and Y Double arrays.
''' </summary>
Friend Module StatisticsHelpers
    ''' <summary>
    ''' These are plain Integer constants, so nothing here limits a mode argument to 0 or 1.
    ''' </summary>
    Public Const ModeAll As Integer = 0
    Public Const ModeSelected As Integer = 1

    Public NotInheritable Class DataSeries
        ''' <summary>
        ''' ReadOnly auto-properties can be set only inside the class while it is being constructed.
        ''' </summary>
        Public ReadOnly Property Count As Integer
        Public ReadOnly Property Mean As Double
        Public ReadOnly Property Spread As Double

        Public _xValues() As Double
        Public _yValues() As Double
    End Class

    Private NotInheritable Class GroupData
        Public _index As Integer
        Public _xValues() As Double
        Public _yValues() As Double
        Public _pointSets() As PointSet
    End Class
    Private NotInheritable Class PointSet
        Public _xValues() As Double
        Public _yValues() As Double
    End Class
End Module
