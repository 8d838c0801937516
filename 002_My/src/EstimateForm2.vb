''' <summary>
''' Holds a Confirmed flag, unit text and its own copy of an ElevationTools.EstimateResult.
''' </summary>
Public Class EstimateForm2

    Public Confirmed As Boolean
    Private _unitText As String
    Private _estimate As ElevationTools.EstimateResult

End Class
