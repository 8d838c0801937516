''' <summary>
''' Holds one public ElevationTools.PointLayer field, TePr, that other code assigns and reads.
''' </summary>
Public Class DemSettingsForm
    Public TePr As ElevationTools.PointLayer

End Class
