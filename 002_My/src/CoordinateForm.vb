''' <summary>
''' Declares shared state: a public result code and confirmation flag, a MapWinGIS projection, and
''' temporary X and Y doubles.
''' </summary>
Public Class CoordinateForm
    Public ResultCode As Integer
    Dim Projection As MapWinGIS.GeoProjection
    Public IsConfirmed As Boolean
    Dim myXtemp As Double
    Dim myYtemp As Double
End Class
