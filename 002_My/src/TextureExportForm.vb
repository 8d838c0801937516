' Holds export state: a MeshProject, a MapController, a layer handle, a field name and index, a
' value range, an output path and an exporting flag.
Partial Public Class TextureExportForm

    Private Const ZValueField As String = "TIN Z Value", FlowDepthField As String = "Flow Depth", TextureField As String = "Texture"

    Private _mesh As MeshProject, _map As MapController, _layerHandle As Integer, _fieldName As String
    Private _minValue, _maxValue As Double, _outputPath As String, _isExporting As Boolean, _fieldIndex As Integer

End Class
