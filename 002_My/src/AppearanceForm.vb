''' <summary>
''' A Windows form that carries one model item in TargetItem.
''' </summary>
Public Class AppearanceForm
    Inherits System.Windows.Forms.Form
    Public TargetItem As ModelData2.ModelItem

End Class
