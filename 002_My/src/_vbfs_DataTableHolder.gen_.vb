''' <summary>
''' Shares one DataTable reference project-wide. It is Nothing until assigned.
''' </summary>
Module DataTableHolder
    Private mActiveTable As System.Data.DataTable

    Public Property ActiveTable As System.Data.DataTable
End Module
