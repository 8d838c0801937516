Partial Class MainForm15
    Inherits System.Windows.Forms.Form

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    Friend WithEvents MainTabs As TabControl
    Friend WithEvents FirstTabPage As TabPage
    Friend WithEvents SecondTabPage As TabPage
    Friend WithEvents ThirdTabPage As TabPage
    Friend WithEvents ResultsList As ListView
    Friend WithEvents ResultsColumn As System.Windows.Forms.ColumnHeader
    Friend WithEvents AscNumberLabel As Label
    Friend WithEvents AuxiliaryLabel As Label
    Friend WithEvents DonateButton As Button
    Friend WithEvents UtilityButton As Button
    Friend WithEvents OptionsGroup As GroupBox
    Friend WithEvents LogoPicture As PictureBox
    Friend WithEvents RankLabel As Label
    Friend WithEvents ActionButtonTwo As Button
    Friend WithEvents StatusGroup As GroupBox
    Friend WithEvents StartLabel As Label
    Friend WithEvents DetailLabel As Label
    Friend WithEvents ExLabel As Label
    Friend WithEvents FieldLabel As Label
    Friend WithEvents FirstButton As Button
    Friend WithEvents ResultsContextMenu As ContextMenuStrip
    Friend WithEvents CopyMenuItem As ToolStripMenuItem
    Friend WithEvents IconImages As ImageList
    Friend WithEvents SecondaryPicture As PictureBox
    Friend WithEvents MainPanel As Panel
    Friend WithEvents FirstLabel As Label
    Friend WithEvents DataGrid As DataGridView
    Friend WithEvents GridColumnThree As DataGridViewTextBoxColumn
    Friend WithEvents ColumnThreeText As DataGridViewTextBoxColumn
    Friend WithEvents SplitView As SplitContainer
    Friend WithEvents SecondaryGrid As DataGridView
    Friend WithEvents ThirdButton As Button
    Friend WithEvents ColumnEight As DataGridViewTextBoxColumn
    Friend WithEvents ColumnFour As DataGridViewTextBoxColumn
    Friend WithEvents GridColumnFour As DataGridViewTextBoxColumn
    Friend WithEvents ColumnOne As DataGridViewTextBoxColumn
    Friend WithEvents ColumnTwo As DataGridViewTextBoxColumn
    Friend WithEvents ColumnFive As DataGridViewTextBoxColumn
    Friend WithEvents ColumnSeven As DataGridViewTextBoxColumn
    Friend WithEvents ActionColumn As DataGridViewButtonColumn
    Friend WithEvents FooterPanel As Panel
    Friend WithEvents SecondLabel As Label
    Friend WithEvents FourthLabel As Label
    Friend WithEvents ProgressRing As CircularProgressBar.CircularProgressBar
End Class
