<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class DownloadSetupForm2
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents GeeKeyLabel As Label
    Friend WithEvents SetupGeeButton As Button
    Friend WithEvents PromptLabel As Label
    Friend WithEvents PolygonRadioButton As RadioButton
    Friend WithEvents ViewRadioButton As RadioButton
    Friend WithEvents DatasetComboBox As ComboBox
    Friend WithEvents AssetComboBox As ComboBox
    Friend WithEvents AssetLabel As Label
    Friend WithEvents FolderComboBox As ComboBox
    Friend WithEvents BrowseButton As Button
    Friend WithEvents InfoLabel As Label
    Friend WithEvents RegionLabel As Label
    Friend WithEvents BandsCheckedList As CheckedListBox
    Friend WithEvents BandsLabel As Label
    Friend WithEvents LayersCheckedList As CheckedListBox
    Friend WithEvents AddAsLabel As Label
    Friend WithEvents AddAsComboBox As ComboBox

    Friend WithEvents StatusLabel As Label
    Friend WithEvents DownloadButton As Button
    Friend WithEvents OkButton As Button
    Friend WithEvents CancelButton As Button
End Class
