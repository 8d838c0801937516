''' <summary>
''' One row of a reach's stage–area table: the stage as depth off the normal pool and the volume
''' increment the user gave for it.
''' </summary>
Public Class SedimentCrossSectionForm
    Public DepthoffNormalPool As Double
    Public VolIncrement As Double
End Class
