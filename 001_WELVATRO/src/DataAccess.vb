''' <summary>
''' Keeps one shared set of OleDb data-access objects and settings for the whole assembly. These are
''' a main connection with its connection string, command text, command and query, two data
''' adapters, a working DataSet and a cached one, a table name, and folder paths. There are also
''' separate connection and path pairs for backup, archive and temp stores. Each property simply
''' reads or writes its private field, with no checks, opening or disposing, so callers decide when
''' objects are created, opened and closed. Because a module has a single copy, any assignment is
''' seen by every caller at once.
''' </summary>
Friend Module DataAccess
    ''' <summary>
    ''' Has no setter in its property, so only code inside this module can give it a value; until
    ''' then reads return Nothing.
    ''' </summary>
    Private _ProviderName As String
    Private _Connection As OleDb.OleDbConnection
    ''' <summary>
    ''' Stored apart from the Connection object, so setting this does not change the connection
    ''' string of the OleDbConnection held in _Connection; callers must keep the two in step.
    ''' </summary>
    Private _ConnectionString As String
    Private _CommandText As String
    ''' <summary>
    ''' Two independent adapters; nothing here ties either one to _Connection or to _DataSet, so
    ''' filling and updating are wired up by the caller.
    ''' </summary>
    Private _Adapter As OleDb.OleDbDataAdapter
    Private _ItemsAdapter As OleDb.OleDbDataAdapter
    Private _DataSet As System.Data.DataSet
    ''' <summary>
    ''' A second DataSet reference, replaced only through CachedDataSet; both DataSet properties
    ''' hand out the object they hold rather than a copy, so changes through one reader are seen by
    ''' all.
    ''' </summary>
    Private _CachedDataSet As System.Data.DataSet
    Private _Command As OleDb.OleDbCommand
    Private _Query As String
    Private _TableName As String
    ''' <summary>
    ''' Like _ProviderName, these folder paths are exposed read-only and can be set only from within
    ''' the module.
    ''' </summary>
    Private _DataFolder As String
    Private _LogFolder As String
    ''' <summary>
    ''' Backup, archive and temp each pair a connection with a path; the module never builds a
    ''' connection from its path, so the two are set and matched separately.
    ''' </summary>
    Private _BackupConnection As OleDb.OleDbConnection
    Private _BackupPath As String
    Private _ArchiveConnection As OleDb.OleDbConnection
    Private _ArchivePath As String
    Private _TempConnection As OleDb.OleDbConnection
    Private _TempPath As String

    Public ReadOnly Property ProviderName() As String
        Get
            Return _ProviderName
        End Get
    End Property
    Public Property Connection() As OleDb.OleDbConnection
        Get
            Return _Connection
        End Get
        Set(ByVal value As OleDb.OleDbConnection)
            _Connection = value
        End Set
    End Property
    Public Property ConnectionString() As String
        Get
            Return _ConnectionString
        End Get
        Set(ByVal value As String)
            _ConnectionString = value
        End Set
    End Property

    Public Property CommandText() As String
        Get
            Return _CommandText
        End Get
        Set(ByVal value As String)
            _CommandText = value
        End Set
    End Property
    Public Property Adapter() As OleDb.OleDbDataAdapter
        Get
            Return _Adapter
        End Get
        Set(ByVal value As OleDb.OleDbDataAdapter)
            _Adapter = value
        End Set
    End Property
    Public Property ItemsAdapter() As OleDb.OleDbDataAdapter
        Get
            Return _ItemsAdapter
        End Get
        Set(ByVal value As OleDb.OleDbDataAdapter)
            _ItemsAdapter = value
        End Set
    End Property
    Public Property DataSet() As System.Data.DataSet
        Get
            Return _DataSet
        End Get
        Set(ByVal value As System.Data.DataSet)
            _DataSet = value
        End Set
    End Property
    Public Property CachedDataSet() As System.Data.DataSet
        Get
            Return _CachedDataSet
        End Get
        Set(ByVal value As System.Data.DataSet)
            _CachedDataSet = value
        End Set
    End Property
    Public Property Command() As OleDb.OleDbCommand
        Get
            Return _Command
        End Get
        Set(ByVal value As OleDb.OleDbCommand)
            _Command = value
        End Set
    End Property
    Public Property Query() As String
        Get
            Return _Query
        End Get
        Set(ByVal value As String)
            _Query = value
        End Set
    End Property
    Public Property TableName() As String
        Get
            Return _TableName
        End Get
        Set(ByVal value As String)
            _TableName = value
        End Set
    End Property
    Public ReadOnly Property DataFolder() As String
        Get
            Return _DataFolder
        End Get
    End Property
    Public ReadOnly Property LogFolder() As String
        Get
            Return _LogFolder
        End Get
    End Property

    Public Property BackupConnection() As OleDb.OleDbConnection
        Get
            Return _BackupConnection
        End Get
        Set(ByVal value As OleDb.OleDbConnection)
            _BackupConnection = value
        End Set
    End Property
    Public Property BackupPath() As String
        Get
            Return _BackupPath
        End Get
        Set(ByVal value As String)
            _BackupPath = value
        End Set
    End Property

    Public Property ArchiveConnection() As OleDb.OleDbConnection
        Get
            Return _ArchiveConnection
        End Get
        Set(ByVal value As OleDb.OleDbConnection)
            _ArchiveConnection = value
        End Set
    End Property
    Public Property ArchivePath() As String
        Get
            Return _ArchivePath
        End Get
        Set(ByVal value As String)
            _ArchivePath = value
        End Set
    End Property

    Public Property TempConnection() As OleDb.OleDbConnection
        Get
            Return _TempConnection
        End Get
        Set(ByVal value As OleDb.OleDbConnection)
            _TempConnection = value
        End Set
    End Property
    Public Property TempPath() As String
        Get
            Return _TempPath
        End Get
        Set(ByVal value As String)
            _TempPath = value
        End Set
    End Property
End Module
