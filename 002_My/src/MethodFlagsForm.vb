Partial Public Class MethodFlagsForm
End Class
