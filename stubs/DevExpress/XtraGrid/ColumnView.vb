' Stand-in for the DevExpress WinForms library: the grid's views. A view shows its rows in a Windows Forms
' DataGridView and works on the data through the list's CurrencyManager, so row handles are list positions.
' It holds only what TouchFNB calls; it is not the vendor's code.
Imports System.IO
Imports DevExpress.Utils
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid

Namespace DevExpress.XtraGrid.Views.Base

    Public Enum ShowButtonModeEnum
        [Default]
        ShowAlways
        ShowForFocusedRow
        ShowOnlyInEditor
    End Enum

    Public Enum ShowFilterPanelMode
        [Default]
        ShowAlways
        Never
    End Enum

    Public Enum ScrollVisibility
        Never
        Always
        Auto
    End Enum

    ''' <summary>The base of every view that a GridControl can show.</summary>
    Public MustInherit Class BaseView
        Inherits Component
        Implements ISupportInitialize

        Private _gridControl As GridControl
        Protected _initCount As Integer

        Public Property Name As String = ""
        Public Property ViewCaption As String = ""
        Public Property PaintStyleName As String = ""
        ''' <summary>
        ''' BorderStyle is stored but never applied, because the inner grid's border is always None.
        ''' DevExpress draws the view with the border style that is set.
        ''' </summary>
        Public Property BorderStyle As DevExpress.XtraEditors.Controls.BorderStyles

        Public Property GridControl As GridControl
            Get
                Return _gridControl
            End Get
            Set(value As GridControl)
                _gridControl = value
            End Set
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            _initCount += 1
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            If _initCount > 0 Then _initCount -= 1
            If _initCount = 0 Then LayoutChanged()
        End Sub

        Public Overridable Sub LayoutChanged()
        End Sub

        Public Overridable Sub RefreshData()
        End Sub

        Public Sub Focus()
            GridControl?.Focus()
        End Sub
    End Class

    ''' <summary>A view of rows and columns: row handles, cell values, focus, selection and the grid events.</summary>
    Public MustInherit Class ColumnView
        Inherits BaseView

        Friend ReadOnly Grid As New GridDataView
        Private _manager As CurrencyManager
        Private _source As Object
        Private _member As String = ""
        Private _ownContext As BindingContext
        Private _managerContext As BindingContext
        Private _prevFocused As Integer = GridControl.InvalidRowHandle
        Private _syncing As Boolean
        Private _lastRowCount As Integer
        Private _newItem As Object
        Private _adding As Boolean
        Private _autoColumns As Boolean

        Public Event FocusedRowChanged As FocusedRowChangedEventHandler
        Public Event CellValueChanged As CellValueChangedEventHandler
        Public Event CustomUnboundColumnData As CustomColumnDataEventHandler
        Public Event CustomColumnDisplayText As CustomColumnDisplayTextEventHandler
        Public Event ValidateRow As ValidateRowEventHandler
        Public Event InvalidRowException As InvalidRowExceptionEventHandler
        Public Event InitNewRow As InitNewRowEventHandler
        Public Event SelectionChanged As EventHandler
        Public Event ShowingEditor As CancelEventHandler
        Public Event ShownEditor As EventHandler
        Public Event ValidatingEditor As DevExpress.XtraEditors.Controls.BaseContainerValidateEditorEventHandler
        Public Event ColumnPositionChanged As EventHandler
        Public Event RowCountChanged As EventHandler
        Public Event DoubleClick As EventHandler
        Public Event KeyDown As KeyEventHandler
        Public Event MouseDown As MouseEventHandler

        Public ReadOnly Property Columns As GridColumnCollection
        Public ReadOnly Property SortInfo As GridColumnSortInfoCollection

        Public Sub New()
            Columns = New GridColumnCollection(Me)
            SortInfo = New GridColumnSortInfoCollection(Me)
            Grid.Dock = DockStyle.Fill
            Grid.AutoGenerateColumns = False
            Grid.AllowUserToAddRows = False
            Grid.AllowUserToDeleteRows = False
            Grid.AllowUserToResizeRows = False
            Grid.SelectionMode = DataGridViewSelectionMode.FullRowSelect
            Grid.MultiSelect = False
            Grid.BackgroundColor = Color.White
            Grid.BorderStyle = Windows.Forms.BorderStyle.None
            AddHandler Grid.CellFormatting, AddressOf OnCellFormatting
            AddHandler Grid.CellValueChanged, AddressOf OnGridCellValueChanged
            AddHandler Grid.CellPainting, AddressOf OnCheckCellPainting
            AddHandler Grid.CellMouseClick, AddressOf OnCheckCellClick
            AddHandler Grid.CellMouseClick, AddressOf OnCellMouseClick
            AddHandler Grid.SelectionChanged, Sub(s, e) RaiseEvent SelectionChanged(Me, EventArgs.Empty)
            AddHandler Grid.CellBeginEdit, AddressOf OnCellBeginEdit
            AddHandler Grid.EditingControlShowing, AddressOf OnEditingControlShowing
            AddHandler Grid.CellValidating, AddressOf OnCellValidating
            AddHandler Grid.RowValidating, AddressOf OnRowValidating
            AddHandler Grid.ColumnDisplayIndexChanged, AddressOf OnColumnDisplayIndexChanged
            AddHandler Grid.DataBindingComplete, Sub(s, e) CheckRowCount()
            AddHandler Grid.RowsAdded, Sub(s, e) CheckRowCount()
            AddHandler Grid.RowsRemoved, Sub(s, e) CheckRowCount()
            AddHandler Grid.DataError, AddressOf OnDataError
            AddHandler Grid.DoubleClick, AddressOf OnGridDoubleClick
            AddHandler Grid.Click, AddressOf OnGridClick
            AddHandler Grid.KeyDown, AddressOf OnGridKeyDown
            AddHandler Grid.ViewMouseDown, AddressOf OnGridMouseDown
            AddHandler Grid.MouseDoubleClick, Sub(s, e) GridControl?.RaiseMouseDoubleClick(e)
        End Sub

#Region "Data binding"
        ''' <summary>Binds the view to a list (the control's DataSource for the main view, a relation's rows for a detail).</summary>
        Friend Sub SetSource(source As Object, member As String)
            If source Is _source AndAlso If(member, "") = _member AndAlso source IsNot Nothing Then Return
            _source = source
            _member = If(member, "")
            If _manager IsNot Nothing Then UnhookManager()
            _manager = Nothing
            _newItem = Nothing
            LayoutChanged()
        End Sub

        Friend ReadOnly Property DataSourceObject As Object
            Get
                Return _source
            End Get
        End Property

        ''' <summary>The list's manager; it gives the rows, their order and the focused position.</summary>
        Protected Friend Function Manager() As CurrencyManager
            If _source Is Nothing Then Return Nothing
            Dim ctx = Grid.BindingContext
            If ctx Is Nothing Then
                If _ownContext Is Nothing Then _ownContext = New BindingContext()
                ctx = _ownContext
            End If
            If _manager IsNot Nothing AndAlso ctx IsNot _managerContext Then
                UnhookManager()
                _manager = Nothing
            End If
            If _manager Is Nothing Then
                _managerContext = ctx
                _manager = TryCast(ctx(_source, _member), CurrencyManager)
                If _manager IsNot Nothing Then AddHandler _manager.PositionChanged, AddressOf OnPositionChanged : AddHandler _manager.MetaDataChanged, AddressOf OnMetaDataChanged : AddHandler _manager.ListChanged, AddressOf OnListChanged
                _prevFocused = FocusedRowHandle
            End If
            Return _manager
        End Function

        Public ReadOnly Property DataSource As Object
            Get
                Return Manager()?.List
            End Get
        End Property

        Friend Function FieldType(fieldName As String) As Type
            Dim pd = FieldDescriptor(fieldName)
            If pd Is Nothing Then Return GetType(Object)
            Return pd.PropertyType
        End Function

        Private Function FieldDescriptor(fieldName As String) As PropertyDescriptor
            Dim cm = Manager()
            If cm Is Nothing OrElse String.IsNullOrEmpty(fieldName) Then Return Nothing
            Return cm.GetItemProperties().Find(fieldName, True)
        End Function

        Private Sub OnPositionChanged(sender As Object, e As EventArgs)
            If _adding Then Return
            Dim now = FocusedRowHandle
            If now = _prevFocused Then Return
            Dim prev = _prevFocused
            _prevFocused = now
            RaiseEvent FocusedRowChanged(Me, New FocusedRowChangedEventArgs(prev, now))
        End Sub

        ''' <summary>Stops following the list's current manager.</summary>
        Private Sub UnhookManager()
            RemoveHandler _manager.PositionChanged, AddressOf OnPositionChanged
            RemoveHandler _manager.MetaDataChanged, AddressOf OnMetaDataChanged
            RemoveHandler _manager.ListChanged, AddressOf OnListChanged
        End Sub

        ''' <summary>Rows added, removed, changed or reloaded: the footer's summaries follow.</summary>
        Private Sub OnListChanged(sender As Object, e As ListChangedEventArgs)
            GridControl?.FooterDue()
        End Sub

        ''' <summary>The list's fields changed: a view showing the list's own columns (or none) shows its fields anew.</summary>
        Private Sub OnMetaDataChanged(sender As Object, e As EventArgs)
            If Columns.Count > 0 AndAlso Not _autoColumns Then Return
            _syncing = True
            Columns.Clear()
            _syncing = False
            LayoutChanged()
        End Sub

        Private Sub CheckRowCount()
            Dim n = RowCount
            If n <> _lastRowCount Then
                _lastRowCount = n
                RaiseEvent RowCountChanged(Me, EventArgs.Empty)
            End If
            Dim cm = Manager()
            If cm IsNot Nothing AndAlso FocusedRowHandle <> _prevFocused Then OnPositionChanged(cm, EventArgs.Empty)
        End Sub
#End Region

#Region "Columns shown"
        Friend Sub ColumnsChanged()
            If Not _syncing Then _autoColumns = False
            LayoutChanged()
        End Sub

        ''' <summary>Builds the grid's columns from the view's visible columns, in VisibleIndex order.</summary>
        Public Overrides Sub LayoutChanged()
            If _initCount > 0 OrElse _syncing Then Return
            _syncing = True
            Try
                Try
                    Grid.CurrentCell = Nothing
                Catch ex As InvalidOperationException
                    Grid.CancelEdit()
                End Try
                Grid.Columns.Clear()
                If Not Object.Equals(Grid.DataSource, _source) OrElse Grid.DataMember <> _member Then
                    Grid.DataSource = Nothing
                    Grid.DataMember = _member
                    Grid.DataSource = _source
                End If
                If Columns.Count = 0 AndAlso Manager() IsNot Nothing Then PopulateColumns()
                For Each c In ShownColumns().ToList()
                    Grid.Columns.Add(MakeGridColumn(c))
                Next
                ApplyOptions()
                ApplySort()
            Finally
                _syncing = False
            End Try
        End Sub

        ''' <summary>The columns the grid shows, in their order.</summary>
        Protected Overridable Function ShownColumns() As IEnumerable(Of GridColumn)
            Return Columns.Where(Function(x) x.Visible).OrderBy(Function(x) x.VisibleIndex)
        End Function

        Private Function MakeGridColumn(c As GridColumn) As DataGridViewColumn
            Dim dc As New DataGridViewTextBoxColumn()
            dc.Name = If(String.IsNullOrEmpty(c.Name), c.FieldName, c.Name)
            dc.Tag = c
            If FieldDescriptor(c.FieldName) IsNot Nothing Then dc.DataPropertyName = c.FieldName
            dc.HeaderText = c.GetCaption()
            dc.MinimumWidth = Math.Max(2, c.MinWidth)
            dc.Width = Math.Max(dc.MinimumWidth, c.Width)
            dc.FillWeight = dc.Width
            dc.ReadOnly = Not c.OptionsColumn.AllowEdit OrElse c.OptionsColumn.ReadOnly OrElse IsCheckColumn(c)
            dc.Frozen = c.Fixed = FixedStyle.Left
            ' A fixed column keeps its width when the others fill the view (the grid refuses Fill for a frozen column that follows it).
            If dc.Frozen Then dc.AutoSizeMode = DataGridViewAutoSizeColumnMode.None
            dc.SortMode = If(AllowSort(), DataGridViewColumnSortMode.Automatic, DataGridViewColumnSortMode.NotSortable)
            Dim f = c.DisplayFormat.FormatString
            If Not String.IsNullOrEmpty(f) AndAlso Not f.Contains("{") Then dc.DefaultCellStyle.Format = f
            If c.AppearanceCell.Options.UseFont AndAlso c.AppearanceCell.Font IsNot Nothing Then dc.DefaultCellStyle.Font = c.AppearanceCell.Font
            If c.AppearanceHeader.Options.UseFont AndAlso c.AppearanceHeader.Font IsNot Nothing Then dc.HeaderCell.Style.Font = c.AppearanceHeader.Font
            dc.DefaultCellStyle.Alignment = CellAlignment(c.AppearanceCell, c.ColumnType)
            Return dc
        End Function

        Private Shared Function CellAlignment(a As AppearanceObject, t As Type) As DataGridViewContentAlignment
            Dim h = If(a.Options.UseTextOptions, a.TextOptions.HAlignment, HorzAlignment.Default)
            If h = HorzAlignment.Default Then
                h = If(t IsNot Nothing AndAlso (t Is GetType(Decimal) OrElse t Is GetType(Double) OrElse t Is GetType(Integer) OrElse t Is GetType(Single) OrElse t Is GetType(Long)), HorzAlignment.Far, HorzAlignment.Near)
            End If
            Select Case h
                Case HorzAlignment.Center : Return DataGridViewContentAlignment.MiddleCenter
                Case HorzAlignment.Far : Return DataGridViewContentAlignment.MiddleRight
                Case Else : Return DataGridViewContentAlignment.MiddleLeft
            End Select
        End Function

        ''' <summary>Adds a visible column for each field of the list, as a view with no columns shows them all.</summary>
        Friend Sub PopulateColumns()
            Dim cm = Manager()
            If cm Is Nothing Then Return
            Dim i = 0
            For Each pd As PropertyDescriptor In cm.GetItemProperties()
                If GetType(IList).IsAssignableFrom(pd.PropertyType) Then Continue For
                Columns.Add(New GridColumn With {.FieldName = pd.Name, .Name = "col" & pd.Name, .VisibleIndex = i})
                i += 1
            Next
            _autoColumns = True
        End Sub

        Protected Overridable Function AllowSort() As Boolean
            Return True
        End Function

        Protected Overridable Sub ApplyOptions()
        End Sub

        ''' <summary>
        ''' Only the first entry of SortInfo that has a sort order is applied. It sorts the list
        ''' itself through IBindingList.ApplySort, so the data source's own order changes.
        ''' DevExpress sorts by several columns inside the view and leaves the source's order alone.
        ''' </summary>
        Private Sub ApplySort()
            Dim info = SortInfo.FirstOrDefault(Function(s) s.SortOrder <> DevExpress.Data.ColumnSortOrder.None)
            If info Is Nothing Then Return
            Dim bl = TryCast(Manager()?.List, IBindingList)
            Dim pd = FieldDescriptor(info.Column.FieldName)
            If bl Is Nothing OrElse pd Is Nothing OrElse Not bl.SupportsSorting Then Return
            bl.ApplySort(pd, If(info.SortOrder = DevExpress.Data.ColumnSortOrder.Descending, ListSortDirection.Descending, ListSortDirection.Ascending))
        End Sub

#Region "Find text"
        Private _findText As String = ""
        Private _baseFilter As String
        Private _findFilter As String

        ''' <summary>Shows only the rows where a shown column's text contains the find text; the list's own filter
        ''' (RowFilter or BindingSource.Filter, as the code sets it) still applies.</summary>
        Friend Sub ApplyFindText(text As String)
            Dim list = TryCast(Manager()?.List, IBindingListView)
            ' A list without IBindingListView filtering gets no find filtering here at all,
            ' whereas the DevExpress find panel searches any data source.
            If list Is Nothing OrElse Not list.SupportsFiltering Then Return
            _findText = If(text, "").Trim()
            Dim current = If(list.Filter, "")
            If _findFilter Is Nothing OrElse current <> _findFilter Then _baseFilter = current
            Dim fields = Grid.Columns.Cast(Of DataGridViewColumn)().Where(Function(c) c.DataPropertyName <> "").Select(Function(c) c.DataPropertyName).ToList()
            Dim find As String = Nothing
            If _findText <> "" AndAlso fields.Count > 0 Then
                Dim pattern = String.Concat(_findText.Select(Function(ch) If("[]*%".Contains(ch), "[" & ch & "]", If(ch = "'"c, "''", CStr(ch)))))
                find = String.Join(" OR ", fields.Select(Function(f) $"CONVERT([{f}], 'System.String') LIKE '%{pattern}%'"))
            End If
            Dim combined = If(find Is Nothing, _baseFilter, If(_baseFilter = "", find, $"({_baseFilter}) AND ({find})"))
            _findFilter = If(find Is Nothing, Nothing, combined)
            ' The find filter becomes the list's own Filter, so the data source shows fewer rows
            ' as well. DevExpress filters inside the view and leaves the source's Filter
            ' untouched.
            list.Filter = combined
            CheckRowCount()
        End Sub

        ''' <summary>Takes away the rows filter typed into the grid's find box; the list's own filter stays.</summary>
        Public Sub ClearColumnsFilter()
            If _findText <> "" Then ApplyFindText("")
            GridControl?.ClearFindBox()
        End Sub
#End Region

        Public Sub BestFitColumns()
            Grid.AutoResizeColumns(DataGridViewAutoSizeColumnsMode.AllCells)
            For Each dc As DataGridViewColumn In Grid.Columns
                CType(dc.Tag, GridColumn).Width = dc.Width
            Next
        End Sub

        Private Sub OnColumnDisplayIndexChanged(sender As Object, e As DataGridViewColumnEventArgs)
            If _syncing Then Return
            CType(e.Column.Tag, GridColumn).VisibleIndexQuiet(e.Column.DisplayIndex)
            RaiseEvent ColumnPositionChanged(e.Column.Tag, EventArgs.Empty)
        End Sub

        Private Function GridColumnOf(dc As DataGridViewColumn) As GridColumn
            Return TryCast(dc?.Tag, GridColumn)
        End Function

        Private Function ColumnOf(column As Object) As GridColumn
            If TypeOf column Is GridColumn Then Return CType(column, GridColumn)
            Dim s = TryCast(column, String)
            If s Is Nothing Then Return Nothing
            Return If(Columns.ColumnByFieldName(s), New GridColumn With {.FieldName = s})
        End Function
#End Region

#Region "Rows and cells"
        Public ReadOnly Property RowCount As Integer
            Get
                Dim cm = Manager()
                Return If(cm Is Nothing, 0, cm.Count)
            End Get
        End Property

        ''' <summary>
        ''' This equals RowCount because the stub never groups rows. In DevExpress, RowCount also
        ''' counts group rows, while DataRowCount counts data rows only.
        ''' </summary>
        Public ReadOnly Property DataRowCount As Integer
            Get
                Return RowCount
            End Get
        End Property

        Public Property FocusedRowHandle As Integer
            Get
                Dim cm = Manager()
                If cm Is Nothing OrElse cm.Position < 0 OrElse cm.Count = 0 Then Return GridControl.InvalidRowHandle
                If _newItem IsNot Nothing AndAlso cm.Position < cm.Count AndAlso cm.List(cm.Position) Is _newItem Then Return GridControl.NewItemRowHandle
                Return cm.Position
            End Get
            Set(value As Integer)
                Dim cm = Manager()
                If cm Is Nothing Then Return
                Dim i = ListIndex(value)
                If i < 0 Then Return
                cm.Position = i
                If i < Grid.Rows.Count AndAlso Grid.Columns.Count > 0 Then
                    Dim col = If(Grid.CurrentCell IsNot Nothing, Grid.CurrentCell.ColumnIndex, FirstVisibleColumn())
                    If col >= 0 Then
                        Try
                            Grid.CurrentCell = Grid.Rows(i).Cells(col)
                        Catch ex As InvalidOperationException
                        End Try
                    End If
                End If
            End Set
        End Property

        Private Function FirstVisibleColumn() As Integer
            For Each dc As DataGridViewColumn In Grid.Columns
                If dc.Visible Then Return dc.Index
            Next
            Return -1
        End Function

        ''' <summary>The list position of a row handle, or -1 when the handle names no row.</summary>
        Private Function ListIndex(rowHandle As Integer) As Integer
            Dim cm = Manager()
            If cm Is Nothing Then Return -1
            If rowHandle = GridControl.NewItemRowHandle Then
                If _newItem Is Nothing Then Return -1
                Return cm.List.IndexOf(_newItem)
            End If
            If rowHandle < 0 OrElse rowHandle >= cm.Count Then Return -1
            Return rowHandle
        End Function

        ''' <summary>The handle of the grid's row: the new item row's handle for a row being added, else its position.</summary>
        Friend Function HandleOfRow(rowIndex As Integer) As Integer
            If _newItem IsNot Nothing AndAlso GetRow(rowIndex) Is _newItem Then Return GridControl.NewItemRowHandle
            Return rowIndex
        End Function

        Public Function IsValidRowHandle(rowHandle As Integer) As Boolean
            Return ListIndex(rowHandle) >= 0
        End Function

        Public Function IsNewItemRow(rowHandle As Integer) As Boolean
            Return rowHandle = GridControl.NewItemRowHandle
        End Function

        ''' <summary>
        ''' This is always False because the stub has no grouping. DevExpress returns True for the
        ''' negative handles of group rows.
        ''' </summary>
        Public Function IsGroupRow(rowHandle As Integer) As Boolean
            Return False
        End Function

        ''' <summary>
        ''' Both arguments are ignored and InvalidRowHandle always comes back. DevExpress returns
        ''' the handle of the group row's child at that index.
        ''' </summary>
        Public Function GetChildRowHandle(rowHandle As Integer, childIndex As Integer) As Integer
            Return GridControl.InvalidRowHandle
        End Function

        Public Function GetRow(rowHandle As Integer) As Object
            Dim i = ListIndex(rowHandle)
            If i < 0 Then Return Nothing
            Return Manager().List(i)
        End Function

        Public Function GetFocusedRow() As Object
            Return GetRow(FocusedRowHandle)
        End Function

        Public Function GetDataRow(rowHandle As Integer) As DataRow
            Return TryCast(GetRow(rowHandle), DataRowView)?.Row
        End Function

        Public Function GetFocusedDataRow() As DataRow
            Return GetDataRow(FocusedRowHandle)
        End Function

        Public Function GetRowCellValue(rowHandle As Integer, column As Object) As Object
            Dim c = ColumnOf(column)
            Dim item = GetRow(rowHandle)
            If item Is Nothing OrElse c Is Nothing Then Return Nothing
            Dim pd = FieldDescriptor(c.FieldName)
            If pd IsNot Nothing Then Return pd.GetValue(item)
            ' Any column whose field the list lacks is treated as unbound and asks
            ' CustomUnboundColumnData for its value. DevExpress raises that event only for columns
            ' whose UnboundType is set.
            Dim e As New CustomColumnDataEventArgs(c, ListIndex(rowHandle), Nothing, True)
            RaiseEvent CustomUnboundColumnData(Me, e)
            Return e.Value
        End Function

        Public Function GetFocusedRowCellValue(column As Object) As Object
            Return GetRowCellValue(FocusedRowHandle, column)
        End Function

        ''' <summary>Writes a cell and raises CellValueChanged; a row that is not being added is posted at once.</summary>
        Public Sub SetRowCellValue(rowHandle As Integer, column As Object, value As Object)
            Dim c = ColumnOf(column)
            Dim item = GetRow(rowHandle)
            If item Is Nothing OrElse c Is Nothing Then Return
            Dim pd = FieldDescriptor(c.FieldName)
            If pd IsNot Nothing Then
                pd.SetValue(item, If(value, DBNull.Value))
                Dim drv = TryCast(item, DataRowView)
                If drv IsNot Nothing AndAlso Not drv.IsNew AndAlso item IsNot _newItem Then drv.EndEdit()
            Else
                RaiseEvent CustomUnboundColumnData(Me, New CustomColumnDataEventArgs(c, ListIndex(rowHandle), value, False))
            End If
            Grid.Invalidate()
            RaiseEvent CellValueChanged(Me, New CellValueChangedEventArgs(rowHandle, c, value))
        End Sub

        Public Sub SetFocusedRowCellValue(column As Object, value As Object)
            SetRowCellValue(FocusedRowHandle, column, value)
        End Sub

        Public Function GetRowCellDisplayText(rowHandle As Integer, column As Object) As String
            Dim c = ColumnOf(column)
            Return DisplayText(rowHandle, c, GetRowCellValue(rowHandle, c))
        End Function

        Private Function DisplayText(rowHandle As Integer, c As GridColumn, value As Object) As String
            Dim text As String
            Dim f = c?.DisplayFormat.FormatString
            If value Is Nothing OrElse IsDBNull(value) Then
                text = ""
            ElseIf String.IsNullOrEmpty(f) AndAlso c?.ColumnEdit IsNot Nothing Then
                text = c.ColumnEdit.GetDisplayText(value)
            ElseIf String.IsNullOrEmpty(f) Then
                text = value.ToString()
            ElseIf f.Contains("{") Then
                text = String.Format(f, value)
            Else
                text = If(TypeOf value Is IFormattable, CType(value, IFormattable).ToString(f, Nothing), value.ToString())
            End If
            Dim e As New CustomColumnDisplayTextEventArgs(rowHandle, c, value, text, ListIndex(rowHandle))
            RaiseEvent CustomColumnDisplayText(Me, e)
            Return e.DisplayText
        End Function

        ''' <summary>Re-reads the list; the focused row stays where it was.</summary>
        Public Overrides Sub RefreshData()
            Dim cm = Manager()
            If cm Is Nothing Then
                LayoutChanged()
                Return
            End If
            Dim pos = cm.Position
            cm.Refresh()
            If pos >= 0 AndAlso pos < cm.Count Then cm.Position = pos
            Grid.Invalidate()
            CheckRowCount()
        End Sub

        ''' <summary>
        ''' Only the grid's layout is suspended, so list changes made between this call and
        ''' EndDataUpdate still reach the grid and raise the view's events as they happen.
        ''' DevExpress holds back the view's data updates until EndDataUpdate.
        ''' </summary>
        Public Sub BeginDataUpdate()
            Grid.SuspendLayout()
        End Sub

        Public Sub EndDataUpdate()
            Grid.ResumeLayout()
            RefreshData()
        End Sub

        Public Sub MoveFirst()
            FocusedRowHandle = 0
        End Sub

        Public Sub MoveLast()
            FocusedRowHandle = RowCount - 1
        End Sub

        Public Sub MoveNext()
            If FocusedRowHandle < RowCount - 1 Then FocusedRowHandle += 1
        End Sub

        Public Sub MovePrev()
            If FocusedRowHandle > 0 Then FocusedRowHandle -= 1
        End Sub

        ''' <summary>Adds a row to the list, focuses it as the new item row and raises InitNewRow.</summary>
        Public Sub AddNewRow()
            Dim cm = Manager()
            If cm Is Nothing Then Return
            Dim prev = _prevFocused
            _adding = True
            Try
                cm.AddNew()
            Finally
                _adding = False
            End Try
            _newItem = cm.Current
            _prevFocused = GridControl.NewItemRowHandle
            RaiseEvent FocusedRowChanged(Me, New FocusedRowChangedEventArgs(prev, GridControl.NewItemRowHandle))
            RaiseEvent InitNewRow(Me, New InitNewRowEventArgs(GridControl.NewItemRowHandle))
            Grid.Invalidate()
        End Sub

        ''' <summary>Validates the focused row (ValidateRow) and posts it to the list when it is valid.</summary>
        Public Function UpdateCurrentRow() As Boolean
            CloseEditor()
            Dim cm = Manager()
            If cm Is Nothing OrElse cm.Position < 0 Then Return True
            If Not RowIsValid(FocusedRowHandle) Then Return False
            cm.EndCurrentEdit()
            _newItem = Nothing
            _prevFocused = FocusedRowHandle
            Return True
        End Function

        Friend Sub CancelUpdateCurrentRow()
            Grid.CancelEdit()
            Manager()?.CancelCurrentEdit()
            _newItem = Nothing
        End Sub

        Public Sub CloseEditor()
            CloseInplaceEditor()
            Grid.EndEdit()
        End Sub

        Protected Overridable Sub CloseInplaceEditor()
        End Sub

        Private Function RowIsValid(rowHandle As Integer) As Boolean
            Dim e As New ValidateRowEventArgs(rowHandle, GetRow(rowHandle))
            RaiseEvent ValidateRow(Me, e)
            If e.Valid Then Return True
            Dim invalidRow As New InvalidRowExceptionEventArgs(rowHandle, If(String.IsNullOrEmpty(e.ErrorText), "Invalid row.", e.ErrorText), e.Row)
            RaiseEvent InvalidRowException(Me, invalidRow)
            Select Case invalidRow.ExceptionMode
                Case DevExpress.XtraEditors.Controls.ExceptionMode.Ignore
                    Return True
                Case DevExpress.XtraEditors.Controls.ExceptionMode.ThrowException
                    Throw New Exception(invalidRow.ErrorText)
                Case DevExpress.XtraEditors.Controls.ExceptionMode.DisplayError
                    MessageBox.Show(invalidRow.ErrorText, invalidRow.WindowCaption, MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Select
            Return False
        End Function

        Private Sub OnRowValidating(sender As Object, e As DataGridViewCellCancelEventArgs)
            If _syncing OrElse e.RowIndex < 0 Then Return
            Dim drv = TryCast(GetRow(e.RowIndex), DataRowView)
            Dim changed = drv IsNot Nothing AndAlso (drv.IsEdit OrElse drv.IsNew)
            If changed AndAlso Not RowIsValid(If(drv Is _newItem, GridControl.NewItemRowHandle, e.RowIndex)) Then e.Cancel = True
        End Sub

        Friend Sub DeleteRow(rowHandle As Integer)
            Dim i = ListIndex(rowHandle)
            If i >= 0 Then Manager().RemoveAt(i)
        End Sub
#End Region

#Region "Selection"
        Public Function GetSelectedRows() As Integer()
            Dim rows = Grid.SelectedRows.Cast(Of DataGridViewRow)().Select(Function(r) r.Index).ToList()
            If rows.Count = 0 AndAlso Grid.SelectedCells.Count > 0 Then rows = Grid.SelectedCells.Cast(Of DataGridViewCell)().Select(Function(c) c.RowIndex).Distinct().ToList()
            If rows.Count = 0 AndAlso FocusedRowHandle >= 0 Then rows.Add(FocusedRowHandle)
            rows.Sort()
            Return rows.ToArray()
        End Function

        Public ReadOnly Property SelectedRowsCount As Integer
            Get
                Return GetSelectedRows().Length
            End Get
        End Property

        Public Sub SelectRow(rowHandle As Integer)
            If rowHandle >= 0 AndAlso rowHandle < Grid.Rows.Count Then Grid.Rows(rowHandle).Selected = True
        End Sub

        Public Sub UnselectRow(rowHandle As Integer)
            If rowHandle >= 0 AndAlso rowHandle < Grid.Rows.Count Then Grid.Rows(rowHandle).Selected = False
        End Sub

        Public Function IsRowSelected(rowHandle As Integer) As Boolean
            Return rowHandle >= 0 AndAlso rowHandle < Grid.Rows.Count AndAlso Grid.Rows(rowHandle).Selected
        End Function

        Public Sub SelectAll()
            Grid.SelectAll()
        End Sub

        Public Sub ClearSelection()
            Grid.ClearSelection()
        End Sub

        ''' <summary>Removes the selected rows from the list (the focused row when none is selected).</summary>
        Public Sub DeleteSelectedRows()
            For Each h In GetSelectedRows().Reverse()
                DeleteRow(h)
            Next
        End Sub
#End Region

#Region "Errors"
        Public Sub SetColumnError(column As GridColumn, errorText As String)
            Dim i = ListIndex(FocusedRowHandle)
            If i < 0 OrElse i >= Grid.Rows.Count Then Return
            If column Is Nothing Then
                Grid.Rows(i).ErrorText = errorText
                Return
            End If
            For Each dc As DataGridViewColumn In Grid.Columns
                If dc.Tag Is column Then Grid.Rows(i).Cells(dc.Index).ErrorText = errorText
            Next
        End Sub

        Public Sub ClearColumnErrors()
            For Each r As DataGridViewRow In Grid.Rows
                r.ErrorText = ""
                For Each c As DataGridViewCell In r.Cells
                    c.ErrorText = ""
                Next
            Next
        End Sub

        Public ReadOnly Property HasColumnErrors As Boolean
            Get
                Return Grid.Rows.Cast(Of DataGridViewRow)().Any(Function(r) r.ErrorText <> "" OrElse r.Cells.Cast(Of DataGridViewCell)().Any(Function(c) c.ErrorText <> ""))
            End Get
        End Property
#End Region

#Region "Layout saving"
        ''' <summary>Writes each column's field, visibility, place and width, one line a column.</summary>
        Public Sub SaveLayoutToStream(stream As Stream)
            ' The layout is written as tab-separated UTF-8 text, one line per column, and the
            ' stream is left open. DevExpress saves an XML layout of the whole view with many more
            ' settings, and this stub's RestoreLayoutFromStream rejects that format.
            Using w As New StreamWriter(stream, Text.Encoding.UTF8, 1024, True)
                For Each c In Columns
                    w.WriteLine(String.Join(vbTab, c.Name, c.FieldName, c.Visible, c.VisibleIndex, c.Width))
                Next
            End Using
        End Sub

        Public Sub RestoreLayoutFromStream(stream As Stream)
            Using r As New StreamReader(stream, Text.Encoding.UTF8, True, 1024, True)
                Dim line = r.ReadLine()
                Do While line IsNot Nothing
                    Dim p = line.TrimEnd(ChrW(0)).Split(ControlChars.Tab)
                    ' Only this stub's own five-field lines are read, and any other non-blank line
                    ' throws FormatException. DevExpress restores its own XML layout, including
                    ' settings this format never holds.
                    If p.Length = 5 Then
                        Dim c = If(If(p(0) = "", Nothing, Columns.ColumnByName(p(0))), Columns.ColumnByFieldName(p(1)))
                        If c IsNot Nothing Then
                            c.Width = CInt(p(4))
                            c.VisibleIndexQuiet(If(CBool(p(2)), CInt(p(3)), -1))
                        End If
                    ElseIf line.Trim(ChrW(0)).Length > 0 Then
                        Throw New FormatException("Not a saved grid layout.")
                    End If
                    line = r.ReadLine()
                Loop
            End Using
            LayoutChanged()
        End Sub
#End Region

#Region "Grid events"
        Private Sub OnCellFormatting(sender As Object, e As DataGridViewCellFormattingEventArgs)
            If e.RowIndex < 0 Then Return
            If Grid.IsCurrentCellInEditMode AndAlso Grid.CurrentCellAddress = New Point(e.ColumnIndex, e.RowIndex) Then Return
            Dim c = GridColumnOf(Grid.Columns(e.ColumnIndex))
            If c Is Nothing Then Return
            Dim value = e.Value
            If String.IsNullOrEmpty(Grid.Columns(e.ColumnIndex).DataPropertyName) Then value = GetRowCellValue(e.RowIndex, c)
            StyleCell(e.RowIndex, c, value, e.CellStyle)
            e.Value = DisplayText(e.RowIndex, c, value)
            e.FormattingApplied = True
        End Sub

        ''' <summary>A value the cell cannot take is shown as the cell's error instead of a dialog.</summary>
        Private Sub OnDataError(sender As Object, e As DataGridViewDataErrorEventArgs)
            e.ThrowException = False
            If e.RowIndex >= 0 AndAlso e.ColumnIndex >= 0 Then Grid.Rows(e.RowIndex).Cells(e.ColumnIndex).ErrorText = e.Exception?.Message
        End Sub

        Protected Overridable Sub StyleCell(rowHandle As Integer, column As GridColumn, value As Object, style As DataGridViewCellStyle)
        End Sub

#Region "Check boxes"
        ''' <summary>A column shown as a check box: a check editor, or a Boolean field with no editor.</summary>
        Friend Function IsCheckColumn(c As GridColumn) As Boolean
            Return TypeOf c.ColumnEdit Is DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit OrElse (c.ColumnEdit Is Nothing AndAlso c.ColumnType Is GetType(Boolean))
        End Function

        Private Shared Function IsChecked(c As GridColumn, value As Object) As Boolean
            Dim edit = TryCast(c.ColumnEdit, DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit)
            If edit IsNot Nothing AndAlso Not TypeOf edit.ValueChecked Is Boolean Then Return Object.Equals(Convert.ToString(value), Convert.ToString(edit.ValueChecked))
            Return TypeOf value Is Boolean AndAlso CBool(value)
        End Function

        ''' <summary>Check cells are drawn here, from the value and the editor's checked value.</summary>
        Private Sub OnCheckCellPainting(sender As Object, e As DataGridViewCellPaintingEventArgs)
            If e.RowIndex < 0 OrElse e.ColumnIndex < 0 OrElse e.Handled Then Return
            Dim c = GridColumnOf(Grid.Columns(e.ColumnIndex))
            If c Is Nothing OrElse Not IsCheckColumn(c) Then Return
            e.Paint(e.CellBounds, DataGridViewPaintParts.All And Not DataGridViewPaintParts.ContentForeground)
            Dim size = 14
            Dim box As New Rectangle(e.CellBounds.X + (e.CellBounds.Width - size) \ 2, e.CellBounds.Y + (e.CellBounds.Height - size) \ 2, size, size)
            ControlPaint.DrawCheckBox(e.Graphics, box, If(IsChecked(c, GetRowCellValue(e.RowIndex, c)), ButtonState.Checked, ButtonState.Normal) Or ButtonState.Flat)
            e.Handled = True
        End Sub

        ''' <summary>A click on an editable check cell writes the other value (checked or unchecked) into the row.</summary>
        Private Sub OnCheckCellClick(sender As Object, e As DataGridViewCellMouseEventArgs)
            If e.RowIndex < 0 OrElse e.ColumnIndex < 0 OrElse e.Button <> MouseButtons.Left OrElse Grid.ReadOnly Then Return
            Dim c = GridColumnOf(Grid.Columns(e.ColumnIndex))
            If c Is Nothing OrElse Not IsCheckColumn(c) OrElse Not c.OptionsColumn.AllowEdit OrElse c.OptionsColumn.ReadOnly Then Return
            Dim ce As New CancelEventArgs()
            RaiseEvent ShowingEditor(Me, ce)
            If ce.Cancel Then Return
            Dim edit = TryCast(c.ColumnEdit, DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit)
            Dim nowChecked = Not IsChecked(c, GetRowCellValue(e.RowIndex, c))
            Dim value As Object = If(edit IsNot Nothing, If(nowChecked, edit.ValueChecked, edit.ValueUnchecked), CObj(nowChecked))
            SetRowCellValue(HandleOfRow(e.RowIndex), c, value)
            edit?.RaiseCheckedChanged(Me, EventArgs.Empty)
        End Sub
#End Region

        Private Sub OnGridCellValueChanged(sender As Object, e As DataGridViewCellEventArgs)
            If _syncing OrElse e.RowIndex < 0 OrElse e.ColumnIndex < 0 Then Return
            Dim c = GridColumnOf(Grid.Columns(e.ColumnIndex))
            If c Is Nothing Then Return
            Dim value = Grid.Rows(e.RowIndex).Cells(e.ColumnIndex).Value
            Dim handle = HandleOfRow(e.RowIndex)
            If String.IsNullOrEmpty(Grid.Columns(e.ColumnIndex).DataPropertyName) Then
                RaiseEvent CustomUnboundColumnData(Me, New CustomColumnDataEventArgs(c, e.RowIndex, value, False))
            End If
            RaiseEvent CellValueChanged(Me, New CellValueChangedEventArgs(handle, c, value))
        End Sub

        Private Sub OnCellBeginEdit(sender As Object, e As DataGridViewCellCancelEventArgs)
            e.Cancel = Not AllowEditor() OrElse OpensInplaceEditor(e.RowIndex, e.ColumnIndex)
        End Sub

        Private _editingControl As Control

        ''' <summary>The grid's text box edits the cell; its key and click events are raised on the column's editor, as an in-place editor's are.</summary>
        Private Sub OnEditingControlShowing(sender As Object, e As DataGridViewEditingControlShowingEventArgs)
            If _editingControl IsNot e.Control Then
                _editingControl = e.Control
                AddHandler e.Control.KeyDown, Sub(s, k) CurrentColumnEdit()?.RaiseKeyDown(s, k)
                AddHandler e.Control.KeyPress, Sub(s, k) CurrentColumnEdit()?.RaiseKeyPress(s, k)
                AddHandler e.Control.Click, Sub(s, k) CurrentColumnEdit()?.RaiseClick(s, k)
            End If
            RaiseEvent ShownEditor(Me, EventArgs.Empty)
        End Sub

        Private Function CurrentColumnEdit() As DevExpress.XtraEditors.Repository.RepositoryItem
            If Grid.CurrentCell Is Nothing Then Return Nothing
            Return GridColumnOf(Grid.Columns(Grid.CurrentCell.ColumnIndex))?.ColumnEdit
        End Function

        ''' <summary>Raises ShowingEditor; False when a handler cancels the editor.</summary>
        Friend Function AllowEditor() As Boolean
            Dim ce As New CancelEventArgs()
            RaiseEvent ShowingEditor(Me, ce)
            Return Not ce.Cancel
        End Function

        Friend Sub RaiseShownEditor()
            RaiseEvent ShownEditor(Me, EventArgs.Empty)
        End Sub

        ''' <summary>A grid view opens the column's own editor here for the cells that need one; the grid's text box does the rest.</summary>
        Protected Overridable Function OpensInplaceEditor(rowIndex As Integer, columnIndex As Integer) As Boolean
            Return False
        End Function

        ''' <summary>Puts an in-place editor's value into the row when ValidatingEditor accepts it.</summary>
        Friend Sub PostEditorValue(rowHandle As Integer, column As GridColumn, value As Object)
            Dim ve As New DevExpress.XtraEditors.Controls.BaseContainerValidateEditorEventArgs(value)
            RaiseEvent ValidatingEditor(Me, ve)
            If Not ve.Valid Then Return
            If Not Object.Equals(GetRowCellValue(rowHandle, column), ve.Value) Then SetRowCellValue(rowHandle, column, ve.Value)
        End Sub

        Private Sub OnCellValidating(sender As Object, e As DataGridViewCellValidatingEventArgs)
            If _syncing OrElse e.RowIndex < 0 OrElse Not Grid.IsCurrentCellInEditMode Then Return
            Dim ve As New DevExpress.XtraEditors.Controls.BaseContainerValidateEditorEventArgs(e.FormattedValue)
            RaiseEvent ValidatingEditor(Me, ve)
            If Not ve.Valid Then
                Grid.Rows(e.RowIndex).Cells(e.ColumnIndex).ErrorText = ve.ErrorText
                e.Cancel = True
            Else
                Grid.Rows(e.RowIndex).Cells(e.ColumnIndex).ErrorText = ""
            End If
        End Sub

        Protected Overridable Sub OnCellMouseClick(sender As Object, e As DataGridViewCellMouseEventArgs)
        End Sub

        Private Sub OnGridDoubleClick(sender As Object, e As EventArgs)
            RaiseEvent DoubleClick(Me, e)
            GridControl?.RaiseDoubleClick(e)
        End Sub

        Private Sub OnGridClick(sender As Object, e As EventArgs)
            GridControl?.RaiseClick(e)
        End Sub

        Private Sub OnGridKeyDown(sender As Object, e As KeyEventArgs)
            RaiseEvent KeyDown(Me, e)
            If Not e.Handled Then GridControl?.RaiseKeyDown(e)
        End Sub

        Private Sub OnGridMouseDown(sender As Object, e As MouseEventArgs)
            RaiseEvent MouseDown(Me, e)
            GridControl?.RaiseMouseDown(e)
        End Sub
#End Region
    End Class
End Namespace
