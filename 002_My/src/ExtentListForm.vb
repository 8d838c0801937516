' Declares a partial class with one private string field and no methods.
Imports System.Windows.Forms
Partial Public Class ExtentListForm
    Private UserGuide As String
End Class
