Partial Class ConfigurationForm2

End Class
