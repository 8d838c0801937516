' Declares the login form's state: a fixed users file path, a remember-login flag and saved
' username-password pairs.
Imports System.ComponentModel
Imports System.IO.Compression

Public Class LoginForm2
    Private ReadOnly usersFilePath As String
    Public RememberLogin As Boolean
    Private savedCredentials As List(Of Credential)

    Private Structure Credential
        Dim Username As String
        Dim Password As String
    End Structure

End Class
