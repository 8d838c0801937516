''' <summary>
''' Defines no-data and missing-value markers that share one value, so the two compare equal.
''' </summary>
Friend Module RasterConstants
    Public Const NoDataValue As Double = -99999.0
    Public Const MissingValue As Double = -99999.0
End Module
