' Holds a GDAL dataset with a fixed file path, band index and raster size.
Imports OSGeo.GDAL

Partial Public Class RasterSource
    Implements IDisposable
    Private gdalDataset As Dataset
    Private ReadOnly filePath As String
    Private ReadOnly bandIndex As Integer
    Private ReadOnly rasterWidth As Integer
    Private ReadOnly rasterHeight As Integer

    Public Sub Dispose() Implements IDisposable.Dispose
        gdalDataset?.Dispose()
        ' Clearing the field means a repeated Dispose call does nothing, because ?. then skips the
        ' call.
        gdalDataset = Nothing
    End Sub

    'Neu 27.10.2022
End Class
