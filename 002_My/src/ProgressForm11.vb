''' <summary>
''' Keeps private per-instance state of three strings and two Boolean flags.
''' </summary>
Public Class ProgressForm11

    Private firstText As String
    Private secondText As String
    Private thirdText As String
    Private firstFlag As Boolean
    Private secondFlag As Boolean

End Class
