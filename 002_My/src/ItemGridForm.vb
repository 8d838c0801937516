''' <summary>
''' Holds a read-only list of integer column values and a Boolean flag that starts False.
''' </summary>
Public Class ItemGridForm

    Private ReadOnly keepcolumn As New List(Of Integer)

    Private channgechk As Boolean = False

End Class
