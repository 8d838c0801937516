Option Infer Off

Partial Public Class ConfirmForm

End Class
