' Adds INotifyPropertyChanged to ViewerWindow, with a saved key-state set and disposal flag.
Imports System.ComponentModel
Imports System.Windows.Input

Partial Public Class ViewerWindow
    Implements INotifyPropertyChanged

#Region "Properties - Backing"

    Private KeysOldDown As HashSet(Of Key)

#End Region

    Private disposedValue As Boolean

End Class
