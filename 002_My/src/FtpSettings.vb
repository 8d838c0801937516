' Declares the FTP profile types and a shared FluentFTP configuration. ProfileEntry nests a
' FeatureFlags value and a TransferOptions value, and AppState2 keeps three profiles. All of these
' are structures, so they are copied on assignment.
Option Strict On

Public Module FtpSettings
    Public ReadOnly Property Config As FluentFTP.FtpConfig

    ''' <summary>
    ''' Private, so only code inside this module can read or change it.
    ''' </summary>
    Private _connectionCount As Integer

    ''' <summary>
    ''' In a structure, Dim declares Public fields, so every field here is reachable from other
    ''' files.
    ''' </summary>
    Public Structure ProfileEntry
        Dim _name As String
        Dim _flags As FeatureFlags
        Dim Options As TransferOptions
    End Structure

    ''' <summary>
    ''' All fifteen flags start as False.
    ''' </summary>
    Public Structure FeatureFlags
        Dim _flagA As Boolean
        Dim _flagB As Boolean
        Dim _flagC As Boolean
        Dim _flagD As Boolean
        Dim _flagE As Boolean
        Dim _flagF As Boolean
        Dim _flagG As Boolean
        Dim _flagH As Boolean
        Dim _flagI As Boolean
        Dim _flagJ As Boolean
        Dim _flagK As Boolean
        Dim _flagL As Boolean
        Dim _flagM As Boolean
        Dim _flagN As Boolean
        Dim _flagO As Boolean
    End Structure

    ''' <summary>
    ''' The numeric options start at zero and the Boolean options start as False.
    ''' </summary>
    Public Structure TransferOptions
        Dim _port As Integer
        Dim _timeout As Integer
        Dim _retryCount As Integer
        Dim _useBinary As Boolean
        Dim _speed As Double
        Dim _bufferSize As Integer

        Dim _progress As Double
        Dim _connections As Integer
        Dim _isPassive As Boolean
        Dim _readTimeout As Integer
        Dim _writeTimeout As Integer

        Dim _useSsl As Boolean
        Dim _keepAlive As Boolean
        Dim _overwrite As Boolean

        Dim _chunkSize As Integer

    End Structure

End Module
