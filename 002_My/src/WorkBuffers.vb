''' <summary>
''' Bundles coordinate and index arrays, an active-index list, a cancel flag, and stop and progress
''' callbacks.
''' </summary>
Friend NotInheritable Class WorkBuffers
    Public Xs As Double()
    Public Ys As Double()
    Public Zs As Double()
    Public Indices As Integer()
    Public ActiveIndices As List(Of Integer)
    Public IsCancelled As Boolean
    Public ShouldStop As Func(Of Boolean)
    Public ReportProgress As Action(Of Integer)
End Class
