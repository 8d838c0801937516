''' <summary>
''' Keeps private per-instance state: three strings, one Double and three Boolean flags.
''' </summary>
Public Class ComboProgressForm

    Private firstText As String
    Private firstValue As Double
    Private firstFlag As Boolean
    Private secondText As String
    Private secondFlag As Boolean
    Private thirdFlag As Boolean
    Private thirdText As String

End Class
