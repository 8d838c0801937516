''' <summary>
''' Holds class state as private fields only: scalar Double, String, Boolean and Integer values,
''' plus one-dimensional String, Double and Integer arrays. Until something assigns them, every
''' array and string is Nothing, every number is zero and every Boolean is False. Any reader of an
''' array must therefore allocate or fill it first, or indexing it will throw.
''' </summary>
Public Class StationSeriesForm
    Private sfile As String
    Private ecR2FFZone As Double
    Private ecR2IFZone As Double
    Private ecWRP1 As Double
    Private ecWRP2 As Double
    Private ecR2Q As Double
    Private ecR2V As Double
    Private ecR2FID() As String
    Private ecR2FWL() As Double
    Private ecR2FH() As Double
    Private ecR2FQ() As Double
    Private ecR2FFA() As Double
    Private ecR2FV() As Double
    Private ecR2UWL() As Double
    Private ecR2UQ() As Double
    Private ecR2DWL() As Double
    Private ecR2DQ() As Double
    Private ecR2ADQ() As Double
    Private ecR2RccFile As String
    Private ecR2StationID As String
    Private ecR2RVID As String
    Private ecR2Curve As Boolean
    Private ecR2UpID As String
    Private ecR2DownID As String
    Private ecR2AllTReach As Boolean
    Private ecR2Sorted As Boolean
    Private ecR2nCurve As Integer
    Private ecR2nP1 As Integer
    Private ecR2FXID() As Integer
    Private ecR2TF() As Double
    Private ecR2nPa As Integer
    Private ecR2SnP1P2 As Integer
    Private ecR2SnP1P2Sort As Integer
    Private ecR2MinValue As Double
    Private ecR2MaxValue As Double
End Class
