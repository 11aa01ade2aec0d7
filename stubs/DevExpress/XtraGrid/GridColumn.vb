' Stand-in for the DevExpress WinForms library: grid columns, their options, sort and summary items.
' It holds only what TouchFNB calls; it is not the vendor's code.
Imports System.Collections.ObjectModel
Imports DevExpress.Utils
Imports DevExpress.XtraGrid.Views.Base

Namespace DevExpress.XtraGrid.Columns

    Public Enum FixedStyle
        None
        Left
        Right
    End Enum

    Public Class OptionsColumn
        Public Property AllowEdit As Boolean = True
        Public Property AllowFocus As Boolean = True
        Public Property AllowShowHide As Boolean = True
        Public Property FixedWidth As Boolean
        Public Property [ReadOnly] As Boolean
    End Class

    Public Class OptionsColumnEditForm
        Public Property Visible As DefaultBoolean = DefaultBoolean.Default
    End Class

    ''' <summary>A column of a grid view: the data field it shows, its caption, place, width and format.</summary>
    Public Class GridColumn
        Inherits Component

        Private _visible As Boolean
        Private _visibleIndex As Integer = -1

        Public Property Name As String = ""
        Public Property FieldName As String = ""
        Public Property Caption As String = ""
        Public Property CustomizationCaption As String = ""
        Public Property Width As Integer = 75
        Public Property MinWidth As Integer
        Public Property ColumnEdit As DevExpress.XtraEditors.Repository.RepositoryItem
        Public Property UnboundType As DevExpress.Data.UnboundColumnType = DevExpress.Data.UnboundColumnType.Bound
        Public Property FilterMode As ColumnFilterMode
        Public Property Fixed As FixedStyle
        Public Property ShowButtonMode As ShowButtonModeEnum
        Public Property ShowUnboundExpressionMenu As Boolean
        Public Property SortOrder As DevExpress.Data.ColumnSortOrder = DevExpress.Data.ColumnSortOrder.None
        Public ReadOnly Property DisplayFormat As New FormatInfo
        Public ReadOnly Property AppearanceCell As New AppearanceObject
        Public ReadOnly Property AppearanceHeader As New AppearanceObject
        Public ReadOnly Property OptionsColumn As New OptionsColumn
        Public ReadOnly Property OptionsEditForm As New OptionsColumnEditForm
        Public ReadOnly Property Summary As New GridColumnSummaryItemCollection

        ''' <summary>The view that holds the column.</summary>
        Public ReadOnly Property View As ColumnView
            Get
                Return _view
            End Get
        End Property
        Friend _view As ColumnView

        Public Property Visible As Boolean
            Get
                Return _visible
            End Get
            Set(value As Boolean)
                If _visible = value Then Return
                _visible = value
                If value AndAlso _visibleIndex < 0 AndAlso _view IsNot Nothing Then _visibleIndex = _view.Columns.VisibleCount() - 1
                ' Hiding a column sets only its own index to -1 and leaves a gap in the other
                ' columns' indices, unlike DevExpress, which keeps the visible indices contiguous.
                If Not value Then _visibleIndex = -1
                Changed()
            End Set
        End Property

        Public Property VisibleIndex As Integer
            Get
                Return _visibleIndex
            End Get
            Set(value As Integer)
                ' Stores the index exactly as given and renumbers no other column, so two columns
                ' can end up with the same place, whereas DevExpress moves the column to that
                ' place and shifts the other visible columns.
                _visibleIndex = value
                _visible = value >= 0
                Changed()
            End Set
        End Property

        ''' <summary>Value type of the column's data, or Object when the view has no row to tell.</summary>
        Public ReadOnly Property ColumnType As Type
            Get
                If _view IsNot Nothing Then Return _view.FieldType(FieldName)
                Return GetType(Object)
            End Get
        End Property

        Public Function GetCaption() As String
            Return If(String.IsNullOrEmpty(Caption), FieldName, Caption)
        End Function

        ''' <summary>Sets the place without rebuilding the view's columns (the grid already shows it).</summary>
        Friend Sub VisibleIndexQuiet(index As Integer)
            _visibleIndex = index
            _visible = index >= 0
        End Sub

        Private Sub Changed()
            If _view IsNot Nothing Then _view.ColumnsChanged()
        End Sub

        Public Overrides Function ToString() As String
            Return GetCaption()
        End Function
    End Class

    Public Class GridColumnCollection
        Inherits Collection(Of GridColumn)

        Private ReadOnly _view As ColumnView

        Public Sub New(view As ColumnView)
            _view = view
        End Sub

        Default Public Overloads ReadOnly Property Item(fieldName As String) As GridColumn
            Get
                Return ColumnByFieldName(fieldName)
            End Get
        End Property

        Public Function ColumnByFieldName(fieldName As String) As GridColumn
            For Each c In Me
                If String.Equals(c.FieldName, fieldName, StringComparison.OrdinalIgnoreCase) Then Return c
            Next
            Return Nothing
        End Function

        Friend Function ColumnByName(name As String) As GridColumn
            For Each c In Me
                If String.Equals(c.Name, name, StringComparison.OrdinalIgnoreCase) Then Return c
            Next
            Return Nothing
        End Function

        Public Sub AddRange(columns As GridColumn())
            For Each c In columns
                Add(c)
            Next
        End Sub

        Friend Function VisibleCount() As Integer
            Return Me.Where(Function(c) c.Visible).Count()
        End Function

        Protected Overrides Sub InsertItem(index As Integer, item As GridColumn)
            item._view = _view
            MyBase.InsertItem(index, item)
            _view?.ColumnsChanged()
        End Sub

        Protected Overrides Sub RemoveItem(index As Integer)
            Me(index)._view = Nothing
            MyBase.RemoveItem(index)
            _view?.ColumnsChanged()
        End Sub

        Protected Overrides Sub ClearItems()
            For Each c In Me
                c._view = Nothing
            Next
            MyBase.ClearItems()
            _view?.ColumnsChanged()
        End Sub
    End Class

    ''' <summary>A sort the designer sets on a view: the column and its order.</summary>
    Public Class GridColumnSortInfo
        Public Sub New(column As GridColumn, sortOrder As DevExpress.Data.ColumnSortOrder)
            Me.Column = column
            Me.SortOrder = sortOrder
        End Sub
        Public ReadOnly Property Column As GridColumn
        Public ReadOnly Property SortOrder As DevExpress.Data.ColumnSortOrder
    End Class

    Public Class GridColumnSortInfoCollection
        Inherits Collection(Of GridColumnSortInfo)

        Private ReadOnly _view As ColumnView

        Public Sub New(view As ColumnView)
            _view = view
        End Sub

        Public Sub AddRange(infos As GridColumnSortInfo())
            For Each i In infos
                Add(i)
            Next
        End Sub

        ''' <summary>
        ''' Only adding a sort notifies the view here; removing or clearing one does not, unlike
        ''' DevExpress, where the view updates its sorting on any change to its sort info.
        ''' </summary>
        Protected Overrides Sub InsertItem(index As Integer, item As GridColumnSortInfo)
            MyBase.InsertItem(index, item)
            _view?.ColumnsChanged()
        End Sub
    End Class
End Namespace

Namespace DevExpress.XtraGrid

    Public Enum ColumnFilterMode
        Value
        DisplayText
    End Enum

    ''' <summary>A summary (sum, count, min, max, average) of one field over the view's rows.</summary>
    Public Class GridSummaryItem
        Public Sub New()
        End Sub
        Public Sub New(summaryType As DevExpress.Data.SummaryItemType)
            Me.SummaryType = summaryType
        End Sub
        Public Sub New(summaryType As DevExpress.Data.SummaryItemType, fieldName As String, displayFormat As String)
            Me.SummaryType = summaryType
            Me.FieldName = fieldName
            Me.DisplayFormat = displayFormat
        End Sub
        Public Property SummaryType As DevExpress.Data.SummaryItemType
        Public Property FieldName As String
        Public Property DisplayFormat As String

        ''' <summary>Works the summary out over the given values (DBNull and Nothing are left out).</summary>
        Friend Function Compute(values As IEnumerable(Of Object)) As Object
            Dim present = values.Where(Function(v) v IsNot Nothing AndAlso Not IsDBNull(v)).ToList()
            Select Case SummaryType
                Case DevExpress.Data.SummaryItemType.Count
                    Return present.Count
                Case DevExpress.Data.SummaryItemType.Sum
                    Return present.Sum(Function(v) Convert.ToDecimal(v))
                Case DevExpress.Data.SummaryItemType.Average
                    If present.Count = 0 Then Return Nothing
                    Return present.Average(Function(v) Convert.ToDecimal(v))
                Case DevExpress.Data.SummaryItemType.Min
                    If present.Count = 0 Then Return Nothing
                    Return present.Min(Function(v) CType(v, IComparable))
                Case DevExpress.Data.SummaryItemType.Max
                    If present.Count = 0 Then Return Nothing
                    Return present.Max(Function(v) CType(v, IComparable))
            End Select
            Return Nothing
        End Function

        Friend Function Format(value As Object) As String
            If value Is Nothing Then Return ""
            Dim f = If(String.IsNullOrEmpty(DisplayFormat), "{0}", DisplayFormat)
            If Not f.Contains("{0") Then f = "{0:" & f & "}"
            Return String.Format(f, value)
        End Function
    End Class

    Public Class GridColumnSummaryItem
        Inherits GridSummaryItem
        Public Sub New()
        End Sub
        Public Sub New(summaryType As DevExpress.Data.SummaryItemType)
            MyBase.New(summaryType)
        End Sub
        Public Sub New(summaryType As DevExpress.Data.SummaryItemType, fieldName As String, displayFormat As String)
            MyBase.New(summaryType, fieldName, displayFormat)
        End Sub
    End Class

    Public Class GridGroupSummaryItem
        Inherits GridSummaryItem
        Public Sub New(summaryType As DevExpress.Data.SummaryItemType, fieldName As String, showInColumn As Columns.GridColumn, displayFormat As String)
            MyBase.New(summaryType, fieldName, displayFormat)
            Me.ShowInGroupColumnFooter = showInColumn
        End Sub
        Public Property ShowInGroupColumnFooter As Columns.GridColumn
    End Class

    Public Class GridColumnSummaryItemCollection
        Inherits Collection(Of GridSummaryItem)
        Public Sub AddRange(items As GridSummaryItem())
            For Each i In items
                Add(i)
            Next
        End Sub
    End Class

    Public Class GridGroupSummaryItemCollection
        Inherits GridColumnSummaryItemCollection
    End Class
End Namespace
