Option Infer Off

Partial Public Class ProgressForm3

End Class
