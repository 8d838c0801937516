' Declares the form's MapWinGIS GeoProjection field and a public Coordinates string that other
' code can read.
Imports CircularProgressBar
Imports MapWinGIS

Public Class CoordinateForm2
    Dim GeoPro As MapWinGIS.GeoProjection
    Public Coordinates As String
End Class
