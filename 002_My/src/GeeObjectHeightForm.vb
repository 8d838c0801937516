' Part of a partial class that keeps a busy flag, the selected asset id, dataset names and the
' object-height layer title.
Imports System.Globalization

Partial Public Class GeeObjectHeightForm
    Private isBusy As Boolean
    Private selectedAssetId As String
    Private Shared ReadOnly Invariant As CultureInfo
    Private Shared ReadOnly DatasetNames() As String
    Private Const ObjectHeightLayerName As String = "Object Height (DSM - DTM)"
End Class
