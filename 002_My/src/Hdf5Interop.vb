' Declares a native binding into the HDF5 C library and plain data classes that describe datasets,
' a project and a progress callback.
Imports System.ComponentModel
Imports System.Runtime.InteropServices
Imports System.IO.Directory

Public Module Hdf5Interop

#Region "Imports Dependent on Outside Sources, DLLs, platform independent"

    ''' <summary>
    ''' Cdecl with ANSI marshalling sends the group name as 8-bit characters. The library writes the
    ''' link name into the caller's namebuf, limited by size, and returns the name length or a
    ''' negative value on failure.
    ''' </summary>
    <DllImport("hdf5.dll", CharSet:=CharSet.Ansi, CallingConvention:=CallingConvention.Cdecl)>
    Private Function H5Lget_name_by_idx(gid As Long, groupname As String, index_type As Integer, order As Int32, n As ULong, namebuf As Byte(), size As IntPtr, lapl_id As Int64) As IntPtr
    End Function
#End Region

    Public Class DatasetInfo

        Public _name As String
        Public _path As String
        Public _typeName As String
        Public _rank As Integer
        Public _isChunked As Boolean
        Public _dimensionX As Integer
        Public _dimensionY As Integer
        Public _minValue As Double
        Public _maxValue As Double
        Public _units As String

        Public ReadOnly Property Span As Double

    End Class

    Public Class ProjectData
        Public _title As String
        Public _description As String
        Public _datasets As List(Of DatasetInfo)
        Public _entries As List(Of TerrainModel.ModelFeature)
        Public _sourcePath As String

        Public ReadOnly Property TotalLength As Double

    End Class

    Friend NotInheritable Class ProgressHandler
        ''' <summary>
        ''' Takes an integer and a text message; it is Nothing unless assigned, so callers must
        ''' check before invoking.
        ''' </summary>
        Public _onProgress As Action(Of Integer, String)
    End Class

End Module
