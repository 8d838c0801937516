''' <summary>
''' Holds one public Boolean flag, IsBusy, which callers can set and read.
''' </summary>
Public Class ProgressForm4
    Public IsBusy As Boolean
End Class
