Partial Public Class RasterReprojectionForm

    Private _inputFile As String
    Private _originX As Double
    Private _originY As Double
    Private _pixelWidth As Double
    Private _pixelHeight As Double
    Private _noDataValue As Double
    Private _projectionWkt As String
    ''' <summary>
    ''' Stores the pixel type as a value of GDAL's DataType enumeration.
    ''' </summary>
    Private _dataType As OSGeo.GDAL.DataType
    Private _bands As PathLists.ImageBand()
    Private _outputFile As String
    ''' <summary>
    ''' Starts as False, the Boolean default, and stays so until code in the class sets it.
    ''' </summary>
    Private _cancelRequested As Boolean
    Private _scaleFactor As Double

End Class
