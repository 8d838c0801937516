' Sealed startup form tracking a finish flag, a step counter and which startup error occurred.
Imports System.Data.OleDb
Imports System.Data.SqlClient
Imports System.Threading.Thread

Public NotInheritable Class StartupForm
    Private finish As Boolean = False
    Private step_value As Integer
    Private Enum StartupError
        ''' <summary>
        ''' Zero is NoError, so MainError starts there until something assigns it.
        ''' </summary>
        NoError = 0
        AccessEngine = 1
        FetchData = 2
        InternetConnection = 3
    End Enum
    ''' <summary>
    ''' Gets the main working error.
    ''' </summary>
    Private MainError As StartupError


End Class
