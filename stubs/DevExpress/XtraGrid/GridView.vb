' Stand-in for the DevExpress WinForms library: the grid view, its options, appearances and hit test.
' It holds only what TouchFNB calls; it is not the vendor's code.
Imports DevExpress.Utils
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo

Namespace DevExpress.XtraGrid.Views.Base

    Public Class ColumnViewAppearances
        Public ReadOnly Property FilterCloseButton As New AppearanceObject
        Public ReadOnly Property FilterPanel As New AppearanceObject
        Public ReadOnly Property ViewCaption As New AppearanceObject
        Public ReadOnly Property Empty As New AppearanceObject
        Public ReadOnly Property HeaderPanel As New AppearanceObject
        Public ReadOnly Property Row As New AppearanceObject
        Public ReadOnly Property FocusedRow As New AppearanceObject
        Public ReadOnly Property FocusedCell As New AppearanceObject
        Public ReadOnly Property SelectedRow As New AppearanceObject
        Public ReadOnly Property HideSelectionRow As New AppearanceObject
        Public ReadOnly Property EvenRow As New AppearanceObject
        Public ReadOnly Property OddRow As New AppearanceObject
    End Class
End Namespace

Namespace DevExpress.XtraGrid.Views.Grid

    Public Enum GridMultiSelectMode
        RowSelect
        CellSelect
        CheckBoxRowSelect
    End Enum

    Public Enum GridFindPanelLocation
        [Default]
        Panel
        GroupPanel
    End Enum

    Public Enum GridBestFitMode
        [Default]
        Fast
        Full
    End Enum

    Public Enum DrawFocusRectStyle
        None
        CellFocus
        RowFocus
        RowFullFocus
    End Enum

    Public Class GridViewAppearances
        Inherits ColumnViewAppearances
        Public ReadOnly Property ColumnFilterButton As New AppearanceObject
        Public ReadOnly Property ColumnFilterButtonActive As New AppearanceObject
        Public ReadOnly Property FooterPanel As New AppearanceObject
        Public ReadOnly Property GroupRow As New AppearanceObject
        Public ReadOnly Property GroupFooter As New AppearanceObject
        Public ReadOnly Property GroupButton As New AppearanceObject
        Public ReadOnly Property GroupPanel As New AppearanceObject
        Public ReadOnly Property Preview As New AppearanceObject
        Public ReadOnly Property VertLine As New AppearanceObject
        Public ReadOnly Property HorzLine As New AppearanceObject
        Public ReadOnly Property FixedLine As New AppearanceObject
        Public ReadOnly Property RowSeparator As New AppearanceObject
        Public ReadOnly Property TopNewRow As New AppearanceObject
        Public ReadOnly Property HotTrackedRow As New AppearanceObject
        Public ReadOnly Property BandPanel As New AppearanceObject
        Public ReadOnly Property BandPanelBackground As New AppearanceObject
        Public ReadOnly Property HeaderPanelBackground As New AppearanceObject
    End Class

    Public Class GridOptionsBehavior
        Public Property AllowAddRows As DefaultBoolean = DefaultBoolean.Default
        Public Property AllowDeleteRows As DefaultBoolean = DefaultBoolean.Default
        Public Property AllowIncrementalSearch As Boolean
        Public Property AutoSelectAllInEditor As Boolean = True
        Public Property Editable As Boolean = True
        Public Property EditorShowMode As EditorShowMode
        Public Property [ReadOnly] As Boolean
    End Class

    Public Class GridOptionsCustomization
        Public Property AllowColumnMoving As Boolean = True
        Public Property AllowColumnResizing As Boolean = True
        Public Property AllowFilter As Boolean = True
        Public Property AllowGroup As Boolean = True
        Public Property AllowQuickHideColumns As Boolean = True
        Public Property AllowSort As Boolean = True
        Public Property AllowBandResizing As Boolean = True
        Public Property AllowChangeBandParent As Boolean
        Public Property ShowBandsInCustomizationForm As Boolean = True
    End Class

    Public Class GridOptionsDetail
        Public Property EnableDetailToolTip As Boolean
        Public Property EnableMasterViewMode As Boolean = True
        Public Property SmartDetailHeight As Boolean
    End Class

    Public Class GridOptionsFind
        Public Property AlwaysVisible As Boolean
        Public Property FindPanelLocation As GridFindPanelLocation
    End Class

    Public Class GridOptionsLayout
        Public Property StoreDataSettings As Boolean = True
    End Class

    Public Class GridOptionsMenu
        Public Property EnableColumnMenu As Boolean = True
        Public Property EnableGroupPanelMenu As Boolean = True
        Public Property ShowGroupSortSummaryItems As Boolean = True
    End Class

    Public Class GridOptionsNavigation
        Public Property EnterMoveNextColumn As Boolean
    End Class

    Public Class GridOptionsSelection
        Public Property EnableAppearanceFocusedCell As Boolean = True
        Public Property InvertSelection As Boolean
        Public Property MultiSelect As Boolean
        Public Property MultiSelectMode As GridMultiSelectMode
        Public Property ShowCheckBoxSelectorInColumnHeader As DefaultBoolean = DefaultBoolean.Default
    End Class

    Public Class GridOptionsView
        Public Property AllowHtmlDrawGroups As Boolean
        Public Property BestFitMode As GridBestFitMode
        Public Property ColumnAutoWidth As Boolean = True
        Public Property ColumnHeaderAutoHeight As DefaultBoolean = DefaultBoolean.Default
        Public Property EnableAppearanceEvenRow As Boolean
        Public Property EnableAppearanceOddRow As Boolean
        Public Property HeaderFilterButtonShowMode As DevExpress.XtraEditors.Controls.FilterButtonShowMode
        Public Property RowAutoHeight As Boolean
        Public Property ShowAutoFilterRow As Boolean
        Public Property ShowFilterPanelMode As ShowFilterPanelMode
        Public Property ShowFooter As Boolean
        Public Property ShowGroupPanel As Boolean = True
        Public Property ShowHorizontalLines As DefaultBoolean = DefaultBoolean.Default
        Public Property ShowVerticalLines As DefaultBoolean = DefaultBoolean.Default
        Public Property ShowIndicator As Boolean = True
        Public Property ShowPreviewRowLines As DefaultBoolean = DefaultBoolean.Default
        Public Property ShowViewCaption As Boolean
        Public Property ShowBands As Boolean = True
        Public Property ShowButtonMode As ShowButtonModeEnum
    End Class

    ''' <summary>The grid's table view: rows and columns with a focused row, row and cell styles and clicks.</summary>
    Public Class GridView
        Inherits ColumnView

        Private _expandedRow As Integer = GridControl.InvalidRowHandle
        Private _detail As GridView

        Public Event RowCellClick As RowCellClickEventHandler
        Public Event RowClick As RowClickEventHandler
        Public Event RowStyle As RowStyleEventHandler
        Public Event RowCellStyle As RowCellStyleEventHandler
        Public Event RowCellDefaultAlignment As RowCellAlignmentEventHandler
        Public Event CustomRowCellEdit As CustomRowCellEditEventHandler
        Public Event CustomDrawFooterCell As FooterCellCustomDrawEventHandler
        Public Event ShowCustomizationForm As EventHandler

        Public Sub New()
            _inplace = New GridInplaceEditor(Me)
            AddHandler Grid.ColumnHeaderMouseClick, AddressOf OnColumnHeaderMouseClick
            AddHandler Grid.Scroll, Sub() _inplace.Close(True)
            AddHandler Grid.CellPainting, AddressOf OnCellPainting
        End Sub

        Public Overridable ReadOnly Property Appearance As New GridViewAppearances
        Public ReadOnly Property OptionsBehavior As New GridOptionsBehavior
        Public ReadOnly Property OptionsCustomization As New GridOptionsCustomization
        Public ReadOnly Property OptionsDetail As New GridOptionsDetail
        Public ReadOnly Property OptionsFind As New GridOptionsFind
        Public ReadOnly Property OptionsLayout As New GridOptionsLayout
        Public ReadOnly Property OptionsMenu As New GridOptionsMenu
        Public ReadOnly Property OptionsNavigation As New GridOptionsNavigation
        Public ReadOnly Property OptionsSelection As New GridOptionsSelection
        Public ReadOnly Property OptionsView As New GridOptionsView
        Public ReadOnly Property GroupSummary As New GridGroupSummaryItemCollection
        Public Property RowHeight As Integer = -1
        Public Property ColumnPanelRowHeight As Integer = -1
        Public Property DetailHeight As Integer = 350
        Public Property FixedLineWidth As Integer = 2
        Public Property CustomizationFormBounds As Rectangle
        Public Property FocusRectStyle As DrawFocusRectStyle
        Public Property VertScrollVisibility As ScrollVisibility = ScrollVisibility.Auto

        ''' <summary>The column chooser, while it is open.</summary>
        Public ReadOnly Property CustomizationForm As Customization.CustomizationForm

        Private ReadOnly _inplace As GridInplaceEditor

        ''' <summary>The column editor open over the focused cell (spin, look-up, combo box or date cells), else Nothing.</summary>
        Public ReadOnly Property ActiveEditor As DevExpress.XtraEditors.BaseEdit
            Get
                Return _inplace.Editor
            End Get
        End Property

        Protected Overrides Sub CloseInplaceEditor()
            _inplace.Close(True)
        End Sub

        ''' <summary>Opens the column's editor over a cell whose editor the grid's text box cannot stand for.</summary>
        Protected Overrides Function OpensInplaceEditor(rowIndex As Integer, columnIndex As Integer) As Boolean
            If rowIndex < 0 OrElse columnIndex < 0 Then Return False
            Dim c = TryCast(Grid.Columns(columnIndex).Tag, GridColumn)
            Dim item = If(c Is Nothing, Nothing, GetRowCellEditor(rowIndex, c))
            If item Is Nothing OrElse Not GridInplaceEditor.Serves(item) Then Return False
            _inplace.Show(HandleOfRow(rowIndex), c, item, Grid.GetCellDisplayRectangle(columnIndex, rowIndex, False))
            RaiseShownEditor()
            Return True
        End Function

        Public Property FocusedColumn As GridColumn
            Get
                If Grid.CurrentCell Is Nothing Then Return Nothing
                Return TryCast(Grid.Columns(Grid.CurrentCell.ColumnIndex).Tag, GridColumn)
            End Get
            Set(value As GridColumn)
                For Each dc As DataGridViewColumn In Grid.Columns
                    If dc.Tag Is value AndAlso Grid.CurrentCell IsNot Nothing Then Grid.CurrentCell = Grid.Rows(Grid.CurrentCell.RowIndex).Cells(dc.Index)
                Next
            End Set
        End Property

        Protected Overrides Function AllowSort() As Boolean
            Return OptionsCustomization.AllowSort
        End Function

        Protected Overrides Sub ApplyOptions()
            Grid.ReadOnly = Not OptionsBehavior.Editable OrElse OptionsBehavior.ReadOnly
            Grid.MultiSelect = OptionsSelection.MultiSelect
            Grid.ToggleSelection = OptionsSelection.MultiSelect AndAlso OptionsSelection.MultiSelectMode = GridMultiSelectMode.CheckBoxRowSelect
            Grid.RowHeadersVisible = OptionsView.ShowIndicator
            Grid.AllowUserToOrderColumns = OptionsCustomization.AllowColumnMoving
            Grid.AllowUserToResizeColumns = OptionsCustomization.AllowColumnResizing
            Grid.AutoSizeColumnsMode = If(OptionsView.ColumnAutoWidth, DataGridViewAutoSizeColumnsMode.Fill, DataGridViewAutoSizeColumnsMode.None)
            Grid.AutoSizeRowsMode = If(OptionsView.RowAutoHeight, DataGridViewAutoSizeRowsMode.AllCells, DataGridViewAutoSizeRowsMode.None)
            Grid.CellBorderStyle = If(OptionsView.ShowHorizontalLines = DefaultBoolean.False AndAlso OptionsView.ShowVerticalLines = DefaultBoolean.False, DataGridViewCellBorderStyle.None,
                If(OptionsView.ShowVerticalLines = DefaultBoolean.False, DataGridViewCellBorderStyle.SingleHorizontal,
                If(OptionsView.ShowHorizontalLines = DefaultBoolean.False, DataGridViewCellBorderStyle.SingleVertical, DataGridViewCellBorderStyle.Single)))
            If RowHeight > 0 Then Grid.RowTemplate.Height = RowHeight
            If ColumnPanelRowHeight > 0 Then
                Grid.ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.DisableResizing
                Grid.ColumnHeadersHeight = ColumnPanelRowHeight
            End If
            ApplyAppearance(Appearance.Row, Grid.DefaultCellStyle)
            ' Rows are as high as their font needs (Mono draws no text that does not fit its row), unless RowHeight sets them.
            If RowHeight <= 0 AndAlso Grid.DefaultCellStyle.Font IsNot Nothing Then Grid.RowTemplate.Height = Math.Max(Grid.RowTemplate.Height, Grid.DefaultCellStyle.Font.Height + 6)
            ApplyAppearance(Appearance.HeaderPanel, Grid.ColumnHeadersDefaultCellStyle)
            If Appearance.FocusedRow.Options.UseBackColor Then Grid.DefaultCellStyle.SelectionBackColor = Appearance.FocusedRow.BackColor
            If Appearance.FocusedRow.Options.UseForeColor Then Grid.DefaultCellStyle.SelectionForeColor = Appearance.FocusedRow.ForeColor
            If OptionsView.EnableAppearanceOddRow Then ApplyAppearance(Appearance.OddRow, Grid.AlternatingRowsDefaultCellStyle)
            If Appearance.Empty.Options.UseBackColor Then Grid.BackgroundColor = Appearance.Empty.BackColor
            Grid.EnableHeadersVisualStyles = Not Appearance.HeaderPanel.Options.UseBackColor
            If GridControl IsNot Nothing Then
                GridControl.UpdateFooter()
                GridControl.UpdateFindBox()
            End If
        End Sub

        Friend Shared Sub ApplyAppearance(a As AppearanceObject, style As DataGridViewCellStyle)
            If a.Options.UseFont AndAlso a.Font IsNot Nothing Then style.Font = a.Font
            If a.Options.UseBackColor AndAlso Not a.BackColor.IsEmpty AndAlso a.BackColor.A = 255 Then style.BackColor = a.BackColor
            If a.Options.UseForeColor AndAlso Not a.ForeColor.IsEmpty Then style.ForeColor = a.ForeColor
        End Sub

        ''' <summary>Each cell asks RowStyle, RowCellDefaultAlignment and RowCellStyle for its look.</summary>
        Protected Overrides Sub StyleCell(rowHandle As Integer, column As GridColumn, value As Object, style As DataGridViewCellStyle)
            Dim rowLook As New AppearanceObject()
            RaiseEvent RowStyle(Me, New RowStyleEventArgs(rowHandle, rowLook))
            Apply(rowLook, style)
            Dim ae As New RowCellAlignmentEventArgs(rowHandle, column, HorzAlignment.Default)
            RaiseEvent RowCellDefaultAlignment(Me, ae)
            If ae.HorzAlignment = HorzAlignment.Center Then style.Alignment = DataGridViewContentAlignment.MiddleCenter
            If ae.HorzAlignment = HorzAlignment.Far Then style.Alignment = DataGridViewContentAlignment.MiddleRight
            If ae.HorzAlignment = HorzAlignment.Near Then style.Alignment = DataGridViewContentAlignment.MiddleLeft
            Dim cellLook As New AppearanceObject()
            RaiseEvent RowCellStyle(Me, New RowCellStyleEventArgs(rowHandle, column, value, cellLook))
            Apply(cellLook, style)
        End Sub

        Private Shared Sub Apply(a As AppearanceObject, style As DataGridViewCellStyle)
            If a.Font IsNot Nothing Then style.Font = a.Font
            If Not a.BackColor.IsEmpty Then
                style.BackColor = a.BackColor
                ' The real view takes selection colours from its own appearances. Here a back
                ' colour set in RowStyle or RowCellStyle also becomes the selection colour, made
                ' 10% darker, and a fore colour stays the same when the row is selected.
                style.SelectionBackColor = ControlPaint.Dark(a.BackColor, 0.1F)
            End If
            If Not a.ForeColor.IsEmpty Then
                style.ForeColor = a.ForeColor
                style.SelectionForeColor = a.ForeColor
            End If
        End Sub

#Region "Editor buttons in cells"
        Private Const CellButtonWidth As Integer = 24

        ''' <summary>The button of a cell whose editor is a button editor (not a spin editor), when the cell has one that is shown.</summary>
        Private Function CellButton(rowHandle As Integer, column As GridColumn) As Tuple(Of DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit, DevExpress.XtraEditors.Controls.EditorButton)
            Dim item = TryCast(GetRowCellEditor(rowHandle, column), DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit)
            If item Is Nothing OrElse TypeOf item Is DevExpress.XtraEditors.Repository.RepositoryItemSpinEdit Then Return Nothing
            Dim b = item.Buttons.FirstOrDefault(Function(x) x.Visible)
            If b Is Nothing Then Return Nothing
            Return Tuple.Create(item, b)
        End Function

        Private Function ButtonBounds(cell As Rectangle, item As DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit) As Rectangle
            ' The real editor sizes each button by its own width. Here a cell button is a fixed 24
            ' pixels at the right edge, or the whole cell less 2 pixels on each side when the text
            ' editor is off.
            If item.TextEditStyle <> DevExpress.XtraEditors.Controls.TextEditStyles.Standard Then Return Rectangle.Inflate(cell, -2, -2)
            Return New Rectangle(cell.Right - CellButtonWidth - 1, cell.Top + 1, CellButtonWidth, cell.Height - 3)
        End Function

        ''' <summary>Draws the editor button of a button-editor cell: the whole cell when the text editor is off, else a small button at its right.</summary>
        Private Sub OnCellPainting(sender As Object, e As DataGridViewCellPaintingEventArgs)
            If e.RowIndex < 0 OrElse e.ColumnIndex < 0 Then Return
            Dim c = TryCast(Grid.Columns(e.ColumnIndex).Tag, GridColumn)
            Dim cb = If(c Is Nothing, Nothing, CellButton(e.RowIndex, c))
            If cb Is Nothing Then Return
            e.Paint(e.CellBounds, DataGridViewPaintParts.All And Not DataGridViewPaintParts.ContentForeground)
            Dim r = ButtonBounds(e.CellBounds, cb.Item1)
            If cb.Item1.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard Then e.Paint(e.CellBounds, DataGridViewPaintParts.ContentForeground)
            ControlPaint.DrawButton(e.Graphics, r, If(cb.Item2.Enabled, ButtonState.Normal, ButtonState.Inactive))
            ' The button's kind is not consulted. Without a caption, a button beside text shows
            ' "..." and a whole-cell button shows the cell's text, where the real editor draws the
            ' glyph of its kind.
            Dim caption = If(String.IsNullOrEmpty(cb.Item2.Caption), If(cb.Item1.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard, "...", CStr(e.FormattedValue)), cb.Item2.Caption)
            TextRenderer.DrawText(e.Graphics, caption, e.CellStyle.Font, r, If(cb.Item2.Enabled, SystemColors.ControlText, SystemColors.GrayText), TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter)
            e.Handled = True
        End Sub

        ''' <summary>A click on a cell's editor button raises the editor's ButtonClick, as the in-place editor does.</summary>
        Private Function ClickCellButton(e As DataGridViewCellMouseEventArgs, column As GridColumn) As Boolean
            Dim cb = CellButton(e.RowIndex, column)
            If cb Is Nothing OrElse Not cb.Item2.Enabled Then Return False
            Dim cell = Grid.GetCellDisplayRectangle(e.ColumnIndex, e.RowIndex, False)
            Dim at As New Point(cell.X + e.X, cell.Y + e.Y)
            If Not ButtonBounds(cell, cb.Item1).Contains(at) Then Return False
            cb.Item1.RaiseButtonClick(Me, New DevExpress.XtraEditors.Controls.ButtonPressedEventArgs(cb.Item2))
            Return True
        End Function
#End Region

        Protected Overrides Sub OnCellMouseClick(sender As Object, e As DataGridViewCellMouseEventArgs)
            If e.RowIndex < 0 Then Return
            Dim at = Grid.PointToClient(Control.MousePosition)
            Dim mouse As New MouseEventArgs(e.Button, e.Clicks, at.X, at.Y, e.Delta)
            Dim c = If(e.ColumnIndex >= 0, TryCast(Grid.Columns(e.ColumnIndex).Tag, GridColumn), Nothing)
            If c IsNot Nothing AndAlso e.Button = MouseButtons.Left AndAlso ClickCellButton(e, c) Then Return
            If c IsNot Nothing Then
                RaiseEvent RowCellClick(Me, New RowCellClickEventArgs(mouse, e.RowIndex, c, GetRowCellValue(e.RowIndex, c)))
            End If
            RaiseEvent RowClick(Me, New RowClickEventArgs(mouse, e.RowIndex))
            If c IsNot Nothing AndAlso e.Button = MouseButtons.Left AndAlso Not Grid.ReadOnly AndAlso Not Grid.Columns(e.ColumnIndex).ReadOnly AndAlso
                GridInplaceEditor.Serves(GetRowCellEditor(e.RowIndex, c)) AndAlso AllowEditor() Then
                OpensInplaceEditor(e.RowIndex, e.ColumnIndex)
            End If
        End Sub

        ''' <summary>Asks CustomRowCellEdit for the editor of a cell; the column's own editor when no handler changes it.</summary>
        Friend Function GetRowCellEditor(rowHandle As Integer, column As GridColumn) As DevExpress.XtraEditors.Repository.RepositoryItem
            Dim e As New CustomRowCellEditEventArgs(rowHandle, column, column?.ColumnEdit)
            RaiseEvent CustomRowCellEdit(Me, e)
            Return e.RepositoryItem
        End Function

        Public Function CalcHitInfo(pt As Point) As GridHitInfo
            Dim ht = Grid.HitTest(pt.X, pt.Y)
            Dim info As New GridHitInfo()
            info.HitPoint = pt
            If ht.RowIndex >= 0 Then info.RowHandle = ht.RowIndex
            If ht.ColumnIndex >= 0 Then info.Column = TryCast(Grid.Columns(ht.ColumnIndex).Tag, GridColumn)
            info.InRowCell = ht.Type = DataGridViewHitTestType.Cell
            info.InRow = ht.RowIndex >= 0 AndAlso (info.InRowCell OrElse ht.Type = DataGridViewHitTestType.RowHeader)
            info.InColumn = ht.Type = DataGridViewHitTestType.ColumnHeader
            Return info
        End Function

        ''' <summary>Opens the column chooser: a list of the columns, checked when shown.</summary>
        Public Sub ShowCustomization()
            If _CustomizationForm IsNot Nothing Then Return
            _CustomizationForm = New Customization.CustomizationForm(Me)
            AddHandler _CustomizationForm.FormClosed, Sub(s, e) _CustomizationForm = Nothing
            RaiseEvent ShowCustomizationForm(Me, EventArgs.Empty)
            _CustomizationForm.Show(Grid.FindForm())
        End Sub

        ''' <summary>A right click on a column header offers the column chooser, when the column menu is on.</summary>
        Private Sub OnColumnHeaderMouseClick(sender As Object, e As DataGridViewCellMouseEventArgs)
            If e.Button <> MouseButtons.Right OrElse Not OptionsMenu.EnableColumnMenu Then Return
            ' The real column menu also offers sorting, grouping and best fit; here it holds only
            ' the column chooser, and a new menu is built on each right click.
            Dim menu As New ContextMenuStrip()
            AddHandler menu.Items.Add("Column Chooser").Click, Sub() ShowCustomization()
            menu.Show(Control.MousePosition)
        End Sub

#Region "Master-detail"
        ''' <summary>Index of the named relation among the row's child relations, or -1.</summary>
        Public Function GetRelationIndex(rowHandle As Integer, relationName As String) As Integer
            Dim row = GetDataRow(rowHandle)
            If row Is Nothing Then Return -1
            Dim rels = row.Table.ChildRelations
            For i = 0 To rels.Count - 1
                If String.Equals(rels(i).RelationName, relationName, StringComparison.OrdinalIgnoreCase) Then Return i
            Next
            Return -1
        End Function

        ''' <summary>The detail view of an expanded master row, or Nothing when that row is not expanded.</summary>
        Public Function GetDetailView(rowHandle As Integer, relationIndex As Integer) As GridView
            ' The relationIndex argument is ignored, and only the single expanded row has a
            ' detail; the real view returns the detail of the relation asked for.
            If rowHandle <> _expandedRow Then Return Nothing
            Return _detail
        End Function

        ''' <summary>Shows the row's child rows below the grid in the level's view (one row is expanded at a time).</summary>
        Public Sub SetMasterRowExpanded(rowHandle As Integer, expanded As Boolean)
            If Not expanded Then
                If rowHandle = _expandedRow Then CollapseAllDetails()
                Return
            End If
            Dim drv = TryCast(GetRow(rowHandle), DataRowView)
            If drv Is Nothing OrElse GridControl Is Nothing OrElse drv.Row.Table.ChildRelations.Count = 0 Then Return
            ' Only the table's first child relation is followed, and expanding a row drops the
            ' detail of the row expanded before. The real view can keep several master rows
            ' expanded and shows a tab per relation.
            Dim rel = drv.Row.Table.ChildRelations(0)
            Dim node = GridControl.LevelTree.Nodes.FirstOrDefault(Function(n) String.Equals(n.RelationName, rel.RelationName, StringComparison.OrdinalIgnoreCase))
            Dim view = TryCast(node?.LevelTemplate, GridView)
            If view Is Nothing Then Return
            ' The level's template view itself is rebound to the child rows, where the real grid
            ' shows a copy of the template for each expanded row. Settings made on this view
            ' therefore carry over to every later detail.
            view.SetSource(drv.CreateChildView(rel), "")
            _detail = view
            _expandedRow = rowHandle
            GridControl.ShowDetail(view, DetailHeight)
        End Sub

        Public Sub CollapseAllDetails()
            _detail = Nothing
            _expandedRow = GridControl.InvalidRowHandle
            GridControl?.ShowDetail(Nothing, 0)
        End Sub
#End Region

        Public Overrides Function ToString() As String
            Return Name
        End Function
    End Class
End Namespace

Namespace DevExpress.XtraGrid.Views.Grid.Customization

    ''' <summary>The column chooser: ticking a column shows it, clearing the tick hides it.</summary>
    Public Class CustomizationForm
        Inherits Form

        Public Sub New(view As GridView)
            Me.View = view
            Text = "Customization"
            FormBorderStyle = FormBorderStyle.SizableToolWindow
            Size = New Size(220, 300)
            ' The real chooser lists only hidden columns, which are dragged back onto the header.
            ' This one lists every column, ticked when visible, and ticking or clearing a box
            ' changes Visible at once.
            Dim list As New CheckedListBox With {.Dock = DockStyle.Fill, .CheckOnClick = True}
            For Each c In view.Columns
                list.Items.Add(c, c.Visible)
            Next
            AddHandler list.ItemCheck, Sub(s, e) CType(list.Items(e.Index), Columns.GridColumn).Visible = (e.NewValue = CheckState.Checked)
            Controls.Add(list)
        End Sub

        Public ReadOnly Property View As GridView
    End Class
End Namespace

Namespace DevExpress.XtraGrid.Views.Grid.ViewInfo

    ''' <summary>What lies under a point of the grid: the row, the column, and whether a cell or header.</summary>
    Public Class GridHitInfo
        Public Property HitPoint As Point
        Public Property RowHandle As Integer = GridControl.InvalidRowHandle
        Public Property Column As GridColumn
        Public Property InRow As Boolean
        Public Property InRowCell As Boolean
        Public Property InColumn As Boolean
    End Class
End Namespace
