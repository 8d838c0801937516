' Plain holder for a mesh name with separate X, Y and integer Id arrays.
Imports OSGeo.GDAL

Public Class MeshData
#Region "Process"
    Public Name As String
    Public Xs As Double()
    Public Ys As Double()
    Public Ids As Integer()

#End Region
End Class
