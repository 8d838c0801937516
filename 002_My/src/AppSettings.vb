' Keeps one process-wide set of configuration values. Each value sits in a private module-level
' field and is reached through a property of matching name. Because a Module's members are shared,
' every caller reads and writes the same single copy. Properties with a setter can be changed from
' anywhere in the program. Those without one can only be read from outside, and their fields
' change only through code inside this module.
Option Infer Off
Imports System.Net.Mail

''' <summary>
''' Module members are implicitly Shared, so no instance is created and the values last for the
''' whole run of the process.
''' </summary>
Module AppSettings
    ''' <summary>
    ''' Only the first two string fields back writable properties; the string fields after them, up
    ''' to _themeName, back read-only ones.
    ''' </summary>
    Private _pageFolder As String
    Private _pageSuffix As String
    Private _baseAddress As String
    Private _hostAddress As String
    Private _userAgentText As String
    Private _cacheRootPath As String
    Private _tempFolderPath As String
    Private _serverLabel As String
    Private _emptyMessage As String
    Private _contentKind As String
    Private _itemSeparator As String
    Private _defaultPageName As String
    Private _localeName As String
    Private _themeName As String
    ''' <summary>
    ''' Integer fields start at 0, so MaxRetryCount, TimeoutSeconds, PageLength and ListenPort read
    ''' 0 until their fields are assigned inside this module.
    ''' </summary>
    Private _maxRetryCount As Integer
    Private _timeoutSeconds As Integer
    Private _pageLength As Integer
    Private _listenPort As Integer
    ''' <summary>
    ''' Every field from here to the end backs a read-write property, so any part of the program can
    ''' replace the value at run time; the string ones read as Nothing until set.
    ''' </summary>
    Private _loginName As String
    Private _loginSecret As String
    Private _proxyHost As String
    Private _proxyUser As String
    Private _replyAddress As String
    Private _notifyAddress As String
    Private _footerCaption As String
    Private _headerCaption As String
    Private _styleSheetName As String
    Private _iconName As String
    Private _exportPath As String
    Private _importPath As String
    ''' <summary>
    ''' These integer settings have no range checks, so zero or negative values pass through their
    ''' setters unchanged.
    ''' </summary>
    Private _retryDelay As Integer
    Private _bufferSize As Integer
    Private _pageCount As Integer
    Private _poolSize As Integer

    ''' <summary>
    ''' The setter stores the value as given, without trimming or checking, so an empty string or
    ''' Nothing is kept and returned as is.
    ''' </summary>
    Public Property PageFolder As String
        Get
            Return _pageFolder
        End Get
        Set(value As String)
            _pageFolder = value
        End Set
    End Property
    Public Property PageSuffix As String
        Get
            Return _pageSuffix
        End Get
        Set(value As String)
            _pageSuffix = value
        End Set
    End Property
    ''' <summary>
    ''' Has no setter, so outside code can only read it, and assigning to BaseAddress from elsewhere
    ''' is a compile error.
    ''' </summary>
    Public ReadOnly Property BaseAddress As String
        Get
            Return _baseAddress
        End Get
    End Property
    Public ReadOnly Property HostAddress As String
        Get
            Return _hostAddress
        End Get
    End Property
    Public ReadOnly Property UserAgentText As String
        Get
            Return _userAgentText
        End Get
    End Property
    Public ReadOnly Property CacheRootPath As String
        Get
            Return _cacheRootPath
        End Get
    End Property
    Public ReadOnly Property TempFolderPath As String
        Get
            Return _tempFolderPath
        End Get
    End Property
    Public ReadOnly Property ServerLabel As String
        Get
            Return _serverLabel
        End Get
    End Property
    Public ReadOnly Property EmptyMessage As String
        Get
            Return _emptyMessage
        End Get
    End Property
    Public ReadOnly Property ContentKind As String
        Get
            Return _contentKind
        End Get
    End Property
    Public ReadOnly Property ItemSeparator As String
        Get
            Return _itemSeparator
        End Get
    End Property
    Public ReadOnly Property DefaultPageName As String
        Get
            Return _defaultPageName
        End Get
    End Property
    Public ReadOnly Property LocaleName As String
        Get
            Return _localeName
        End Get
    End Property
    Public ReadOnly Property ThemeName As String
        Get
            Return _themeName
        End Get
    End Property
    ''' <summary>
    ''' Returns the field directly with no fallback, so an unset value reads as 0 rather than as
    ''' some default count.
    ''' </summary>
    Public ReadOnly Property MaxRetryCount As Integer
        Get
            Return _maxRetryCount
        End Get
    End Property
    Public ReadOnly Property TimeoutSeconds As Integer
        Get
            Return _timeoutSeconds
        End Get
    End Property
    Public ReadOnly Property PageLength As Integer
        Get
            Return _pageLength
        End Get
    End Property
    Public ReadOnly Property ListenPort As Integer
        Get
            Return _listenPort
        End Get
    End Property
    ''' <summary>
    ''' Setters in this group do plain assignment, so the last write from anywhere wins and later
    ''' readers all see that value.
    ''' </summary>
    Public Property LoginName As String
        Get
            Return _loginName
        End Get
        Set(value As String)
            _loginName = value
        End Set
    End Property
    Public Property LoginSecret As String
        Get
            Return _loginSecret
        End Get
        Set(value As String)
            _loginSecret = value
        End Set
    End Property
    Public Property ProxyHost As String
        Get
            Return _proxyHost
        End Get
        Set(value As String)
            _proxyHost = value
        End Set
    End Property
    Public Property ProxyUser As String
        Get
            Return _proxyUser
        End Get
        Set(value As String)
            _proxyUser = value
        End Set
    End Property
    Public Property ReplyAddress As String
        Get
            Return _replyAddress
        End Get
        Set(value As String)
            _replyAddress = value
        End Set
    End Property
    Public Property NotifyAddress As String
        Get
            Return _notifyAddress
        End Get
        Set(value As String)
            _notifyAddress = value
        End Set
    End Property
    Public Property FooterCaption As String
        Get
            Return _footerCaption
        End Get
        Set(value As String)
            _footerCaption = value
        End Set
    End Property
    Public Property HeaderCaption As String
        Get
            Return _headerCaption
        End Get
        Set(value As String)
            _headerCaption = value
        End Set
    End Property
    Public Property StyleSheetName As String
        Get
            Return _styleSheetName
        End Get
        Set(value As String)
            _styleSheetName = value
        End Set
    End Property
    Public Property IconName As String
        Get
            Return _iconName
        End Get
        Set(value As String)
            _iconName = value
        End Set
    End Property
    Public Property ExportPath As String
        Get
            Return _exportPath
        End Get
        Set(value As String)
            _exportPath = value
        End Set
    End Property
    Public Property ImportPath As String
        Get
            Return _importPath
        End Get
        Set(value As String)
            _importPath = value
        End Set
    End Property
    ''' <summary>
    ''' Accepts any Integer; nothing here fixes a unit or a minimum, so every caller must give the
    ''' number the same meaning.
    ''' </summary>
    Public Property RetryDelay As Integer
        Get
            Return _retryDelay
        End Get
        Set(value As Integer)
            _retryDelay = value
        End Set
    End Property
    Public Property BufferSize As Integer
        Get
            Return _bufferSize
        End Get
        Set(value As Integer)
            _bufferSize = value
        End Set
    End Property
    Public Property PageCount As Integer
        Get
            Return _pageCount
        End Get
        Set(value As Integer)
            _pageCount = value
        End Set
    End Property
    ''' <summary>
    ''' Like the other setters, it stores the value without validation, so a value of 0 is kept as
    ''' 0.
    ''' </summary>
    Public Property PoolSize As Integer
        Get
            Return _poolSize
        End Get
        Set(value As Integer)
            _poolSize = value
        End Set
    End Property
End Module
