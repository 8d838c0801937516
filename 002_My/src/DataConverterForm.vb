Partial Class DataConverterForm

End Class
