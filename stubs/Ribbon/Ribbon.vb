' Stand-in for the ribbon controls of the RibbonWinForms library (namespace System.Windows.Forms).
' A Ribbon holds tabs and shows them as plain buttons, one per tab; the other ribbon types are
' declared only, as the program names them but calls none of their members.
Namespace System.Windows.Forms
    Public Class Ribbon
        Inherits Control

        Public ReadOnly Property Tabs As New List(Of RibbonTab)

        Private ReadOnly _tabBar As New FlowLayoutPanel With {.Dock = DockStyle.Fill}

        Public Sub New()
            Dock = DockStyle.Top
            Height = 100
            Controls.Add(_tabBar)
        End Sub

        Protected Overrides Sub OnHandleCreated(e As EventArgs)
            MyBase.OnHandleCreated(e)
            _tabBar.Controls.Clear()
            For Each rt In Tabs
                _tabBar.Controls.Add(New Button With {.Text = rt.Text, .AutoSize = True, .FlatStyle = FlatStyle.Flat})
            Next
        End Sub
    End Class

    Public Class RibbonTab
        Public Property Name As String
        Public Property Text As String
    End Class

    Public Class RibbonPanel
    End Class

    Public Class RibbonButton
    End Class

    Public Class RibbonSeparator
    End Class

    Public Class RibbonItemGroup
    End Class

    Public Class RibbonDescriptionMenuItem
    End Class

    Public Class RibbonOrbMenuItem
    End Class

    Public Class RibbonOrbOptionButton
    End Class

    Public Class RibbonOrbRecentItem
    End Class
End Namespace
