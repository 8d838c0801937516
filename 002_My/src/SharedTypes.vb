''' <summary>
''' Types that the declarations name; they hold no members because no code reads any yet.
''' </summary>
Public Class BitArray64
End Class

''' <summary>
''' Each class from here on declares no members, so an instance holds only its identity and Object's
''' members.
''' </summary>
Public Class EarthEngineDataset
End Class

Public Class ElevationSample
End Class

Public Class FloatBuffer
End Class

Public Class GridHeader
End Class

Public Class GridInterpolator
End Class

Public Class ImageSpec
End Class

Public Class LabelSet
End Class

Public Class LayerMetadata
End Class

Public Class LayerRecord
End Class

Public Class LayerSelection
End Class

Public Class MeshSolver
End Class

Public Class ObservationSummary
End Class

Public Class ProgressHost
End Class

Public Class ProjectSettings
End Class

Public Class RasterHeader
End Class

Public Class RequestContext
End Class

Public Class ResultStore
End Class

Public Class ResultVariable
End Class

Public Class RunStatistics
End Class

Public Class ServerConnection
End Class

Public Class Setting
End Class

Public Class ShapefileSource
End Class

Public Class SolverPoint
End Class

Public Class SpatialLayer
End Class

Public Class SurfaceGrid
End Class

Public Class SurfaceVertexData
End Class

Public Class TerrainStatistics
End Class

Public Class TextHolder
End Class

Public Class TimeStepResult
End Class

''' <summary>
''' Friend and MustInherit, so only code in this assembly can name it, and only a derived class can
''' be created.
''' </summary>
Friend MustInherit Class SolverBase
End Class

''' <summary>
''' Adds nothing to Form, so an instance behaves exactly as a plain Form.
''' </summary>
Public Class LayeredOverlayForm
    Inherits Form
End Class
