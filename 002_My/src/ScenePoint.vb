' One sampled value tied to a dataset and its image statistics, with its timestamp, index,
' confidence, validity flag and a list of sample arrays.
Imports System.Globalization

Public NotInheritable Class ScenePoint
    Public Location As EarthEngineDataset
    Public Stats As ImageStats
    Public Timestamp As Date
    Public Value As Double
    Public Index As Integer
    Public Confidence As Double
    Public IsValid As Boolean
    Public Samples As List(Of Double())
    Private Shared ReadOnly Invariant As CultureInfo
End Class
