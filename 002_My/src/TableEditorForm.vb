Option Explicit On

''' <summary>
''' Form
''' </summary>
Public Class TableEditorForm

End Class
