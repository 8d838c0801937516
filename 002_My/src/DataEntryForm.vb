''' <summary>
''' Keeps only private fields: string, integer and Double lists, plus DateTime and Double arrays.
''' </summary>
Public Class DataEntryForm
    Dim SedimentFiles As List(Of String)
    Dim GaugeDataT() As DateTime
    Dim GaugeDataV() As Double
    Dim GaugeID As List(Of Integer)
    Dim ConcID As List(Of Integer)
    Dim ConcCon As List(Of Double)
End Class
