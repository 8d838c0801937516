''' <summary>
''' Holds four private Double fields, reachable only from code inside this class.
''' </summary>
Public Class MeanStatisticsForm
    Dim h_mean As Double
    Dim V_mean As Double
    Dim A_Mean As Double
    Dim Q_Mean As Double
End Class
