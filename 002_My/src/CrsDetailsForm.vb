' Declares a public class holding two public fields, a string and a Boolean, with no logic of its
' own.
Imports System.Windows.Forms
Public Class CrsDetailsForm
    Public prevnode As String
    Public Loaded As Boolean
End Class
