' Holds private form state: a row count, an integer array and seven Double series arrays.
Partial Public Class ReportChartForm
    Dim rowCount As Integer
    Dim markedRows() As Integer
    ''' <summary>
    ''' Declared without a size, these arrays stay Nothing until assigned, so indexing them first
    ''' throws.
    ''' </summary>
    Dim series1Values() As Double
    Dim series2Values() As Double
    Dim series3Values() As Double
    Dim series4Values() As Double
    Dim series5Values() As Double
    Dim series6Values() As Double
    Dim series7Values() As Double
End Class
