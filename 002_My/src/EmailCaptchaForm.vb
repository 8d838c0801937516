' Declares a class holding a verification flag that starts False, an email string and a
' TextHolder.
Imports System.Net.Mail
Imports WinFormAnimation
Public Class EmailCaptchaForm
    Dim IsVerified As Boolean = False
    Private email As String
    Private holder As TextHolder

End Class
