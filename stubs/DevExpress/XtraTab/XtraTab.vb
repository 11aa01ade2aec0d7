' Stand-in for the DevExpress WinForms library: the tab control, built on the Windows Forms TabControl.
' It holds only what TouchFNB calls; it is not the vendor's code.
Imports DevExpress.Utils

Namespace DevExpress.XtraTab

    Public Enum TabButtonShowMode
        [Default]
        Always
        WhenNeeded
        Never
    End Enum

    Public Enum TabHeaderLocation
        Top
        Bottom
        Left
        Right
    End Enum

    Public Class PageAppearance
        Public ReadOnly Property Header As New AppearanceObject
        Public ReadOnly Property HeaderActive As New AppearanceObject
        Public ReadOnly Property PageClient As New AppearanceObject
    End Class

    Public Class TabPageChangedEventArgs
        Inherits EventArgs
        Public Sub New(prevPage As XtraTabPage, page As XtraTabPage)
            Me.PrevPage = prevPage
            Me.Page = page
        End Sub
        Public ReadOnly Property PrevPage As XtraTabPage
        Public ReadOnly Property Page As XtraTabPage
    End Class
    Public Delegate Sub TabPageChangedEventHandler(sender As Object, e As TabPageChangedEventArgs)

    ''' <summary>A tab control whose page change raises SelectedPageChanged; its header strip can be hidden.</summary>
    Public Class XtraTabControl
        Inherits TabControl

        Implements ISupportInitialize

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

        Private _prev As XtraTabPage
        Private ReadOnly _pages As New List(Of XtraTabPage)
        Private _showTabHeader As DefaultBoolean = DefaultBoolean.Default

        Public Event SelectedPageChanged As TabPageChangedEventHandler

        ''' <summary>
        ''' Appearance, AppearancePage and LookAndFeel only hold settings that nothing in this stub
        ''' reads, so the Windows Forms TabControl draws the tabs, unlike DevExpress, which paints
        ''' headers and pages with these appearances and its skins.
        ''' </summary>
        Public Shadows ReadOnly Property Appearance As New AppearanceObject
        Public ReadOnly Property AppearancePage As New PageAppearance
        Public ReadOnly Property LookAndFeel As New DevExpress.LookAndFeel.UserLookAndFeel
        ''' <summary>
        ''' These settings are only stored, and HeaderLocation is never passed to the base control's
        ''' Alignment, unlike DevExpress, which moves the header strip to the chosen side and draws
        ''' borders and header buttons as set.
        ''' </summary>
        Public Property BorderStyle As DevExpress.XtraEditors.Controls.BorderStyles
        Public Property BorderStylePage As DevExpress.XtraEditors.Controls.BorderStyles
        Public Property HeaderButtonsShowMode As TabButtonShowMode
        Public Property HeaderLocation As TabHeaderLocation
        Public Property ShowHeaderFocus As DefaultBoolean = DefaultBoolean.Default
        Public Property PaintStyleName As String = ""

        Public Property SelectedTabPage As XtraTabPage
            Get
                Return TryCast(SelectedTab, XtraTabPage)
            End Get
            Set(value As XtraTabPage)
                SelectedTab = value
            End Set
        End Property

        ''' <summary>A page's number counts the hidden pages before it too.</summary>
        Public Property SelectedTabPageIndex As Integer
            Get
                Return If(SelectedTabPage Is Nothing, SelectedIndex, _pages.IndexOf(SelectedTabPage))
            End Get
            Set(value As Integer)
                If value >= 0 AndAlso value < _pages.Count Then SelectedTab = _pages(value) Else SelectedIndex = value
            End Set
        End Property

        ''' <summary>False hides the header strip, so that only code changes the page.</summary>
        Public Property ShowTabHeader As DefaultBoolean
            Get
                Return _showTabHeader
            End Get
            Set(value As DefaultBoolean)
                _showTabHeader = value
                If value = DefaultBoolean.False Then
                    MyBase.Appearance = TabAppearance.FlatButtons
                    ItemSize = New Size(0, 1)
                    SizeMode = TabSizeMode.Fixed
                Else
                    MyBase.Appearance = TabAppearance.Normal
                    SizeMode = TabSizeMode.Normal
                End If
            End Set
        End Property

        Public Sub LayoutChanged()
            PerformLayout()
            Invalidate()
        End Sub

        Protected Overrides Sub OnSelectedIndexChanged(e As EventArgs)
            MyBase.OnSelectedIndexChanged(e)
            Dim now = SelectedTabPage
            If now Is _prev Then Return
            Dim prev = _prev
            _prev = now
            RaiseEvent SelectedPageChanged(Me, New TabPageChangedEventArgs(prev, now))
        End Sub

        Protected Overrides Sub OnControlAdded(e As ControlEventArgs)
            MyBase.OnControlAdded(e)
            Dim page = TryCast(e.Control, XtraTabPage)
            If page Is Nothing Then Return
            page.Owner = Me
            If Not _pages.Contains(page) Then _pages.Add(page)
            If Not page.PageVisible Then TabPages.Remove(page)
            If _prev Is Nothing Then _prev = SelectedTabPage
        End Sub

        ''' <summary>Puts a page that is made visible again back in its place among the pages.</summary>
        Friend Sub ShowPage(page As XtraTabPage)
            If TabPages.Contains(page) Then Return
            Dim at = Math.Min(page.Order, TabPages.Count)
            For i = 0 To TabPages.Count - 1
                Dim p = TryCast(TabPages(i), XtraTabPage)
                If p IsNot Nothing AndAlso p.Order > page.Order Then
                    at = i
                    Exit For
                End If
            Next
            TabPages.Insert(at, page)
        End Sub
    End Class

    Public Class XtraTabPage
        Inherits TabPage

        Private Shared _count As Integer
        Private _pageVisible As Boolean = True
        Friend Owner As XtraTabControl
        Friend ReadOnly Order As Integer

        Public Sub New()
            _count += 1
            Order = _count
        End Sub

        Public ReadOnly Property Appearance As New PageAppearance
        Public Property AlwaysScrollActiveControlIntoView As Boolean = True

        ''' <summary>False takes the page out of its tab control; True puts it back.</summary>
        Public Property PageVisible As Boolean
            Get
                Return _pageVisible
            End Get
            Set(value As Boolean)
                If _pageVisible = value Then Return
                _pageVisible = value
                If Owner Is Nothing Then Return
                If value Then
                    Owner.ShowPage(Me)
                ElseIf Owner.TabPages.Contains(Me) Then
                    Owner.TabPages.Remove(Me)
                End If
            End Set
        End Property
    End Class
End Namespace
