' Declares the shared and per-instance state of the chart export form, along with Win32 clipboard
' interop and a snapshot type. The snapshot type holds chart state as image bytes plus nested
' lists of legend items. Undo and redo history are kept as two lists of these snapshots. A set of
' Boolean flags and stored scale, width and height values sit beside the chart references.
Option Strict On
Option Explicit On
Option Infer Off

Imports System.Drawing.Drawing2D
Imports System.Drawing.Imaging
Imports System.Globalization
Imports System.Runtime.InteropServices
Imports System.Windows.Forms.DataVisualization.Charting

Partial Public Class ChartExportForm2
    Private Const PresetFileExtension As String = ".scp"
    Private Const MaxPreviewDimension As Integer = 40
    Private Const MaxPreviewArea As Double = 150000000.0
    Private Shared ReadOnly InvariantCulture As CultureInfo
    Private Shared LastVariable As String
    Private Shared ReadOnly NameDict As String()
    Private Shared ReadOnly ColumnDict As String()
    Private Shared ReadOnly FontSizeDict As String()
    Private Shared ReadOnly LineThicknessDict As String()
    Private Shared ReadOnly MarkerSizeDict As String()
    Private Shared ReadOnly LineDashStyleDict As String()
    Private Shared ReadOnly ExtraDict As String()
    Private MainChart As Chart
    Private SnapshotChart As Chart
    Private OriginalProperties As ChartSnapshot
    Private DefaultProperties As ChartSnapshot
    ''' <summary>
    ''' ReadOnly fixes only the list reference, so entries can still be added, removed or cleared.
    ''' </summary>
    Private ReadOnly UndoStack As List(Of ChartSnapshot)
    Private ReadOnly RedoStack As List(Of ChartSnapshot)
    Private LastActionText As String
    Private RestoringState As Boolean
    Private SyncingControls As Boolean
    Private TreeSelectedChecked As Boolean
    Private AspectRatio As Double
    Private LastRequestedScale As Double
    Private LastRequestedWidth As Double
    Private LastRequestedHeight As Double
    Private BestFitAttempt As Integer
    Private RenderChart As Chart
    Private PreviewExportImage As Drawing.Bitmap
    Private Shared ReadOnly ExtraNames As String()

    ''' <summary>
    ''' Every import here is Shared, and the class is NotInheritable, so it serves only as a holder
    ''' for the native entry points.
    ''' </summary>
    Private NotInheritable Class NativeClipboard
        ''' <summary>
        ''' SetLastError:=True lets Marshal.GetLastWin32Error report why a call returning False or
        ''' IntPtr.Zero failed.
        ''' </summary>
        <DllImport("user32.dll", EntryPoint:="OpenClipboard", SetLastError:=True)>
        Friend Shared Function OpenClipboard(hWndNewOwner As IntPtr) As Boolean
        End Function

        <DllImport("user32.dll", EntryPoint:="EmptyClipboard", SetLastError:=True)>
        Friend Shared Function EmptyClipboard() As Boolean
        End Function

        ''' <summary>
        ''' A zero IntPtr return means the data was not placed on the clipboard.
        ''' </summary>
        <DllImport("user32.dll", EntryPoint:="SetClipboardData", SetLastError:=True)>
        Friend Shared Function SetClipboardData(uFormat As UInteger, hMem As IntPtr) As IntPtr
        End Function

        <DllImport("user32.dll", EntryPoint:="CloseClipboard", SetLastError:=True)>
        Friend Shared Function CloseClipboard() As Boolean
        End Function

        ''' <summary>
        ''' Without SetLastError, a failure here is visible only through the False return.
        ''' </summary>
        <DllImport("gdi32.dll", EntryPoint:="DeleteEnhMetaFile")>
        Friend Shared Function DeleteEnhMetaFile(hemf As IntPtr) As Boolean
        End Function
    End Class

    ''' <summary>
    ''' Its fields have no initializers, so both start as Nothing until assigned.
    ''' </summary>
    Private NotInheritable Class ChartSnapshot
        Public ImageBytes As Byte()
        Public LegendGroups As List(Of List(Of LegendItem))
    End Class

End Class
