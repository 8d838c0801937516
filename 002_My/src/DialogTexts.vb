''' <summary>
''' Holds eight writable module-wide strings: button captions plus title, message, warning and error
''' texts.
''' </summary>
Friend Module DialogTexts
    Public ButtonOkText As String
    Public ButtonCancelText As String
    Public ButtonRetryText As String
    Public ButtonHelpText As String
    Public TitleText As String
    Public MessageText As String
    Public WarningText As String
    Public ErrorText As String
End Module
