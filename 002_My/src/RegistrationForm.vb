' Stores fields for a registration mail: public subject, body, details and a MimeKit message, plus
' private captcha, outcome and message text.
Imports MailKit
Imports MailKit.Net.Smtp
Imports MailKit.Security
Imports MimeKit
Imports Newtonsoft.Json.Linq

Public Class RegistrationForm
    Public Subject As String
    Public Body As String
    Public Details As String
    Public MailMessage As MimeMessage
    Private Texts As TextHolder

    Private Succeeded As Boolean
    Private CaptchaCode As String
    Private ResultText As String
    Private ErrorText As String

End Class
