Partial Public Class CompositeProvider
    Inherits DataProvider

    ''' <summary>
    ''' These ReadOnly fields can be assigned only in their declarations or in a constructor.
    ''' </summary>
    Public ReadOnly Tiles As MeshProject
    Public ReadOnly Legend As MapController2
    Public ReadOnly Clock As MapController
    Public ReadOnly Palette As LayerInfo

End Class
