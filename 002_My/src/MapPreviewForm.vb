' Declares a form class with no members, importing the MapWinGIS namespace.
Imports MapWinGIS
Public Class MapPreviewForm
End Class
