' Stand-in for the DevComponents DotNetBar tab control (TabControl, TabControlPanel, TabItem and their enums),
' built on the Windows Forms TabControl so that the tabs work. It holds only what TouchFNB uses; it is not the vendor's library.
Namespace DevComponents.DotNetBar

    Public Enum eTabLayoutType
        FixedWithNavigationBox
        MultilineWithNavigationBox
        MultilineNoNavigationBox
    End Enum

    Public Enum eTabStripStyle
        Flat
    End Enum

    Public Enum eBorderType
        None
        SingleLine
    End Enum

    <Flags>
    Public Enum eBorderSide
        None = 0
        Left = 1
        Right = 2
        Top = 4
        Bottom = 8
    End Enum

    Public Class TabStripTabChangedEventArgs
        Inherits EventArgs
        Public ReadOnly OldTab As TabItem
        Public ReadOnly NewTab As TabItem

        Public Sub New(oldTab As TabItem, newTab As TabItem)
            Me.OldTab = oldTab
            Me.NewTab = newTab
        End Sub
    End Class

    ''' <summary>A tab control whose tabs are TabItems, each showing its attached TabControlPanel as a page.</summary>
    Public Class TabControl
        Inherits System.Windows.Forms.TabControl
        Implements ISupportInitialize

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

        Private ReadOnly mTabs As New TabsCollection(Me)
        Private mLayout As eTabLayoutType
        Private mTabsVisible As Boolean = True
        Private mLastTab As TabItem

        Public Event SelectedTabChanged(sender As Object, e As TabStripTabChangedEventArgs)

        Public ReadOnly Property Tabs As TabsCollection
            Get
                Return mTabs
            End Get
        End Property

        ''' <summary>
        ''' CanReorderTabs, ColorScheme, SelectedTabFont and Style are only stored. The base control
        ''' draws the tabs, and they cannot be dragged, unlike DotNetBar, which lets the user
        ''' reorder tabs when CanReorderTabs is True and paints them with its color scheme.
        ''' </summary>
        Public Property CanReorderTabs As Boolean
        Public ReadOnly Property ColorScheme As New TabColorScheme
        Public Property SelectedTabFont As Font
        Public Property Style As eTabStripStyle

        Public Property TabLayoutType As eTabLayoutType
            Get
                Return mLayout
            End Get
            Set(value As eTabLayoutType)
                mLayout = value
                Multiline = value <> eTabLayoutType.FixedWithNavigationBox
            End Set
        End Property

        ''' <summary>When False the tab headers are hidden and the pages are switched from code.</summary>
        Public Property TabsVisible As Boolean
            Get
                Return mTabsVisible
            End Get
            Set(value As Boolean)
                mTabsVisible = value
                If value Then
                    Appearance = TabAppearance.Normal
                    SizeMode = TabSizeMode.Normal
                Else
                    Appearance = TabAppearance.FlatButtons
                    ItemSize = New Size(0, 1)
                    SizeMode = TabSizeMode.Fixed
                End If
            End Set
        End Property

        Public Shadows Property SelectedTab As TabItem
            Get
                Dim page = MyBase.SelectedTab
                For Each item As TabItem In mTabs
                    If page IsNot Nothing AndAlso item.AttachedControl Is page Then Return item
                Next
                Return Nothing
            End Get
            Set(value As TabItem)
                If value Is Nothing OrElse value.AttachedControl Is Nothing Then Return
                Dim page = TryCast(value.AttachedControl, TabPage)
                If page Is Nothing Then Return
                ' A tab hidden from the headers is still selected from code: its page comes back.
                If Not TabPages.Contains(page) AndAlso mTabs.Contains(value) Then TabPages.Add(page)
                If TabPages.Contains(page) Then MyBase.SelectedTab = page
            End Set
        End Property

        ''' <summary>The index of the selected tab in Tabs, hidden tabs counted.</summary>
        Public Property SelectedTabIndex As Integer
            Get
                Return mTabs.IndexOf(SelectedTab)
            End Get
            Set(value As Integer)
                If value >= 0 AndAlso value < mTabs.Count Then SelectedTab = mTabs(value)
            End Set
        End Property

        Protected Overrides Sub OnMouseClick(e As MouseEventArgs)
            MyBase.OnMouseClick(e)
            For i As Integer = 0 To TabPages.Count - 1
                If GetTabRect(i).Contains(e.Location) Then
                    Dim panel = TryCast(TabPages(i), TabControlPanel)
                    If panel IsNot Nothing AndAlso panel.TabItem IsNot Nothing Then panel.TabItem.PerformClick()
                End If
            Next
        End Sub

        Protected Overrides Sub OnSelectedIndexChanged(e As EventArgs)
            MyBase.OnSelectedIndexChanged(e)
            Dim newTab = SelectedTab
            RaiseEvent SelectedTabChanged(Me, New TabStripTabChangedEventArgs(mLastTab, newTab))
            mLastTab = newTab
        End Sub

        ''' <summary>Shows or hides the page of a tab, keeping the pages in the order of Tabs.</summary>
        Friend Sub SyncPage(item As TabItem)
            Dim page = TryCast(item.AttachedControl, TabPage)
            If page Is Nothing OrElse Not mTabs.Contains(item) OrElse TabPages.Contains(page) = item.Visible Then Return
            Dim selected = MyBase.SelectedTab
            If Not item.Visible Then
                TabPages.Remove(page)
            Else
                Dim at As Integer = 0
                For Each other As TabItem In mTabs
                    If other Is item Then Exit For
                    If other.AttachedControl IsNot Nothing AndAlso TabPages.Contains(TryCast(other.AttachedControl, TabPage)) Then at += 1
                Next
                TabPages.Insert(at, page)
            End If
            If selected IsNot Nothing AndAlso TabPages.Contains(selected) Then MyBase.SelectedTab = selected
        End Sub
    End Class

    Public Class TabsCollection
        Inherits System.Collections.ObjectModel.Collection(Of TabItem)
        Private ReadOnly mOwner As TabControl

        Friend Sub New(owner As TabControl)
            mOwner = owner
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, item As TabItem)
            MyBase.InsertItem(index, item)
            item.Parent = mOwner
            mOwner.SyncPage(item)
        End Sub
    End Class

    ''' <summary>One tab of a TabControl; its page is the attached TabControlPanel.</summary>
    Public Class TabItem
        Inherits Component

        Private mAttached As Control
        Private mText As String = ""
        Private mVisible As Boolean = True

        Public Sub New()
        End Sub

        Public Sub New(container As IContainer)
            If container IsNot Nothing Then container.Add(Me)
        End Sub

        Public Property Name As String
        Public Property Parent As TabControl
        Public Property BackColor As Color

        Public Event Click As EventHandler

        Friend Sub PerformClick()
            RaiseEvent Click(Me, EventArgs.Empty)
        End Sub

        Public Property AttachedControl As Control
            Get
                Return mAttached
            End Get
            Set(value As Control)
                mAttached = value
                If value IsNot Nothing Then
                    value.Text = mText
                    Dim panel = TryCast(value, TabControlPanel)
                    If panel IsNot Nothing Then panel.TabItem = Me
                End If
                Sync()
            End Set
        End Property

        Public Property Text As String
            Get
                Return mText
            End Get
            Set(value As String)
                mText = value
                If mAttached IsNot Nothing Then mAttached.Text = value
            End Set
        End Property

        Public Property Visible As Boolean
            Get
                Return mVisible
            End Get
            Set(value As Boolean)
                mVisible = value
                Sync()
            End Set
        End Property

        Private Sub Sync()
            If Parent IsNot Nothing Then Parent.SyncPage(Me)
        End Sub
    End Class

    ''' <summary>The page that a TabItem shows.</summary>
    Public Class TabControlPanel
        Inherits TabPage

        Public Property TabItem As TabItem
        ''' <summary>
        ''' These colors and styles are only stored and are never painted in this stub, unlike
        ''' DotNetBar, whose panel draws its background and border from them.
        ''' </summary>
        Public Property CanvasColor As Color
        Public Property UseCustomStyle As Boolean
        Public ReadOnly Property Style As New ElementStyle
        Public ReadOnly Property StyleMouseOver As New ElementStyle
        Public ReadOnly Property StyleMouseDown As New ElementStyle
    End Class

    Public Class TabColorScheme
        Public Property TabBackground As Color
        Public Property TabItemHotBackground As Color
        Public Property TabItemHotBackground2 As Color
        Public Property TabItemSelectedBackground As Color
        Public Property TabItemSelectedBackground2 As Color
        Public Property TabPanelBackground As Color
        Public Property TabPanelBackground2 As Color
    End Class

    Public Class ElementStyle
        Public ReadOnly Property BackColor1 As New ColorEx
        Public ReadOnly Property BackColor2 As New ColorEx
        Public ReadOnly Property BorderColor As New ColorEx
        Public Property Border As eBorderType
        Public Property BorderSide As eBorderSide
        Public Property GradientAngle As Integer
        Public Property BorderWidth As Integer
        Public Property Alignment As StringAlignment
    End Class

    Public Class ColorEx
        Public Property Color As Color
    End Class

    ''' <summary>Tooltip component of the forms; tooltips are shown as plain Windows Forms tooltips.</summary>
    Public Class SuperTooltip
        Inherits Component
    End Class

End Namespace
