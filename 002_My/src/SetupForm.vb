' Builds the setup form through designer initialization and keeps a few per-instance and shared
' fields.
Imports System.Globalization

Partial Public Class SetupForm

    Private _flag As Boolean
    ''' <summary>
    ''' One culture-independent formatting setting shared by every form instance.
    ''' </summary>
    Private Shared ReadOnly Invariant As CultureInfo = CultureInfo.InvariantCulture
    Private Shared ReadOnly Values As String()
    Private _text As String

    Public Sub New()

        ' Llamada necesaria para el Diseñador.
        InitializeComponent()

    End Sub
End Class
