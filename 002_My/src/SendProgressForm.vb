Imports MimeKit

''' <summary>
''' Dialog showing send progress, timing and sender credentials while the message goes out.
''' </summary>
Public Class SendProgressForm

    Dim CurrentStep As Integer
    Dim UseCustomValues As Boolean
    Dim SenderName As String
    Dim SenderEmail As String
    Dim AttachmentPath As String
    Dim ParameterA As String
    Dim MessageSubject As String
    Dim ParameterB As String
    Dim ParameterC As String
    Dim ParameterD As String
    Dim IsReady As Boolean
    Dim SupportMessage As MimeMessage
    Dim StartTime As TimeSpan
    Dim ElapsedTime As TimeSpan

End Class
