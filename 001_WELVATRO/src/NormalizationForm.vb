Partial Class NormalizationForm

End Class
