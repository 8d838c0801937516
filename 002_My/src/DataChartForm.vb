''' <summary>
''' A Windows Forms form that holds private state: paired X and Y value lists and arrays, block
''' records, a first and last index, minimum and maximum values, an interval, and untyped source and
''' result objects.
''' </summary>
Public Class DataChartForm
    Inherits Form

    Private m_Count As Integer
    Private m_Text As String
    Private m_Value As Double
    Private m_XValues As List(Of Double)
    Private m_YValues As List(Of Double)
    Private m_Blocks As List(Of GeometryStructs.BlockInfo)
    Private m_FirstIndex As Integer
    Private m_LastIndex As Integer
    Private m_Data As Double()
    Private m_Units As String
    Private m_MinValue As Double
    Private m_MaxValue As Double
    Private m_Interval As Integer
    Private m_XSeries As Double()
    Private m_YSeries As Double()
    Private m_Source As Object
    Private m_Result As Object
End Class
