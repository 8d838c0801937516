Partial Public Class SingleProvider
    Inherits DataProvider

    ''' <summary>
    ''' Because project is ReadOnly, it is set only during construction, so each provider keeps one
    ''' MeshProject.
    ''' </summary>
    Private ReadOnly project As MeshProject

End Class
