' Declares the EvaluationForm class with an empty body, importing the OleDb namespace.
Imports System.Data.OleDb

Public Class EvaluationForm

End Class
