Partial Public Class GridPreviewForm

End Class
