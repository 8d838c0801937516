''' <summary>
''' Holds flow results and model input arrays. FlowResult's count is the levels length divided by
''' four and rounded down, so 10 levels give 2. ModelData's total is x(3) minus x(1), and its size
''' halves the z length, so 7 values give 3.
''' </summary>
Public Class FlowResult
    Public _levels As Double()
    Public _flows As Double()
    Public ReadOnly Property Count As Integer
        Get
            Return _levels.Length >> 2
        End Get
    End Property
End Class

Public NotInheritable Class ModelData

    Public ReadOnly _xValues As Double()
    Public ReadOnly _yValues As Double()

    Public ReadOnly _zValues As Double()

    Public ReadOnly Property Total As Double
        Get
            Return _xValues(3) - _xValues(1)
        End Get
    End Property

    Public ReadOnly Property Size As Integer
        Get
            Return _zValues.Length >> 1
        End Get
    End Property

End Class
