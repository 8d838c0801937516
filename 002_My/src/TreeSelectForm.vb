' Keeps a parent IFeatureSource2, one attribute string per TreeNode, a saved flag and RunOptions
' entries.
Imports System.Windows.Forms.VisualStyles

Public Class TreeSelectForm
    Private _parent As IFeatureSource2
    Private ReadOnly _elementAttributes As Dictionary(Of TreeNode, String)
    Private _wasSaved As Boolean
    Public ReadOnly Entries As List(Of RunOptions)

End Class
