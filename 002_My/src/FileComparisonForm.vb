' Declares two private String fields, both Nothing until assigned, and imports Marshal and File
' members.
Imports System.Runtime.InteropServices.Marshal
Imports System.IO.File

Partial Public Class FileComparisonForm

    Private Sediment_Outpust_File_Loc1 As String, Sediment_Outpust_File_Loc2 As String

End Class
