' Stand-in for the GDAL/OGR/OSR bindings (namespaces OSGeo.GDAL, OSGeo.OGR, OSGeo.OSR): the program
' only declares these types, so they are types only, apart from the few members the raster sources
' call: Dispose, Band.YSize and Band.ReadRaster. Nothing native stands behind them, so a read fails.
Namespace OSGeo.GDAL
    Public Class Dataset
        Implements IDisposable

        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub
    End Class

    Public Class Band
        Implements IDisposable

        Public ReadOnly Property YSize As Integer

        Public Function ReadRaster(xOff As Integer, yOff As Integer, xSize As Integer, ySize As Integer, buffer As Single(), buf_xSize As Integer, buf_ySize As Integer, pixelSpace As Integer, lineSpace As Integer) As CPLErr
            Return CPLErr.CE_Failure
        End Function

        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub
    End Class

    Public Enum CPLErr
        CE_None = 0
        CE_Failure = 3
    End Enum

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
