''' <summary>
''' Marks the raster processors (SignalProcessor, RasterLayer, GridStitcher) that layers, projects
''' and controllers hold as their sources.
''' </summary>
Public Interface IRasterProcessor
End Interface
