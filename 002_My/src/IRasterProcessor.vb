''' <summary>
''' Marks the raster processors (SignalProcessor, RasterLayer, GridStitcher) that layers, projects
''' and controllers hold as their sources.
''' </summary>
Public Interface IRasterProcessor
    ReadOnly Property ghqm As Single()()
    ReadOnly Property adiu As ShapeDocument
End Interface
