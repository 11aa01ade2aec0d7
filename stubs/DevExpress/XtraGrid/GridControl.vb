' Stand-in for the DevExpress WinForms library: the grid control. It hosts its main view's DataGridView,
' a footer for column summaries, a detail pane for an expanded master row and the embedded navigator.
' It holds only what TouchFNB calls; it is not the vendor's code.
Imports System.Collections.ObjectModel
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid

Namespace DevExpress.XtraGrid

    Public Class GridControl
        Inherits UserControl
        Implements ISupportInitialize

        Public Const InvalidRowHandle As Integer = -2147483648
        Public Const NewItemRowHandle As Integer = -2147483647

        Private _mainView As BaseView
        Private _dataSource As Object
        Private _dataMember As String = ""
        Private _initCount As Integer
        Private ReadOnly _navigatorActions As GridNavigatorActions
        Private ReadOnly _footer As New Label With {.Dock = DockStyle.Bottom, .Height = 22, .Visible = False, .TextAlign = ContentAlignment.MiddleRight, .BorderStyle = BorderStyle.FixedSingle}
        Private ReadOnly _detailPane As New Panel With {.Dock = DockStyle.Bottom, .Visible = False}
        Private ReadOnly _findBox As New TextBox With {.Dock = DockStyle.Top, .Visible = False}

        Public Event ButtonClick As DevExpress.XtraEditors.NavigatorButtonClickEventHandler

        Public ReadOnly Property ViewCollection As New ViewCollection
        Public ReadOnly Property LevelTree As New GridLevelNode
        Public ReadOnly Property RepositoryItems As New GridRepositoryItems
        Public ReadOnly Property EmbeddedNavigator As New DevExpress.XtraEditors.ControlNavigator
        Public ReadOnly Property LookAndFeel As New DevExpress.LookAndFeel.UserLookAndFeel
        Public Property ShowOnlyPredefinedDetails As Boolean

        Public Sub New()
            _navigatorActions = New GridNavigatorActions(Me, EmbeddedNavigator)
            Controls.Add(_detailPane)
            Controls.Add(_footer)
            Controls.Add(EmbeddedNavigator)
            Controls.Add(_findBox)
            AddHandler _findBox.TextChanged, Sub() TryCast(_mainView, ColumnView)?.ApplyFindText(_findBox.Text)
            Size = New Size(400, 200)
        End Sub

        Public Property MainView As BaseView
            Get
                Return _mainView
            End Get
            Set(value As BaseView)
                If _mainView Is value Then Return
                Dim old = TryCast(_mainView, ColumnView)
                If old IsNot Nothing Then Controls.Remove(old.Grid)
                _mainView = value
                If value Is Nothing Then Return
                value.GridControl = Me
                If Not ViewCollection.Contains(value) Then ViewCollection.Add(value)
                Dim cv = TryCast(value, ColumnView)
                If cv IsNot Nothing Then
                    Controls.Add(cv.Grid)
                    cv.Grid.BringToFront()
                    AddHandler cv.Grid.DataBindingComplete, Sub(s, e) UpdateFooter()
                    AddHandler cv.CellValueChanged, Sub(s, e) UpdateFooter()
                    cv.SetSource(_dataSource, _dataMember)
                End If
            End Set
        End Property

        ''' <summary>The view that has the focus: an expanded detail when its grid is focused, else the main view.</summary>
        Public ReadOnly Property FocusedView As BaseView
            Get
                For Each c As Control In _detailPane.Controls
                    If c.ContainsFocus Then Return ViewCollection.OfType(Of ColumnView)().FirstOrDefault(Function(v) v.Grid Is c)
                Next
                Return _mainView
            End Get
        End Property

        Public Property DataSource As Object
            Get
                Return _dataSource
            End Get
            Set(value As Object)
                _dataSource = value
                TryCast(_mainView, ColumnView)?.SetSource(_dataSource, _dataMember)
            End Set
        End Property

        Public Property DataMember As String
            Get
                Return _dataMember
            End Get
            Set(value As String)
                _dataMember = If(value, "")
                TryCast(_mainView, ColumnView)?.SetSource(_dataSource, _dataMember)
            End Set
        End Property

        Public Property UseEmbeddedNavigator As Boolean
            Get
                Return EmbeddedNavigator.Visible
            End Get
            Set(value As Boolean)
                EmbeddedNavigator.Visible = value
            End Set
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            ' The count is kept but nothing here reads it: setting MainView, DataSource or
            ' DataMember binds the view at once, whereas the real grid holds such work back until
            ' the last EndInit.
            _initCount += 1
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            If _initCount > 0 Then _initCount -= 1
        End Sub

        Public Sub RefreshDataSource()
            _mainView?.RefreshData()
        End Sub

        Public Overrides Sub Refresh()
            MyBase.Refresh()
            UpdateFooter()
        End Sub

        ''' <summary>Shows the column summaries of the main view in the footer when the view asks for a footer.</summary>
        Friend Sub UpdateFooter()
            Dim gv = TryCast(_mainView, GridView)
            Dim parts As New List(Of String)
            If gv IsNot Nothing AndAlso gv.OptionsView.ShowFooter Then
                For Each c In gv.Columns.Where(Function(x) x.Visible).OrderBy(Function(x) x.VisibleIndex)
                    For Each s In c.Summary
                        Dim field = If(String.IsNullOrEmpty(s.FieldName), c.FieldName, s.FieldName)
                        Dim values = Enumerable.Range(0, gv.RowCount).Select(Function(h) gv.GetRowCellValue(h, field))
                        ' The real grid draws each summary in a footer cell under its own column;
                        ' here each summary of each visible column becomes one "caption: value"
                        ' piece, and all pieces are joined into a single right-aligned label.
                        parts.Add(c.GetCaption() & ": " & s.Format(s.Compute(values)))
                    Next
                Next
                If gv.Appearance.FooterPanel.Options.UseFont AndAlso gv.Appearance.FooterPanel.Font IsNot Nothing Then _footer.Font = gv.Appearance.FooterPanel.Font
            End If
            _footer.Text = String.Join("    ", parts)
            _footer.Visible = parts.Count > 0
        End Sub

        Private _footerDue As Boolean

        ''' <summary>Works the footer out again once the program is idle, after a run of list changes.</summary>
        Friend Sub FooterDue()
            If _footerDue Then Return
            _footerDue = True
            AddHandler Application.Idle, AddressOf FooterIdle
        End Sub

        Private Sub FooterIdle(sender As Object, e As EventArgs)
            RemoveHandler Application.Idle, AddressOf FooterIdle
            _footerDue = False
            If Not IsDisposed Then UpdateFooter()
        End Sub

        ''' <summary>The find box above the rows, shown when the main view has its find panel or filter row on.</summary>
        Friend Sub UpdateFindBox()
            Dim gv = TryCast(_mainView, GridView)
            _findBox.Visible = gv IsNot Nothing AndAlso (gv.OptionsFind.AlwaysVisible OrElse gv.OptionsView.ShowAutoFilterRow)
        End Sub

        Friend Sub ClearFindBox()
            _findBox.Text = ""
        End Sub

        Friend Sub ShowDetail(view As ColumnView, height As Integer)
            _detailPane.Controls.Clear()
            _detailPane.Visible = view IsNot Nothing
            If view Is Nothing Then Return
            view.GridControl = Me
            ' The real grid opens a detail inline beneath its master row; here the detail sits in
            ' one pane docked at the bottom. Its height is kept between 60 pixels and half the
            ' control's height, so a 400-high grid asking for 350 gets 200.
            _detailPane.Height = Math.Max(60, Math.Min(height, Me.Height \ 2))
            _detailPane.Controls.Add(view.Grid)
        End Sub

        Friend Sub RaiseNavigatorClick(e As DevExpress.XtraEditors.NavigatorButtonClickEventArgs)
            RaiseEvent ButtonClick(Me, e)
        End Sub

        Friend Sub RaiseDoubleClick(e As EventArgs)
            OnDoubleClick(e)
        End Sub

        Friend Sub RaiseClick(e As EventArgs)
            OnClick(e)
        End Sub

        Friend Sub RaiseKeyDown(e As KeyEventArgs)
            OnKeyDown(e)
        End Sub

        Friend Sub RaiseMouseDown(e As MouseEventArgs)
            OnMouseDown(e)
        End Sub

        Friend Sub RaiseMouseDoubleClick(e As MouseEventArgs)
            OnMouseDoubleClick(e)
        End Sub
    End Class

    Public Class ViewCollection
        Inherits Collection(Of BaseView)
        Public Sub AddRange(views As BaseView())
            For Each v In views
                If Not Contains(v) Then Add(v)
            Next
        End Sub
    End Class

    Public Class GridRepositoryItems
        Inherits Collection(Of DevExpress.XtraEditors.Repository.RepositoryItem)
        Public Sub AddRange(items As DevExpress.XtraEditors.Repository.RepositoryItem())
            For Each i In items
                Add(i)
            Next
        End Sub
    End Class

    ''' <summary>A level of the grid's master-detail tree: the relation it follows and the view that shows it.</summary>
    Public Class GridLevelNode
        Public Property RelationName As String
        Public Property LevelTemplate As BaseView
        Public ReadOnly Property Nodes As New GridLevelNodeCollection
    End Class

    Public Class GridLevelNodeCollection
        Inherits Collection(Of GridLevelNode)
        Public Sub AddRange(nodes As GridLevelNode())
            For Each n In nodes
                Add(n)
            Next
        End Sub
    End Class
End Namespace
