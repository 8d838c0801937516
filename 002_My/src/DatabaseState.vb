''' <summary>
''' Holds program-wide OleDb database state in one module, so all code shares the same values. The
''' main and cache stores each have a connection, connection string, data adapter and DataSet;
''' backup has a connection and string, and archive a connection and path. Nothing here opens or
''' links these values, so callers must keep each connection matched to its string. Folder, file
''' name, provider and data-source name can't be assigned from outside the module.
''' </summary>
Module DatabaseState
    Public ReadOnly Property DataFolder As String
    Public ReadOnly Property DataFileName As String
    Public ReadOnly Property ProviderName As String
    Public Property LastQuery As String
    Public Property MainConnection As System.Data.OleDb.OleDbConnection
    Public Property MainConnectionString As String
    Public Property CacheConnection As System.Data.OleDb.OleDbConnection
    Public Property CacheConnectionString As String
    Public Property SelectedTable As String
    Public Property MainAdapter As System.Data.OleDb.OleDbDataAdapter
    Public Property CacheAdapter As System.Data.OleDb.OleDbDataAdapter
    Public Property MainDataSet As System.Data.DataSet
    Public Property CacheDataSet As System.Data.DataSet
    Public Property ActiveCommand As System.Data.OleDb.OleDbCommand
    Public Property UserName As String
    Public Property LastMessage As String
    Public ReadOnly Property DataSourceName As String
    Public Property BackupConnection As System.Data.OleDb.OleDbConnection
    Public Property BackupConnectionString As String
    Public Property ArchiveConnection As System.Data.OleDb.OleDbConnection
    Public Property ArchivePath As String
End Module
