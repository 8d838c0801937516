''' <summary>
''' Declares a class that has no members, only an empty region.
''' </summary>
Public Class TextViewerForm


#Region "Public Properties"

#End Region


End Class
