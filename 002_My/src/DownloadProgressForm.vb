''' <summary>
''' Declares DownloadProgressForm, which has no members or behavior in this code.
''' </summary>
Public Class DownloadProgressForm

End Class
