''' <summary>
''' The reaches of a sediment project, in the order the user added them, and their extents on the
''' map.
''' </summary>
Public Class SedimentReachList
    Inherits List(Of SedimentReachAreaForm)

    ''' <summary>
    ''' True while the stage–volume screen is open.
    ''' </summary>
    Public StageVolumeIsActive As Boolean

    ''' <summary>
    ''' The extent polygons of these reaches; reaches given without one are left out.
    ''' </summary>
    Public Function GetExtentShapes(reaches As List(Of SedimentReachAreaForm)) As List(Of MapWinGIS.Shape)
        Dim shapes As New List(Of MapWinGIS.Shape)
        For Each reach In reaches
            If reach.Extent IsNot Nothing Then shapes.Add(reach.Extent)
        Next
        Return shapes
    End Function

    ''' <summary>
    ''' The points of each extent polygon of GetExtentShapes.
    ''' </summary>
    Public Function GetExtentPoly(reaches As List(Of SedimentReachAreaForm)) As List(Of List(Of MapWinGIS.Point))
        Dim polys As New List(Of List(Of MapWinGIS.Point))
        For Each shape In GetExtentShapes(reaches)
            Dim poly As New List(Of MapWinGIS.Point)
            For k = 0 To shape.NumPoints - 1
                poly.Add(shape.Point(k))
            Next
            polys.Add(poly)
        Next
        Return polys
    End Function

End Class
