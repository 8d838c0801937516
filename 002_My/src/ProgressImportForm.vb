Partial Class ProgressImportForm
End Class
