''' <summary>
''' Form for composing a support or feedback email with attachments.
''' </summary>
Public Class ComposeMailForm

    Dim ImageAdded As Boolean 'Bool var to check of image exists
    Dim ImageNam As String
    Dim CaptionText As String
    Dim TestImagLoc As String
    Dim MapCap As String
    Dim CaptionSize As Integer
    Dim BackgroundWorker1_result As String
    Dim AttachArr() As String
    Dim Emailtab As TextHolder

End Class
