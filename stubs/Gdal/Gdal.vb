' Stand-in for the GDAL/OGR/OSR bindings (namespaces OSGeo.GDAL, OSGeo.OGR, OSGeo.OSR). There is no
' GDAL here and nothing in the program opens a dataset, so these hold no native objects: Dispose has
' nothing to release and a band has no pixels.
Namespace OSGeo.GDAL
    Public Class Dataset
        Implements IDisposable

        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub
    End Class

    Public Class Band
        Implements IDisposable

        Public ReadOnly Property YSize As Integer

        ''' <summary>The band has no pixels, so the buffer is left as it is.</summary>
        Public Sub ReadRaster(xOff As Integer, yOff As Integer, xSize As Integer, ySize As Integer, buffer As Single(),
                              buf_xSize As Integer, buf_ySize As Integer, pixelSpace As Integer, lineSpace As Integer)
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub
    End Class

    Public Enum DataType
        GDT_Unknown
    End Enum
End Namespace

Namespace OSGeo.OGR
    Public Class Layer
    End Class

    Public Class FeatureDefn
    End Class
End Namespace

Namespace OSGeo.OSR
    Public Class CoordinateTransformation
        Implements IDisposable

        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub
    End Class
End Namespace
