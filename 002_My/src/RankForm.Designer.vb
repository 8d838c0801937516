<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RankForm
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer

    Friend WithEvents DonateButton As Button
    Friend WithEvents FooterLabel As Label
    Friend WithEvents RankLabel As Label
    Friend WithEvents RankListView As ListView
    Friend WithEvents RankNameColumn As ColumnHeader
    Friend WithEvents RankScoreColumn As ColumnHeader
    Friend WithEvents RankImages As ImageList
End Class
