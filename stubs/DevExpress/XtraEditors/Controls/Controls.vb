' Stand-in for the DevExpress WinForms library (not the vendor's code): editor buttons, items, event arguments and enums.
Imports System.Collections.ObjectModel
Imports DevExpress.Utils

Namespace DevExpress.XtraEditors.Controls

    Public Enum BorderStyles
        [Default]
        NoBorder
        Simple
        Flat
        HotFlat
        UltraFlat
        Style3D
        Office2003
    End Enum

    Public Enum PaintStyles
        [Default]
        Light
    End Enum

    Public Enum ButtonPredefines
        Glyph = -5
        Ellipsis = 0
        Delete
        Close
        Right
        Left
        Up
        Down
        OK
        Plus
        Minus
        Redo
        Undo
        Combo
        DropDown
        Search
        Clear
        Separator
        SpinUp
        SpinDown
        SpinRight
        SpinLeft
    End Enum

    Public Enum TextEditStyles
        Standard
        DisableTextEditor
        HideTextEditor
    End Enum

    Public Enum CheckStyles
        Standard
        Radio
        Style1
        Style12
    End Enum

    Public Enum StyleIndeterminate
        Grayed
        Checked
        Unchecked
        Inactive
    End Enum

    Public Enum PictureSizeMode
        Clip
        Stretch
        Zoom
        StretchHorizontal
        StretchVertical
        Squeeze
    End Enum

    Public Enum ProgressViewStyle
        Solid
        Broken
    End Enum

    Public Enum SearchMode
        OnlyInPopup
        AutoComplete
        AutoFilter
        AutoSearch
    End Enum

    Public Enum BestFitMode
        None
        BestFit
        BestFitResizePopup
    End Enum

    Public Enum ShowDropDown
        SingleClick
        DoubleClick
        Never
    End Enum

    Public Enum HeaderClickMode
        [Default]
        SortMultiColumns
        AutoSearch
    End Enum

    Public Enum ExceptionMode
        [Default]
        DisplayError
        ThrowException
        NoAction
        Ignore
    End Enum

    Public Enum FilterButtonShowMode
        [Default]
        SmartTag
        Button
    End Enum

    Public Enum CameraMenuItemVisibility
        Auto
        Always
        Never
    End Enum

    Public Enum PictureStoreMode
        [Default]
        [Object]
        ByteArray
        Image
    End Enum

    Public Enum PopupCloseMode
        Normal
        Cancel
        Immediate
        CloseUpKey
        ButtonClick
    End Enum

    ''' <summary>Image of an editor button.</summary>
    Public Class EditorButtonImageOptions
        Public Property Image As Image
        Public Property SvgImage As DevExpress.Utils.Svg.SvgImage
        Public Property Location As DevExpress.XtraEditors.ImageLocation
    End Class

    ''' <summary>A button at the side of a button editor.</summary>
    Public Class EditorButton
        Private _kind As ButtonPredefines = ButtonPredefines.Ellipsis
        Private _caption As String = ""
        Private _visible As Boolean = True
        Private _enabled As Boolean = True
        Friend Collection As EditorButtonCollection

        Public Sub New()
        End Sub

        Public Sub New(kind As ButtonPredefines)
            _kind = kind
        End Sub

        Public Sub New(kind As ButtonPredefines, caption As String, width As Integer, enabled As Boolean, visible As Boolean, isLeft As Boolean,
                       imageOptions As EditorButtonImageOptions, shortcut As KeyShortcut, appearance As AppearanceObject,
                       appearanceHovered As AppearanceObject, appearancePressed As AppearanceObject, appearanceDisabled As AppearanceObject,
                       toolTip As String, tag As Object, superTip As SuperToolTip, toolTipAnchor As ToolTipAnchor)
            ' appearanceHovered, appearancePressed, appearanceDisabled and toolTipAnchor are
            ' ignored in this stub, unlike DevExpress, which keeps them on the button; a null
            ' caption becomes an empty string.
            _kind = kind : _caption = If(caption, "") : Me.Width = width : _enabled = enabled : _visible = visible : Me.IsLeft = isLeft
            If imageOptions IsNot Nothing Then Me.ImageOptions = imageOptions
            Me.Shortcut = shortcut : Me.ToolTip = toolTip : Me.Tag = tag : Me.SuperTip = superTip
            If appearance IsNot Nothing Then Me.Appearance = appearance
        End Sub

        Public Property Kind As ButtonPredefines
            Get
                Return _kind
            End Get
            Set(value As ButtonPredefines)
                _kind = value : Collection?.OnChanged()
            End Set
        End Property
        Public Property Caption As String
            Get
                Return _caption
            End Get
            Set(value As String)
                _caption = value : Collection?.OnChanged()
            End Set
        End Property
        Public Property Visible As Boolean
            Get
                Return _visible
            End Get
            Set(value As Boolean)
                _visible = value : Collection?.OnChanged()
            End Set
        End Property
        Public Property Enabled As Boolean
            Get
                Return _enabled
            End Get
            Set(value As Boolean)
                _enabled = value : Collection?.OnChanged()
            End Set
        End Property
        ''' <summary>
        ''' Changing Width, IsLeft, ImageOptions, Shortcut, Appearance or ToolTip raises no
        ''' CollectionChanged here, unlike Kind, Caption, Visible and Enabled, so an editor is not
        ''' told of these changes.
        ''' </summary>
        Public Property Width As Integer = -1
        Public Property IsLeft As Boolean
        Public Property ImageOptions As New EditorButtonImageOptions
        Public Property Shortcut As KeyShortcut
        Public Property Appearance As New AppearanceObject
        Public Property ToolTip As String
        Public Property Tag As Object
        Public Property SuperTip As SuperToolTip

        Public ReadOnly Property Index As Integer
            Get
                Return If(Collection Is Nothing, -1, Collection.IndexOf(Me))
            End Get
        End Property

        ''' <summary>The text a plain button shows for this kind.</summary>
        Friend Function DisplayText() As String
            ' Text characters stand in here for the glyphs DevExpress draws; a caption, when not
            ' empty, wins, and Glyph, Redo, Undo and Separator with no caption show nothing.
            If _caption <> "" Then Return _caption
            Select Case _kind
                Case ButtonPredefines.Ellipsis : Return "..."
                Case ButtonPredefines.Delete, ButtonPredefines.Close, ButtonPredefines.Clear : Return "X"
                Case ButtonPredefines.Up, ButtonPredefines.SpinUp : Return "^"
                Case ButtonPredefines.Down, ButtonPredefines.Combo, ButtonPredefines.DropDown, ButtonPredefines.SpinDown : Return "v"
                Case ButtonPredefines.Right, ButtonPredefines.SpinRight : Return ">"
                Case ButtonPredefines.Left, ButtonPredefines.SpinLeft : Return "<"
                Case ButtonPredefines.OK : Return "OK"
                Case ButtonPredefines.Plus : Return "+"
                Case ButtonPredefines.Minus : Return "-"
                Case ButtonPredefines.Search : Return "?"
                Case Else : Return ""
            End Select
        End Function
    End Class

    Public Class EditorButtonCollection
        Inherits Collection(Of EditorButton)
        Public Event CollectionChanged As EventHandler

        Public Sub AddRange(buttons As EditorButton())
            For Each b In buttons
                Add(b)
            Next
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, item As EditorButton)
            item.Collection = Me
            MyBase.InsertItem(index, item)
            OnChanged()
        End Sub
        Protected Overrides Sub SetItem(index As Integer, item As EditorButton)
            item.Collection = Me
            MyBase.SetItem(index, item)
            OnChanged()
        End Sub
        Protected Overrides Sub RemoveItem(index As Integer)
            MyBase.RemoveItem(index)
            OnChanged()
        End Sub
        Protected Overrides Sub ClearItems()
            MyBase.ClearItems()
            OnChanged()
        End Sub
        Friend Sub OnChanged()
            RaiseEvent CollectionChanged(Me, EventArgs.Empty)
        End Sub
    End Class

    ''' <summary>Items of a combo box editor; a change is handed to the editor.</summary>
    Public Class ComboBoxItemCollection
        Inherits Collection(Of Object)
        Public Event CollectionChanged As EventHandler

        Public Sub AddRange(values As Object())
            For Each i In values
                Items.Add(i)
            Next
            OnChanged()
        End Sub

        Public Function GetItemIndexByValue(value As Object) As Integer
            For i = 0 To Count - 1
                If Object.Equals(Me(i), value) OrElse (Me(i) IsNot Nothing AndAlso value IsNot Nothing AndAlso Me(i).ToString() = value.ToString()) Then Return i
            Next
            Return -1
        End Function

        Protected Overrides Sub InsertItem(index As Integer, item As Object)
            MyBase.InsertItem(index, item)
            OnChanged()
        End Sub
        Protected Overrides Sub SetItem(index As Integer, item As Object)
            MyBase.SetItem(index, item)
            OnChanged()
        End Sub
        Protected Overrides Sub RemoveItem(index As Integer)
            MyBase.RemoveItem(index)
            OnChanged()
        End Sub
        Protected Overrides Sub ClearItems()
            MyBase.ClearItems()
            OnChanged()
        End Sub
        Friend Sub OnChanged()
            RaiseEvent CollectionChanged(Me, EventArgs.Empty)
        End Sub
    End Class

    Public Class RadioGroupItem
        Public Sub New()
        End Sub
        Public Sub New(value As Object, description As String)
            Me.Value = value : Me.Description = description
        End Sub
        Public Sub New(value As Object, description As String, enabled As Boolean, tag As Object)
            Me.New(value, description)
            Me.Enabled = enabled : Me.Tag = tag
        End Sub
        Public Property Value As Object
        Public Property Description As String
        Public Property Enabled As Boolean = True
        Public Property Tag As Object
    End Class

    Public Class RadioGroupItemCollection
        Inherits Collection(Of RadioGroupItem)
        Public Event CollectionChanged As EventHandler

        Public Sub AddRange(values As RadioGroupItem())
            For Each i In values
                Items.Add(i)
            Next
            OnChanged()
        End Sub

        Public Function GetItemIndexByValue(value As Object) As Integer
            For i = 0 To Count - 1
                If Object.Equals(Me(i).Value, value) Then Return i
            Next
            Return -1
        End Function

        Protected Overrides Sub InsertItem(index As Integer, item As RadioGroupItem)
            MyBase.InsertItem(index, item)
            OnChanged()
        End Sub
        Protected Overrides Sub RemoveItem(index As Integer)
            MyBase.RemoveItem(index)
            OnChanged()
        End Sub
        Protected Overrides Sub ClearItems()
            MyBase.ClearItems()
            OnChanged()
        End Sub
        Friend Sub OnChanged()
            RaiseEvent CollectionChanged(Me, EventArgs.Empty)
        End Sub
    End Class

    ''' <summary>A column of a lookup editor's drop-down list.</summary>
    Public Class LookUpColumnInfo
        Public Sub New()
        End Sub
        Public Sub New(fieldName As String, caption As String)
            Me.FieldName = fieldName : Me.Caption = caption
        End Sub
        Public Sub New(fieldName As String, caption As String, width As Integer, formatType As FormatType, formatString As String, visible As Boolean,
                       alignment As HorzAlignment, sortOrder As DevExpress.Data.ColumnSortOrder, allowSort As DefaultBoolean)
            Me.New(fieldName, caption)
            Me.Width = width : Me.FormatType = formatType : Me.FormatString = formatString : Me.Visible = visible
            Me.Alignment = alignment : Me.SortOrder = sortOrder : Me.AllowSort = allowSort
        End Sub
        Public Property FieldName As String
        Public Property Caption As String
        Public Property Width As Integer
        Public Property FormatType As FormatType
        Public Property FormatString As String
        Public Property Visible As Boolean = True
        Public Property Alignment As HorzAlignment
        Public Property SortOrder As DevExpress.Data.ColumnSortOrder
        Public Property AllowSort As DefaultBoolean
    End Class

    Public Class LookUpColumnInfoCollection
        Inherits Collection(Of LookUpColumnInfo)
        Public Sub AddRange(columns As LookUpColumnInfo())
            For Each c In columns
                Add(c)
            Next
        End Sub
        Default Public Overloads ReadOnly Property Item(fieldName As String) As LookUpColumnInfo
            Get
                Return Me.FirstOrDefault(Function(c) String.Equals(c.FieldName, fieldName, StringComparison.OrdinalIgnoreCase))
            End Get
        End Property
    End Class

    Public Class ButtonPressedEventArgs
        Inherits EventArgs
        Public Sub New(button As EditorButton)
            Me.Button = button
        End Sub
        Public ReadOnly Property Button As EditorButton
    End Class

    Public Delegate Sub ButtonPressedEventHandler(sender As Object, e As ButtonPressedEventArgs)

    Public Class CloseUpEventArgs
        Inherits EventArgs
        Public Sub New(value As Object)
            Me.Value = value : AcceptValue = True
        End Sub
        Public Sub New(value As Object, accept As Boolean)
            Me.Value = value : AcceptValue = accept
        End Sub
        Public Property Value As Object
        Public Property AcceptValue As Boolean
        Public Property CloseMode As PopupCloseMode
    End Class

    Public Delegate Sub CloseUpEventHandler(sender As Object, e As CloseUpEventArgs)

    Public Class ClosedEventArgs
        Inherits EventArgs
        Public Sub New(closeMode As PopupCloseMode)
            Me.CloseMode = closeMode
        End Sub
        Public ReadOnly Property CloseMode As PopupCloseMode
    End Class

    Public Delegate Sub ClosedEventHandler(sender As Object, e As ClosedEventArgs)

    Public Class ProcessNewValueEventArgs
        Inherits EventArgs
        Public Sub New(displayValue As Object)
            Me.DisplayValue = displayValue
        End Sub
        Public Property DisplayValue As Object
        Public Property Handled As Boolean
    End Class

    Public Delegate Sub ProcessNewValueEventHandler(sender As Object, e As ProcessNewValueEventArgs)

    Public Class SpinEventArgs
        Inherits System.ComponentModel.HandledEventArgs
        Public Sub New(isSpinUp As Boolean)
            Me.IsSpinUp = isSpinUp
        End Sub
        Public Property IsSpinUp As Boolean
    End Class

    Public Delegate Sub SpinEventHandler(sender As Object, e As SpinEventArgs)

End Namespace
