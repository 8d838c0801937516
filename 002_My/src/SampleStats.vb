''' <summary>
''' A plain holder for one named sample's summary statistics, with its unit, source, index and
''' precision.
''' </summary>
Public NotInheritable Class SampleStats

    Public Name As String
    Public Count As Long
    Public Mean As Double
    Public StdDev As Double
    Public Minimum As Double
    Public Maximum As Double
    Public Median As Double
    Public Sum As Double
    Public Precision As Integer
    Public Unit As String
    Public Source As String
    Public Index As Integer
End Class
