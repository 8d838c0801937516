' A record of one image's summary statistics (mean, standard deviation, median) together with its
' pixel size, projection name, data units and mask flag.
Imports System.Globalization

Public NotInheritable Class ImageStats
    Public ImageId As String
    Public ProjectionName As String
    Public DataUnits As String
    Public IsMasked As Boolean
    Public Mean As Double
    Public StdDev As Double
    Public Median As Double
    Public Width As Integer
    Public Height As Integer
    Private Shared ReadOnly Invariant As CultureInfo
End Class
