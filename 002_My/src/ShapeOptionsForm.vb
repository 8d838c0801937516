''' <summary>
''' Windows Forms window holding a style editor, OK and Cancel buttons and a fixed shape kind,
''' exposing its MapWinGIS drawing options read-only.
''' </summary>
Public Class ShapeOptionsForm
    Inherits System.Windows.Forms.Form

    Private ReadOnly _editor As ShapeStyleEditor
    Private ReadOnly _btnOk As Button
    Private ReadOnly _btnCancel As Button
    Private ReadOnly _options As MapWinGIS.ShapeDrawingOptions
    Private ReadOnly _shapeKind As ShapeKind

    Public ReadOnly Property DrawingOptions As MapWinGIS.ShapeDrawingOptions
End Class
