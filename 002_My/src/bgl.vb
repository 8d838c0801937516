''' <summary>
''' Holds only private fields: two integers, three Double arrays, a chart reference and a string.
''' </summary>
Public Class bgl
    Dim semep_counter As Integer
    Dim Semep_max As Integer
    Dim Sk_werte() As Double
    Dim EIN_Wertetabelle() As Double
    Dim Chart As DataVisualization.Charting.Chart
    Dim Kurv_name As String
    Dim GL() As Double
End Class
