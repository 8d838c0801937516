Imports Microsoft.VisualBasic.ApplicationServices
Imports WELVATRO
Imports WinFormAnimation
Imports System.IO.Compression
Imports SharpDX

''' <summary>
''' Partial class; its controls and component container are declared in DemDisplayForm.Designer.vb.
''' </summary>
Public Class DemDisplayForm
    'To pass values to and from this dialog: one must set these properties:
    Public SourcePath As String
    Public PointModel As HelixToolkit.Wpf.SharpDX.PointGeometryModel3D

End Class
