''' <summary>
''' Public parallel arrays of record ids, X and Y coordinates, part starts and counts, and weights,
''' with a loaded flag and record and part counts.
''' </summary>
Public Class ShapeStats

#Region "Fields"

    Public _recordIds() As Integer

    Public _xs() As Double

    Public _ys() As Double

    Public _partStarts() As Integer

    Public _partCounts() As Integer

    Public _weights() As Double

    Public _isLoaded As Boolean

#End Region '"Fields"

#Region "Properties"

    Public ReadOnly Property RecordCount As Integer

    Public ReadOnly Property PartCount As Integer

#End Region '"Properties"

End Class
