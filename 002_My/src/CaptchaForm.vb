' Adds a public verification flag and a TextHolder field to the form.
Option Infer Off

Partial Public Class CaptchaForm
    Public _isVerified As Boolean
    Dim myX As TextHolder
End Class
