Public Class PointEntryForm

    'this for Breach
    Private breachErosion() As Double
    ''' <summary>
    ''' Starts at 0; the array above stays Nothing until first sized.
    ''' </summary>
    Private breachValue As Double

End Class
