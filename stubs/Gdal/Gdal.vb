' Stand-in for the GDAL/OGR/OSR bindings (namespaces OSGeo.GDAL, OSGeo.OGR, OSGeo.OSR): the program
' only declares these types, so they are types only.
Namespace OSGeo.GDAL
    Public Class Dataset
    End Class

    Public Class Band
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
    End Class
End Namespace
