' Declares DetailsForm2 with no members here, with drawing, text-rendering and cryptography
' namespaces brought into scope.
Imports System.Drawing.Drawing2D
Imports System.Drawing.Text
Imports System.Security.Cryptography

Public Class DetailsForm2

End Class
