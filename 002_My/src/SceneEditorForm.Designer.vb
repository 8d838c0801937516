<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class SceneEditorForm
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents LayerListView As System.Windows.Forms.ListView
    Friend WithEvents LayerImages As System.Windows.Forms.ImageList
    Friend WithEvents LayerContextMenu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents AddLayerMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TerrainMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WaterMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LayerColumnHeader As System.Windows.Forms.ColumnHeader
    Friend WithEvents LayerMenuSeparator As ToolStripSeparator
    Friend WithEvents ZoomToLayerMenuItem As ToolStripMenuItem
    Friend WithEvents LineMenuItem As ToolStripMenuItem
    Friend WithEvents DrawingPanel As Panel
    Friend WithEvents DrawToolStrip As ToolStrip
    Friend WithEvents ToolButton14 As ToolStripButton
    Friend WithEvents ToolButton13 As ToolStripButton
    Friend WithEvents ToolStripSeparator27 As ToolStripSeparator
    Friend WithEvents ToolButton3 As ToolStripButton
    Friend WithEvents ToolButton8 As ToolStripButton
    Friend WithEvents ToolStrip5 As ToolStrip
    Friend WithEvents ToolButton1 As ToolStripButton
    Friend WithEvents ToolButton2 As ToolStripButton
    Friend WithEvents ToolButton4 As ToolStripButton
    Friend WithEvents ToolButton5 As ToolStripButton
    Friend WithEvents ToolButton6 As ToolStripButton
    Friend WithEvents CulvertMenuItem As ToolStripMenuItem
    Friend WithEvents MaterialsMenuItem As ToolStripMenuItem
    Friend WithEvents CopyMenuItem As ToolStripMenuItem
    Friend WithEvents PasteMenuItem As ToolStripMenuItem
    Friend WithEvents CustomizeMenuItem As ToolStripMenuItem
    Friend WithEvents ToolButton7 As ToolStripButton
    Friend WithEvents ObjectMenuItem As ToolStripMenuItem
    Friend WithEvents MainSplitContainer As SplitContainer
    Friend WithEvents Label2 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents LayerTree As TreeView
    Friend WithEvents MainToolStrip As ToolStrip
    Friend WithEvents ToolButton9 As ToolStripButton
    Friend WithEvents ToolButton10 As ToolStripButton
    Friend WithEvents TreeContextMenu As ContextMenuStrip
    Friend WithEvents MenuItem7 As ToolStripMenuItem
    Friend WithEvents MenuItem8 As ToolStripMenuItem
    Friend WithEvents MenuItem9 As ToolStripMenuItem
    Friend WithEvents MenuItem10 As ToolStripMenuItem
    Friend WithEvents MenuItem11 As ToolStripMenuItem
    Friend WithEvents MenuItem12 As ToolStripMenuItem
    Friend WithEvents MenuItem13 As ToolStripMenuItem
    Friend WithEvents FlowDirectionMenuItem As ToolStripMenuItem
    Friend WithEvents ToolButton11 As ToolStripButton
    Friend WithEvents RainMenuItem As ToolStripMenuItem
    Friend WithEvents ImageList2 As ImageList
    Friend WithEvents ToolButton12 As ToolStripButton
    Friend WithEvents PointCloudMenuItem As ToolStripMenuItem
    Friend WithEvents ToolButton15 As ToolStripButton
    Friend WithEvents ToolButton16 As ToolStripButton
    Friend WithEvents PointsMenuItem As ToolStripMenuItem
    Friend WithEvents PolygonMenuItem As ToolStripMenuItem
End Class
