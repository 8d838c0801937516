Imports System.Windows.Forms

Partial Class MainForm8
    Inherits System.Windows.Forms.Form
End Class
