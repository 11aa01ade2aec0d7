' Stand-in for the DevExpress WinForms library: bar items and popup menus, shown with a ContextMenuStrip.
' It holds only what TouchFNB calls; it is not the vendor's code.
Imports System.Collections.ObjectModel

Namespace DevExpress.XtraBars

    Public Class ItemClickEventArgs
        Inherits EventArgs
        Public Sub New(item As BarItem, link As BarItemLink)
            Me.Item = item
            Me.Link = link
        End Sub
        Public ReadOnly Property Item As BarItem
        Public ReadOnly Property Link As BarItemLink
    End Class
    Public Delegate Sub ItemClickEventHandler(sender As Object, e As ItemClickEventArgs)

    ''' <summary>A command of a bar or popup menu; a click raises ItemClick.</summary>
    Public Class BarItem
        Inherits Component
        Public Property Caption As String = ""
        Public Property Id As Integer
        Public Property Name As String = ""
        Public Property Enabled As Boolean = True
        Public Event ItemClick As ItemClickEventHandler

        Friend Sub RaiseItemClick(link As BarItemLink)
            RaiseEvent ItemClick(Me, New ItemClickEventArgs(Me, link))
        End Sub
    End Class

    Public Class BarButtonItem
        Inherits BarItem
    End Class

    Public Class BarLargeButtonItem
        Inherits BarButtonItem
    End Class

    Public Class BarHeaderItem
        Inherits BarItem
    End Class

    Public Class BarItemLink
        Public Sub New(item As BarItem)
            Me.Item = item
        End Sub
        Public ReadOnly Property Item As BarItem
    End Class

    Public Class LinkPersistInfo
        Public Sub New(item As BarItem)
            Me.Item = item
        End Sub
        Public Sub New(item As BarItem, beginGroup As Boolean)
            Me.Item = item
            Me.BeginGroup = beginGroup
        End Sub
        Public ReadOnly Property Item As BarItem
        Public ReadOnly Property BeginGroup As Boolean
    End Class

    Public Class LinksInfo
        Inherits Collection(Of LinkPersistInfo)
        Public Sub AddRange(links As LinkPersistInfo())
            For Each l In links
                Add(l)
            Next
        End Sub
    End Class

    Public Class BarItems
        Inherits Collection(Of BarItem)
        Public Sub AddRange(items As BarItem())
            For Each i In items
                Add(i)
            Next
        End Sub
    End Class

    ''' <summary>Holds the form's bar items and ties popup menus to controls.</summary>
    Public Class BarManager
        Inherits Component
        Implements ISupportInitialize

        Public Sub New()
        End Sub

        Public Sub New(container As IContainer)
            container?.Add(Me)
        End Sub

        Public Property Form As Control
        Public Property MaxItemId As Integer
        Public ReadOnly Property Items As New BarItems
        Public ReadOnly Property DockControls As New List(Of BarDockControl)

        ''' <summary>A right click on the control opens the popup menu there.</summary>
        Public Sub SetPopupContextMenu(control As Control, menu As PopupMenu)
            AddHandler control.MouseUp, Sub(s, e)
                                            If e.Button = MouseButtons.Right Then menu.ShowPopup(control.PointToScreen(e.Location))
                                        End Sub
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ''' <summary>The area where a manager's bars dock; no bars are used, so it stays empty.</summary>
    Public Class BarDockControl
        Inherits Control
        Public Property Manager As BarManager
        Public Sub New()
            Size = New Size(0, 0)
        End Sub
    End Class

    ''' <summary>A popup menu of bar items; choosing an entry raises that item's ItemClick.</summary>
    Public Class PopupMenu
        Inherits Component
        Implements ISupportInitialize

        Public Sub New()
        End Sub

        Public Sub New(container As IContainer)
            container?.Add(Me)
        End Sub

        Public Property Manager As BarManager
        Public Property Name As String = ""
        Public ReadOnly Property LinksPersistInfo As New LinksInfo

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

        Public Sub ShowPopup(screenPoint As Point)
            Dim menu As New ContextMenuStrip()
            For Each info In LinksPersistInfo
                If info.BeginGroup AndAlso menu.Items.Count > 0 Then menu.Items.Add(New ToolStripSeparator())
                Dim link As New BarItemLink(info.Item)
                ' A BarHeaderItem becomes an ordinary clickable entry here and raises ItemClick
                ' like any other. In DevExpress it appears in a popup menu as a header caption,
                ' not as a command.
                Dim entry = menu.Items.Add(info.Item.Caption)
                entry.Enabled = info.Item.Enabled
                AddHandler entry.Click, Sub() link.Item.RaiseItemClick(link)
            Next
            menu.Show(screenPoint)
        End Sub
    End Class
End Namespace
