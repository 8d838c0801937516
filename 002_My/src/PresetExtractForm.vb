Partial Public Class PresetExtractForm
End Class
