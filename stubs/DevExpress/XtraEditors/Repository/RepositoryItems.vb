' Stand-in for the DevExpress WinForms library (not the vendor's code): editor settings ("repository items").
' A standalone editor owns one as its Properties; a grid column can use one as its cell editor.
' A setting that changes what the editor shows is handed to the owning editor.
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.LookAndFeel

Namespace DevExpress.XtraEditors.Repository

    Public Enum CalendarView
        [Default]
        Classic
        Vista
        TouchUI
    End Enum

    Public Enum TimeEditStyle
        SpinButtons
        TouchUI
    End Enum

    ''' <summary>Mask of an editor: a .NET format string that the stand-in uses for display.</summary>
    Public Class MaskProperties
        ''' <summary>
        ''' The stub reads EditMask as a .NET format string whatever kind of mask it is. In
        ''' DevExpress, masks of the regular-expression or simple kinds use their own syntax, not
        ''' format strings.
        ''' </summary>
        Public Property EditMask As String = ""
        Public Property UseMaskAsDisplayFormat As Boolean
    End Class

    ''' <summary>Mask settings stored by name ("mask", ...).</summary>
    Public Class MaskSettings
        Private ReadOnly _values As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)
        Public Sub [Set](name As String, value As Object)
            _values(name) = value
        End Sub
        Public Function [Get](name As String) As Object
            Dim v As Object = Nothing
            Return If(_values.TryGetValue(name, v), v, Nothing)
        End Function
    End Class

    Public Class AdvancedModeOptions
        Public Property Label As String
        Public ReadOnly Property LabelAppearance As New AppearanceObject
        Public Property SelectionColor As Color
    End Class

    Public Class ContextImageOptions
        Public Property Image As Image
        Public Property Alignment As ContextImageAlignment
        Public Property SvgImageColorizationMode As SvgImageColorizationMode
    End Class

    Public Class ErrorImageOptions
        Public Property Image As Image
        Public Property SvgImage As DevExpress.Utils.Svg.SvgImage
    End Class

    ''' <summary>Settings shared by all editors.</summary>
    Public Class RepositoryItem
        Inherits Component
        Implements ISupportInitialize
        Friend OwnerEdit As BaseEdit
        Private _readOnly As Boolean

        Public Sub New()
            AddHandler Appearance.Changed, Sub() OwnerEdit?.OnPropertiesChanged()
        End Sub

        ''' <summary>
        ''' Plain auto-properties like these change nothing on screen by themselves. Only setters
        ''' that call OwnerEdit?.OnPropertiesChanged refresh the owning editor, whereas in
        ''' DevExpress a change to any setting updates the editor.
        ''' </summary>
        Public Property Name As String
        Public Property AutoHeight As Boolean = True
        Public Property AllowFocused As Boolean = True
        Public Property Tag As Object
        Public ReadOnly Property Appearance As New AppearanceObject
        Public ReadOnly Property AppearanceFocused As New AppearanceObject
        Public ReadOnly Property AppearanceDisabled As New AppearanceObject
        Public ReadOnly Property AppearanceReadOnly As New AppearanceObject
        Public ReadOnly Property LookAndFeel As New UserLookAndFeel
        Public ReadOnly Property DisplayFormat As New FormatInfo
        Public ReadOnly Property EditFormat As New FormatInfo
        Public Property BorderStyle As BorderStyles

        Public Property [ReadOnly] As Boolean
            Get
                Return _readOnly
            End Get
            Set(value As Boolean)
                _readOnly = value : OwnerEdit?.OnPropertiesChanged()
            End Set
        End Property

        Public Event Click As EventHandler
        Public Event DoubleClick As EventHandler
        Public Event KeyDown As KeyEventHandler
        Public Event KeyPress As KeyPressEventHandler
        Public Event EditValueChanged As EventHandler

        Friend Sub RaiseClick(sender As Object, e As EventArgs)
            RaiseEvent Click(sender, e)
        End Sub
        Friend Sub RaiseDoubleClick(sender As Object, e As EventArgs)
            RaiseEvent DoubleClick(sender, e)
        End Sub
        Friend Sub RaiseKeyDown(sender As Object, e As KeyEventArgs)
            RaiseEvent KeyDown(sender, e)
        End Sub
        Friend Sub RaiseKeyPress(sender As Object, e As KeyPressEventArgs)
            RaiseEvent KeyPress(sender, e)
        End Sub
        Friend Sub RaiseEditValueChanged(sender As Object, e As EventArgs)
            RaiseEvent EditValueChanged(sender, e)
        End Sub

        ''' <summary>The text this editor shows for a value.</summary>
        Public Overridable Function GetDisplayText(value As Object) As String
            Return DisplayFormat.GetDisplayText(value)
        End Function

        ''' <summary>Copies the settings of another item of the same kind.</summary>
        Public Overridable Sub Assign(item As RepositoryItem)
            ' Only the settings listed below are copied, and an appearance font or color only when
            ' the source has set it. ReadOnly is written to the field directly, so the owning
            ' editor is not refreshed. In DevExpress, Assign copies all of the item's settings and
            ' appearances.
            If item Is Nothing Then Return
            Name = item.Name : AutoHeight = item.AutoHeight : AllowFocused = item.AllowFocused : Tag = item.Tag
            _readOnly = item.ReadOnly : BorderStyle = item.BorderStyle
            DisplayFormat.FormatType = item.DisplayFormat.FormatType : DisplayFormat.FormatString = item.DisplayFormat.FormatString
            EditFormat.FormatType = item.EditFormat.FormatType : EditFormat.FormatString = item.EditFormat.FormatString
            If item.Appearance.Font IsNot Nothing Then Appearance.Font = item.Appearance.Font
            If Not item.Appearance.BackColor.IsEmpty Then Appearance.BackColor = item.Appearance.BackColor
            If Not item.Appearance.ForeColor.IsEmpty Then Appearance.ForeColor = item.Appearance.ForeColor
        End Sub

        ''' <summary>
        ''' BeginInit is empty here, so setters called between BeginInit and EndInit still refresh
        ''' the owner at once. In DevExpress, BeginInit holds back such updates until EndInit.
        ''' </summary>
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            OwnerEdit?.OnPropertiesChanged()
        End Sub
    End Class

    Public Class RepositoryItemTextEdit
        Inherits RepositoryItem
        Private _maxLength As Integer
        Private _casing As CharacterCasing
        Private _passwordChar As Char

        Public Property MaxLength As Integer
            Get
                Return _maxLength
            End Get
            Set(value As Integer)
                _maxLength = value : OwnerEdit?.OnPropertiesChanged()
            End Set
        End Property
        Public Property CharacterCasing As CharacterCasing
            Get
                Return _casing
            End Get
            Set(value As CharacterCasing)
                _casing = value : OwnerEdit?.OnPropertiesChanged()
            End Set
        End Property
        Public Property PasswordChar As Char
            Get
                Return _passwordChar
            End Get
            Set(value As Char)
                _passwordChar = value : OwnerEdit?.OnPropertiesChanged()
            End Set
        End Property
        Public Property NullText As String = ""
        Public Property NullValuePrompt As String
        Public Property AllowNullInput As DefaultBoolean
        Public Property UseReadOnlyAppearance As Boolean = True
        Public Property UseAdvancedMode As DefaultBoolean
        Public ReadOnly Property AdvancedModeOptions As New AdvancedModeOptions
        Public ReadOnly Property Mask As New MaskProperties
        Public ReadOnly Property MaskSettings As New MaskSettings
        Public Property UseMaskAsDisplayFormat As Boolean
        Public Property Padding As Padding
        Public ReadOnly Property ContextImageOptions As New ContextImageOptions

        ''' <summary>The mask as a .NET format string, if one is set.</summary>
        Friend Function MaskFormat() As String
            Dim m = TryCast(MaskSettings.Get("mask"), String)
            If String.IsNullOrEmpty(m) Then m = Mask.EditMask
            Return m
        End Function

        Public Overrides Function GetDisplayText(value As Object) As String
            Dim f = MaskFormat()
            If Not String.IsNullOrEmpty(f) AndAlso (UseMaskAsDisplayFormat OrElse Mask.UseMaskAsDisplayFormat) AndAlso TypeOf value Is IFormattable Then
                Return DirectCast(value, IFormattable).ToString(f, Nothing)
            End If
            Return MyBase.GetDisplayText(value)
        End Function
    End Class

    Public Class RepositoryItemButtonEdit
        Inherits RepositoryItemTextEdit
        Private _style As TextEditStyles

        Public Sub New()
            AddHandler Buttons.CollectionChanged, Sub() OwnerEdit?.OnPropertiesChanged()
        End Sub

        Public ReadOnly Property Buttons As New EditorButtonCollection
        Public Property ButtonsStyle As BorderStyles
        Public Property TextEditStyle As TextEditStyles
            Get
                Return _style
            End Get
            Set(value As TextEditStyles)
                _style = value : OwnerEdit?.OnPropertiesChanged()
            End Set
        End Property

        Public Event ButtonClick As ButtonPressedEventHandler

        Friend Sub RaiseButtonClick(sender As Object, e As ButtonPressedEventArgs)
            RaiseEvent ButtonClick(sender, e)
        End Sub

        ''' <summary>Copies the settings and, as new buttons, the buttons of another button editor's settings.</summary>
        Public Overrides Sub Assign(item As RepositoryItem)
            MyBase.Assign(item)
            Dim source = TryCast(item, RepositoryItemButtonEdit)
            If source Is Nothing Then Return
            TextEditStyle = source.TextEditStyle : ButtonsStyle = source.ButtonsStyle
            MaxLength = source.MaxLength : CharacterCasing = source.CharacterCasing : NullText = source.NullText
            Buttons.Clear()
            For Each b In source.Buttons
                Buttons.Add(New EditorButton(b.Kind, b.Caption, b.Width, b.Enabled, b.Visible, b.IsLeft, New EditorButtonImageOptions With {.Image = b.ImageOptions.Image},
                                             b.Shortcut, b.Appearance, Nothing, Nothing, Nothing, b.ToolTip, b.Tag, b.SuperTip, ToolTipAnchor.Default))
            Next
        End Sub
    End Class

    Public Class RepositoryItemPopupBase
        Inherits RepositoryItemButtonEdit
        Public ReadOnly Property AppearanceDropDown As New AppearanceObject
        Public Property ShowDropDown As ShowDropDown
        Public Property ImmediatePopup As Boolean
        Public Event CloseUp As CloseUpEventHandler

        Friend Sub RaiseCloseUp(sender As Object, e As CloseUpEventArgs)
            RaiseEvent CloseUp(sender, e)
        End Sub
    End Class

    Public Class RepositoryItemComboBox
        Inherits RepositoryItemPopupBase

        Public Sub New()
            AddHandler Items.CollectionChanged, Sub() OwnerEdit?.OnPropertiesChanged()
        End Sub

        Public ReadOnly Property Items As New ComboBoxItemCollection
        Public Property DropDownRows As Integer = 7
        Public ReadOnly Property AppearanceItemHighlight As New AppearanceObject
    End Class

    Public Class RepositoryItemCheckedComboBoxEdit
        Inherits RepositoryItemPopupBase
        Public ReadOnly Property Items As New ComboBoxItemCollection
        Public Property AllowMultiSelect As Boolean
        Public Property SelectAllItemVisible As Boolean = True
    End Class

    ''' <summary>A lookup editor's settings: the list it picks from, what it shows and what it returns.</summary>
    Public Class RepositoryItemLookUpEditBase
        Inherits RepositoryItemPopupBase
        Private _dataSource As Object
        Private _displayMember As String = ""
        Private _valueMember As String = ""

        Public Property DataSource As Object
            Get
                Return _dataSource
            End Get
            Set(value As Object)
                _dataSource = value : OwnerEdit?.OnPropertiesChanged()
            End Set
        End Property
        Public Property DisplayMember As String
            Get
                Return _displayMember
            End Get
            Set(value As String)
                _displayMember = If(value, "") : OwnerEdit?.OnPropertiesChanged()
            End Set
        End Property
        Public Property ValueMember As String
            Get
                Return _valueMember
            End Get
            Set(value As String)
                _valueMember = If(value, "") : OwnerEdit?.OnPropertiesChanged()
            End Set
        End Property
        Public Property AcceptEditorTextAsNewValue As DefaultBoolean
        Public Property PopupFilterMode As PopupFilterMode

        ''' <summary>The rows of the data source, as objects a property descriptor can read.</summary>
        Friend Function GetRows() As IList
            Dim src = _dataSource
            If TypeOf src Is IListSource Then src = DirectCast(src, IListSource).GetList()
            Return TryCast(src, IList)
        End Function

        Friend Shared Function GetField(row As Object, field As String) As Object
            If row Is Nothing OrElse String.IsNullOrEmpty(field) Then Return row
            Dim p = TypeDescriptor.GetProperties(row).Find(field, True)
            Return If(p Is Nothing, Nothing, p.GetValue(row))
        End Function

        Friend Function FindRowIndexByValue(value As Object) As Integer
            Dim rows = GetRows()
            If rows Is Nothing OrElse value Is Nothing OrElse IsDBNull(value) Then Return -1
            For i = 0 To rows.Count - 1
                Dim v = GetField(rows(i), _valueMember)
                If Object.Equals(v, value) OrElse (v IsNot Nothing AndAlso Not IsDBNull(v) AndAlso v.ToString() = value.ToString()) Then Return i
            Next
            Return -1
        End Function

        Public Overrides Function GetDisplayText(value As Object) As String
            Dim i = FindRowIndexByValue(value)
            If i < 0 Then Return If(value Is Nothing OrElse IsDBNull(value), "", value.ToString())
            Dim d = GetField(GetRows()(i), _displayMember)
            Return If(d Is Nothing OrElse IsDBNull(d), "", d.ToString())
        End Function
    End Class

    Public Class RepositoryItemLookUpEdit
        Inherits RepositoryItemLookUpEditBase
        Public ReadOnly Property Columns As New LookUpColumnInfoCollection
        Public Property BestFitMode As BestFitMode
        Public Property SearchMode As SearchMode
        Public Property HeaderClickMode As HeaderClickMode
        Public ReadOnly Property AppearanceDropDownHeader As New AppearanceObject

        ''' <summary>Makes one column for each field of the data source.</summary>
        Public Sub PopulateColumns()
            Columns.Clear()
            Dim rows = GetRows()
            If rows Is Nothing Then Return
            Dim props As PropertyDescriptorCollection
            If TypeOf rows Is ITypedList Then
                props = DirectCast(rows, ITypedList).GetItemProperties(Nothing)
            ElseIf rows.Count > 0 Then
                props = TypeDescriptor.GetProperties(rows(0))
            Else
                Return
            End If
            For Each p As PropertyDescriptor In props
                Columns.Add(New LookUpColumnInfo(p.Name, p.DisplayName))
            Next
        End Sub
    End Class

    Public Class RepositoryItemSearchLookUpEdit
        Inherits RepositoryItemLookUpEditBase
        Public Property PopupView As Object
    End Class

    Public Class RepositoryItemDateEdit
        Inherits RepositoryItemPopupBase
        Private _minValue As Date
        Private _maxValue As Date

        Public ReadOnly Property CalendarTimeProperties As New RepositoryItemTimeEdit
        Public Property CalendarTimeEditing As DefaultBoolean
        Public Property CalendarView As CalendarView
        Public Property VistaDisplayMode As DefaultBoolean
        Public Property VistaEditTime As DefaultBoolean
        Public Property TimeEditWidth As Integer
        Public Property MinValue As Date
            Get
                Return _minValue
            End Get
            Set(value As Date)
                _minValue = value : OwnerEdit?.OnPropertiesChanged()
            End Set
        End Property
        Public Property MaxValue As Date
            Get
                Return _maxValue
            End Get
            Set(value As Date)
                _maxValue = value : OwnerEdit?.OnPropertiesChanged()
            End Set
        End Property
    End Class

    Public Class RepositoryItemTimeEdit
        Inherits RepositoryItemButtonEdit
        Public Property TimeEditStyle As TimeEditStyle
    End Class

    Public Class RepositoryItemSpinEdit
        Inherits RepositoryItemButtonEdit
        Private _min As Decimal
        Private _max As Decimal
        Private _increment As Decimal = 1D
        Private _isFloat As Boolean = True

        Public Property MinValue As Decimal
            Get
                Return _min
            End Get
            Set(value As Decimal)
                _min = value : OwnerEdit?.OnPropertiesChanged()
            End Set
        End Property
        Public Property MaxValue As Decimal
            Get
                Return _max
            End Get
            Set(value As Decimal)
                _max = value : OwnerEdit?.OnPropertiesChanged()
            End Set
        End Property
        Public Property Increment As Decimal
            Get
                Return _increment
            End Get
            Set(value As Decimal)
                _increment = value : OwnerEdit?.OnPropertiesChanged()
            End Set
        End Property
        Public Property IsFloatValue As Boolean
            Get
                Return _isFloat
            End Get
            Set(value As Boolean)
                _isFloat = value : OwnerEdit?.OnPropertiesChanged()
            End Set
        End Property
    End Class

    Public Class RepositoryItemMemoEdit
        Inherits RepositoryItemTextEdit
    End Class

    Public Class RepositoryItemHyperLinkEdit
        Inherits RepositoryItemTextEdit
    End Class

    Public Class RepositoryItemCheckEdit
        Inherits RepositoryItem
        Private _caption As String = ""

        Public Property Caption As String
            Get
                Return _caption
            End Get
            Set(value As String)
                _caption = value : OwnerEdit?.OnPropertiesChanged()
            End Set
        End Property
        Public Property CheckStyle As CheckStyles
        Public Property ContentAlignment As HorzAlignment
        Public Property GlyphAlignment As HorzAlignment
        Public Property ValueChecked As Object = True
        Public Property ValueUnchecked As Object = False
        Public Property DisplayValueChecked As String
        Public Property DisplayValueUnchecked As String
        Public Property NullStyle As StyleIndeterminate
        Public Event CheckedChanged As EventHandler

        Friend Sub RaiseCheckedChanged(sender As Object, e As EventArgs)
            RaiseEvent CheckedChanged(sender, e)
        End Sub

        Public Overrides Function GetDisplayText(value As Object) As String
            If Object.Equals(value, ValueChecked) AndAlso DisplayValueChecked IsNot Nothing Then Return DisplayValueChecked
            If Object.Equals(value, ValueUnchecked) AndAlso DisplayValueUnchecked IsNot Nothing Then Return DisplayValueUnchecked
            Return MyBase.GetDisplayText(value)
        End Function
    End Class

    Public Class RepositoryItemRadioGroup
        Inherits RepositoryItem

        Public Sub New()
            AddHandler Items.CollectionChanged, Sub() OwnerEdit?.OnPropertiesChanged()
        End Sub

        Public ReadOnly Property Items As New RadioGroupItemCollection
        Public Property Columns As Integer
        Public Property ColumnIndent As Integer
    End Class

    Public Class RepositoryItemPictureEdit
        Inherits RepositoryItem
        Private _sizeMode As PictureSizeMode

        Public Property SizeMode As PictureSizeMode
            Get
                Return _sizeMode
            End Get
            Set(value As PictureSizeMode)
                _sizeMode = value : OwnerEdit?.OnPropertiesChanged()
            End Set
        End Property
        Public Property CustomHeight As Integer
        Public Property ShowCameraMenuItem As CameraMenuItemVisibility
        Public Property PictureStoreMode As PictureStoreMode
        Public Property AllowZoom As DefaultBoolean
        Public ReadOnly Property ErrorImageOptions As New ErrorImageOptions
    End Class

    Public Class RepositoryItemBaseProgressBar
        Inherits RepositoryItem
        Public Property ShowTitle As Boolean
        Public Property EndColor As Color
        Public Property ProgressViewStyle As ProgressViewStyle
    End Class

    Public Class RepositoryItemProgressBar
        Inherits RepositoryItemBaseProgressBar
        Public Property Minimum As Integer
        Public Property Maximum As Integer = 100
    End Class

    Public Class RepositoryItemMarqueeProgressBar
        Inherits RepositoryItemBaseProgressBar
        Private _stopped As Boolean

        Public Property MarqueeAnimationSpeed As Integer = 100
        Public Property ProgressAnimationMode As DevExpress.Utils.Drawing.ProgressAnimationMode
        Public Property Stopped As Boolean
            Get
                Return _stopped
            End Get
            Set(value As Boolean)
                _stopped = value : OwnerEdit?.OnPropertiesChanged()
            End Set
        End Property
    End Class

End Namespace

Namespace DevExpress.XtraEditors

    Public Enum ContextImageAlignment
        Near
        Far
    End Enum

    Public Enum PopupFilterMode
        [Default]
        StartsWith
        Contains
    End Enum

    Public Enum ImageLocation
        [Default]
        TopCenter
        TopLeft
        TopRight
        MiddleCenter
        MiddleLeft
        MiddleRight
        BottomCenter
        BottomLeft
        BottomRight
    End Enum

    Public Enum ImageAlignToText
        None
        LeftTop
        LeftCenter
        LeftBottom
        RightTop
        RightCenter
        RightBottom
        TopLeft
        TopCenter
        TopRight
        BottomLeft
        BottomCenter
        BottomRight
        MiddleCenter
    End Enum

    Public Enum LabelAutoSizeMode
        [Default]
        None
        Horizontal
        Vertical
    End Enum

    Public Enum LineLocation
        [Default]
        None
        Top
        Bottom
        Left
        Right
        Center
    End Enum

End Namespace

Namespace DevExpress.Data.Mask

    ''' <summary>Marker type named in numeric mask settings.</summary>
    Public Class NumericMaskManager
    End Class

End Namespace
