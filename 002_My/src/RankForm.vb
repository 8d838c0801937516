''' <summary>
''' Public class whose body declares no fields, properties or methods.
''' </summary>
Public Class RankForm
End Class
