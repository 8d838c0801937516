Partial Class ModelTreeForm
End Class
