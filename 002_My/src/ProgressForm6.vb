' Holds one public Boolean flag, False by default, that code outside the form can read and set.
Partial Public Class ProgressForm6

    Public IsCancelled As Boolean

End Class
