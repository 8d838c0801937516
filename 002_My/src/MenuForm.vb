Option Infer Off
Imports System.Environment
Imports System.Windows.Forms.VisualStyles.VisualStyleElement.Tab

Partial Public Class MenuForm

End Class
