' Adds one form-level Boolean field, False until assigned, to the editor form.
Option Infer Off

Partial Public Class DataEditorForm
    Dim newpump As Boolean

End Class
