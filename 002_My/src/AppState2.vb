''' <summary>
''' Shared application state, grouped by screen: message-form paths, three FTP profiles and a log
''' buffer, setup-program details, a document output path, photo-gallery browsing data and history
''' lists. The nested structures give ServerDetails and the two lists their shape. Members are
''' module-level, so they are reachable everywhere without qualification and start at their type
''' defaults.
''' </summary>
Module AppState2
#Region "Form_Message"
    Public Property InstallDir As String
    Public Property ConfigPath As String

    ''' <summary>
    ''' ProfileEntry is a structure, so a field cannot be set through this property directly; copy
    ''' it to a local, edit the copy, then assign it back.
    ''' </summary>
    Public Property ProfileA As FtpSettings.ProfileEntry
    Public Property ProfileB As FtpSettings.ProfileEntry
    Public Property ProfileC As FtpSettings.ProfileEntry
    ''' <summary>
    ''' Holds Nothing until assigned, so a StringBuilder must be created before anything is
    ''' appended.
    ''' </summary>
    Public Property LogText As Text.StringBuilder
#End Region

#Region "TabSupport Variable"
    ''' <summary>
    ''' A ReadOnly field can be assigned only while the module initializes; everywhere else it can
    ''' only be read.
    ''' </summary>
    Public ReadOnly SupportText As String
#End Region

#Region "TabSetupProgram Variable"

    Public SetupTitle As String
    Public SetupVersion As String
    Public SetupPath As String

    Public ServerDetails As ServerInfo
    Public SendTime As Date
    Public ClockTime As Date

#End Region

#Region "Document OutPoint"
    Public DocumentPath As String
#End Region

#Region "PhotoGallery"
    Public GalleryFolder As String
    Public GalleryFiles As List(Of String)
    Public GalleryImage As Image
    Public GalleryIndex As Integer
    Public GalleryCount As Integer

    ''' <summary>
    ''' Both lists hold structure copies, so an entry read by index must be stored back into the
    ''' list after editing.
    ''' </summary>
    Public Property History As List(Of LogEntry)
    Public Property LogEntries As List(Of HistoryEntry)
    Public LastUpdate As Date
#End Region

    Public Structure LogEntry
        Public _source As String
        Public _time As Date
        Public _title As String
        Public _message As String
        Public _code As Integer
        Public _details As String
    End Structure

    Public Structure HistoryEntry
        Public _name As String
        Public _path As String
        Public _version As String
        Public _size As Integer
        Public _checksum As String
        Public _date As Date
        Public _category As String
        Public _notes As String
    End Structure

    Public Structure ServerInfo
        Public _address As String
        Public _account As String
        Public _folder As String
        Public _description As String
    End Structure

End Module
