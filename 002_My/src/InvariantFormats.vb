' Keeps one private, read-only CultureInfo for use by this module's members.
Imports System.Globalization

Public Module InvariantFormats
    Private ReadOnly culture As CultureInfo
End Module
