' Stand-in for the ribbon controls of the RibbonWinForms library (namespace System.Windows.Forms).
' A Ribbon holds tabs, their panels and items, and shows them as plain buttons: one button per tab,
' and the items of the selected tab's panels under it; a RibbonButton raises Click.
Namespace System.Windows.Forms
    Public Class Ribbon
        Inherits Control

        Public ReadOnly Property Tabs As New List(Of RibbonTab)

        Private ReadOnly _tabBar As New FlowLayoutPanel With {.Dock = DockStyle.Top, .AutoSize = True}
        Private ReadOnly _itemBar As New FlowLayoutPanel With {.Dock = DockStyle.Fill}
        Private _selected As RibbonTab

        Public Sub New()
            Dock = DockStyle.Top
            Height = 100
            Controls.Add(_itemBar)
            Controls.Add(_tabBar)
        End Sub

        Protected Overrides Sub OnHandleCreated(e As EventArgs)
            MyBase.OnHandleCreated(e)
            _tabBar.Controls.Clear()
            For Each rt In Tabs
                Dim b As New Button With {.Text = rt.Text, .AutoSize = True, .FlatStyle = FlatStyle.Flat}
                AddHandler b.Click, Sub() ShowTab(rt)
                _tabBar.Controls.Add(b)
            Next
            ShowTab(If(_selected, Tabs.FirstOrDefault()))
        End Sub

        Private Sub ShowTab(tab As RibbonTab)
            _selected = tab
            _itemBar.Controls.Clear()
            If tab Is Nothing Then Return
            For Each panel In tab.Panels
                Dim box As New GroupBox With {.Text = panel.Text, .AutoSize = True, .AutoSizeMode = AutoSizeMode.GrowAndShrink}
                Dim flow As New FlowLayoutPanel With {.Dock = DockStyle.Fill, .AutoSize = True, .WrapContents = False}
                For Each item In panel.Items
                    If TypeOf item Is RibbonSeparator Then
                        flow.Controls.Add(New Label With {.AutoSize = False, .Width = 2, .Height = 40, .BorderStyle = BorderStyle.Fixed3D})
                    ElseIf TypeOf item Is RibbonButton Then
                        flow.Controls.Add(MakeButton(DirectCast(item, RibbonButton)))
                    End If
                Next
                box.Controls.Add(flow)
                _itemBar.Controls.Add(box)
            Next
        End Sub

        ''' <summary>A button that raises the item's Click, then drops down the item's own items if it has any.</summary>
        Private Function MakeButton(item As RibbonButton) As Button
            Dim b As New Button With {.Text = item.Text, .AutoSize = True}
            AddHandler b.Click,
                Sub()
                    item.RaiseClick()
                    If item.DropDownItems.Count = 0 Then Return
                    Dim menu As New ContextMenuStrip()
                    For Each sub1 In item.DropDownItems
                        If TypeOf sub1 Is RibbonSeparator Then
                            menu.Items.Add(New ToolStripSeparator())
                        Else
                            Dim s = sub1
                            menu.Items.Add(s.Text, Nothing, Sub() s.RaiseClick())
                        End If
                    Next
                    menu.Show(b, 0, b.Height)
                End Sub
            Return b
        End Function
    End Class

    Public Class RibbonTab
        Public Property Name As String
        Public Property Text As String
        Public ReadOnly Property Panels As New List(Of RibbonPanel)
    End Class

    Public Class RibbonPanel
        Public Property Name As String
        Public Property Text As String
        Public ReadOnly Property Items As New List(Of RibbonItem)
    End Class

    Public MustInherit Class RibbonItem
        Public Property Name As String
        Public Property Text As String
        Public Event Click As EventHandler

        Friend Sub RaiseClick()
            RaiseEvent Click(Me, EventArgs.Empty)
        End Sub
    End Class

    Public Class RibbonButton
        Inherits RibbonItem
        Public ReadOnly Property DropDownItems As New List(Of RibbonItem)
    End Class

    Public Class RibbonSeparator
        Inherits RibbonItem
    End Class

    Public Class RibbonItemGroup
        Inherits RibbonItem
    End Class

    Public Class RibbonDescriptionMenuItem
        Inherits RibbonButton
    End Class

    Public Class RibbonOrbMenuItem
        Inherits RibbonButton
    End Class

    Public Class RibbonOrbOptionButton
        Inherits RibbonButton
    End Class

    Public Class RibbonOrbRecentItem
        Inherits RibbonButton
    End Class
End Namespace
