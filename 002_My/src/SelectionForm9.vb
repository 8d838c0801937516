''' <summary>
''' Windows form class that adds no members to Form.
''' </summary>
Public Class SelectionForm9
    Inherits System.Windows.Forms.Form

End Class
