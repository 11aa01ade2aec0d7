' Stand-in for the DevExpress WinForms library (not the vendor's code): drop-down editors.
' ComboBoxEdit and the lookup editors host a ComboBox; DateEdit and TimeEdit host a DateTimePicker.
Imports System.Globalization
Imports System.Text.RegularExpressions
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository

Namespace DevExpress.XtraEditors

    ''' <summary>A button editor with a drop-down; raises Popup, CloseUp and Closed as its list opens and closes.</summary>
    Public Class PopupBaseEdit
        Inherits ButtonEdit

        Public Event Popup As EventHandler
        Public Event BeforePopup As EventHandler
        Public Event CloseUp As CloseUpEventHandler
        Public Event Closed As ClosedEventHandler

        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemPopupBase
        End Function

        Public Shadows ReadOnly Property Properties As RepositoryItemPopupBase
            Get
                Return DirectCast(MyBase.Properties, RepositoryItemPopupBase)
            End Get
        End Property

        Protected Overrides ReadOnly Property HasOwnDropDown As Boolean
            Get
                Return True
            End Get
        End Property

        ''' <summary>The hosted combo box, for the editors that have one.</summary>
        Protected ReadOnly Property ComboBox As ComboBox
            Get
                Return TryCast(EditorControl, ComboBox)
            End Get
        End Property

        Protected Function CreateComboBox() As ComboBox
            Dim c As New ComboBox With {.DropDownStyle = ComboBoxStyle.DropDown, .IntegralHeight = False}
            AddHandler c.DropDown, Sub(s, e)
                                       RaiseEvent BeforePopup(Me, EventArgs.Empty)
                                       RaiseEvent Popup(Me, EventArgs.Empty)
                                   End Sub
            AddHandler c.DropDownClosed, Sub(s, e) RaiseCloseUp()
            Return c
        End Function

        Protected Sub RaiseCloseUp()
            ' CloseUp gets the value the editor already holds, because the list commits its choice
            ' before it closes. In DevExpress, e.Value carries the popup's pending value, and that
            ' value is written to EditValue only if AcceptValue stays true.
            Dim e As New CloseUpEventArgs(EditValue)
            RaiseEvent CloseUp(Me, e)
            Properties.RaiseCloseUp(Me, e)
            If e.AcceptValue AndAlso Not Object.Equals(e.Value, EditValue) Then EditValue = e.Value
            ' CloseMode is always Normal here, even when the list is dismissed without a choice.
            ' In DevExpress, Closed reports how the popup was closed, so a cancelled close (Escape
            ' or a click outside) is told apart from a normal one.
            RaiseEvent Closed(Me, New ClosedEventArgs(PopupCloseMode.Normal))
        End Sub

        Protected Overrides Sub ApplyProperties()
            MyBase.ApplyProperties()
            Dim c = ComboBox
            If c Is Nothing Then Return
            c.DropDownStyle = If(Properties.TextEditStyle = TextEditStyles.Standard, ComboBoxStyle.DropDown, ComboBoxStyle.DropDownList)
            c.Enabled = Not Properties.ReadOnly
        End Sub

        Public Overridable ReadOnly Property IsPopupOpen As Boolean
            Get
                Return ComboBox IsNot Nothing AndAlso ComboBox.DroppedDown
            End Get
        End Property

        Public Overridable Sub ShowPopup()
            If ComboBox IsNot Nothing Then
                ComboBox.Focus()
                ComboBox.DroppedDown = True
            End If
        End Sub

        Public Overridable Sub ClosePopup()
            If ComboBox IsNot Nothing Then ComboBox.DroppedDown = False
        End Sub

        Public Overrides Sub SelectAll()
            If ComboBox IsNot Nothing AndAlso ComboBox.DropDownStyle <> ComboBoxStyle.DropDownList Then ComboBox.SelectAll() Else MyBase.SelectAll()
        End Sub
    End Class

    ''' <summary>Picks from Properties.Items or takes typed text; EditValue is the chosen item.</summary>
    Public Class ComboBoxEdit
        Inherits PopupBaseEdit

        Public Event SelectedIndexChanged As EventHandler
        Public Event SelectedValueChanged As EventHandler

        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemComboBox
        End Function

        Protected Overrides Function CreateEditorControl() As Control
            Dim c = CreateComboBox()
            AddHandler c.TextChanged, Sub(s, e)
                                          If c.SelectedIndex < 0 OrElse c.Text <> c.GetItemText(c.SelectedItem) Then OnEditorValueChanged(c.Text)
                                          OnTextChanged(e)
                                      End Sub
            AddHandler c.SelectedIndexChanged, Sub(s, e)
                                                   If c.SelectedIndex >= 0 Then OnEditorValueChanged(c.SelectedItem)
                                                   RaiseEvent SelectedIndexChanged(Me, e)
                                                   RaiseEvent SelectedValueChanged(Me, e)
                                               End Sub
            Return c
        End Function

        Public Shadows ReadOnly Property Properties As RepositoryItemComboBox
            Get
                Return DirectCast(MyBase.Properties, RepositoryItemComboBox)
            End Get
        End Property

        Protected Overrides Sub ApplyProperties()
            MyBase.ApplyProperties()
            Dim c = ComboBox
            Dim same = c.Items.Count = Properties.Items.Count
            For i = 0 To c.Items.Count - 1
                If Not same Then Exit For
                same = c.Items(i) Is Properties.Items(i)
            Next
            If Not same Then
                c.Items.Clear()
                For Each i In Properties.Items
                    c.Items.Add(i)
                Next
                ShowValue(EditValue)
            End If
            c.MaxDropDownItems = Math.Max(1, Properties.DropDownRows)
        End Sub

        Protected Overrides Sub ShowValue(value As Object)
            Dim c = ComboBox
            Dim i = If(value Is Nothing, -1, c.Items.IndexOf(value))
            If i < 0 AndAlso value IsNot Nothing Then i = Properties.Items.GetItemIndexByValue(value)
            If i >= 0 AndAlso i < c.Items.Count Then
                c.SelectedIndex = i
            Else
                c.SelectedIndex = -1
                If c.DropDownStyle <> ComboBoxStyle.DropDownList Then c.Text = Properties.GetDisplayText(value)
            End If
        End Sub

        Public Property SelectedIndex As Integer
            Get
                Return ComboBox.SelectedIndex
            End Get
            Set(value As Integer)
                ComboBox.SelectedIndex = If(value < ComboBox.Items.Count, value, -1)
                If value < 0 Then EditValue = Nothing
            End Set
        End Property

        ''' <summary>The chosen item's text, or the selected part of typed text; setting it puts the text in.</summary>
        Public Shadows Property SelectedText As String
            Get
                Dim c = ComboBox
                Return If(c.DropDownStyle = ComboBoxStyle.DropDownList OrElse c.SelectedIndex >= 0, c.Text, c.SelectedText)
            End Get
            Set(value As String)
                Dim c = ComboBox
                If c.DropDownStyle = ComboBoxStyle.DropDownList Then
                    c.SelectedIndex = c.FindStringExact(value)
                Else
                    c.SelectedText = value
                End If
            End Set
        End Property

        Public Property SelectedItem As Object
            Get
                Return If(ComboBox.SelectedIndex >= 0, ComboBox.SelectedItem, EditValue)
            End Get
            Set(value As Object)
                EditValue = value
            End Set
        End Property
    End Class

    ''' <summary>Picks a row of Properties.DataSource; shows its DisplayMember and returns its ValueMember as EditValue.</summary>
    Public Class LookUpEditBase
        Inherits PopupBaseEdit
        Private _list As IList
        Private _rows As New List(Of Object)

        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemLookUpEditBase
        End Function

        Protected Overrides Function CreateEditorControl() As Control
            Dim c = CreateComboBox()
            c.DropDownStyle = ComboBoxStyle.DropDownList
            AddHandler c.SelectedIndexChanged, Sub(s, e)
                                                   If c.SelectedIndex >= 0 AndAlso c.SelectedIndex < _rows.Count Then
                                                       OnEditorValueChanged(RepositoryItemLookUpEditBase.GetField(_rows(c.SelectedIndex), Properties.ValueMember))
                                                   End If
                                               End Sub
            AddHandler c.TextChanged, Sub(s, e) OnTextChanged(e)
            AddHandler c.Validating, Sub(s, e) CommitTypedText()
            AddHandler c.KeyDown, Sub(s, e) If e.KeyCode = Keys.Enter Then CommitTypedText()
            Return c
        End Function

        Public Event ProcessNewValue As ProcessNewValueEventHandler

        ''' <summary>Where typing is allowed: picks the row the text names, or offers the text to ProcessNewValue
        ''' (a handler that adds it to the list sets Handled), or takes it as the value if Properties allow.</summary>
        Private Sub CommitTypedText()
            Dim c = ComboBox
            If c.DropDownStyle = ComboBoxStyle.DropDownList OrElse c.Text = "" Then Return
            Dim i = c.FindStringExact(c.Text)
            If i >= 0 Then
                If c.SelectedIndex <> i Then c.SelectedIndex = i
                Return
            End If
            Dim e As New ProcessNewValueEventArgs(c.Text)
            RaiseEvent ProcessNewValue(Me, e)
            If e.Handled Then
                Updating += 1
                Try
                    RefreshItems()
                Finally
                    Updating -= 1
                End Try
                i = c.FindStringExact(If(e.DisplayValue, "").ToString())
                If i >= 0 Then
                    c.SelectedIndex = i
                    Return
                End If
            End If
            If Properties.AcceptEditorTextAsNewValue = DevExpress.Utils.DefaultBoolean.True Then OnEditorValueChanged(e.DisplayValue)
        End Sub

        Public Shadows ReadOnly Property Properties As RepositoryItemLookUpEditBase
            Get
                Return DirectCast(MyBase.Properties, RepositoryItemLookUpEditBase)
            End Get
        End Property

        Protected Overrides Sub ApplyProperties()
            MyBase.ApplyProperties()
            ' This replaces the style that the base call set from TextEditStyle, so a lookup takes
            ' typing only when AcceptEditorTextAsNewValue is True. DevExpress lets a lookup with
            ' the Standard style take typed text for incremental search.
            ComboBox.DropDownStyle = If(Properties.AcceptEditorTextAsNewValue = DevExpress.Utils.DefaultBoolean.True, ComboBoxStyle.DropDown, ComboBoxStyle.DropDownList)
            Dim list = Properties.GetRows()
            If list IsNot _list Then
                If TypeOf _list Is IBindingList Then RemoveHandler DirectCast(_list, IBindingList).ListChanged, AddressOf OnListChanged
                _list = list
                If TypeOf _list Is IBindingList Then AddHandler DirectCast(_list, IBindingList).ListChanged, AddressOf OnListChanged
            End If
            RefreshItems()
        End Sub

        Private Sub OnListChanged(sender As Object, e As ListChangedEventArgs)
            Updating += 1
            Try
                RefreshItems()
            Finally
                Updating -= 1
            End Try
        End Sub

        Private Sub RefreshItems()
            Dim c = ComboBox
            c.BeginUpdate()
            c.Items.Clear()
            _rows = New List(Of Object)
            If _list IsNot Nothing Then
                For Each r In _list
                    _rows.Add(r)
                    Dim d = RepositoryItemLookUpEditBase.GetField(r, Properties.DisplayMember)
                    c.Items.Add(If(d Is Nothing OrElse IsDBNull(d), "", d.ToString()))
                Next
            End If
            c.EndUpdate()
            ShowValue(EditValue)
        End Sub

        Protected Overrides Sub ShowValue(value As Object)
            Dim i = Properties.FindRowIndexByValue(value)
            ComboBox.SelectedIndex = If(i < ComboBox.Items.Count, i, -1)
        End Sub
    End Class

    Public Class LookUpEdit
        Inherits LookUpEditBase

        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemLookUpEdit
        End Function

        Public Shadows ReadOnly Property Properties As RepositoryItemLookUpEdit
            Get
                Return DirectCast(MyBase.Properties, RepositoryItemLookUpEdit)
            End Get
        End Property
    End Class

    Public Class SearchLookUpEdit
        Inherits LookUpEditBase

        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemSearchLookUpEdit
        End Function

        Public Shadows ReadOnly Property Properties As RepositoryItemSearchLookUpEdit
            Get
                Return DirectCast(MyBase.Properties, RepositoryItemSearchLookUpEdit)
            End Get
        End Property
    End Class

    ''' <summary>Date editor on a DateTimePicker; an empty EditValue shows a blank box.</summary>
    Public Class DateEdit
        Inherits PopupBaseEdit

        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemDateEdit
        End Function

        Protected Overrides Function CreateEditorControl() As Control
            Dim p As New DateTimePicker With {.Format = DateTimePickerFormat.Custom}
            AddHandler p.ValueChanged, Sub(s, e)
                                           If Updating > 0 Then Return
                                           p.CustomFormat = PickerFormat()
                                           OnEditorValueChanged(If(HasTime(p.CustomFormat), p.Value, p.Value.Date))
                                       End Sub
            AddHandler p.TextChanged, Sub(s, e) OnTextChanged(e)
            AddHandler p.CloseUp, Sub(s, e) RaiseCloseUp()
            Return p
        End Function

        Public Shadows ReadOnly Property Properties As RepositoryItemDateEdit
            Get
                Return DirectCast(MyBase.Properties, RepositoryItemDateEdit)
            End Get
        End Property

        Private ReadOnly Property Picker As DateTimePicker
            Get
                Return DirectCast(EditorControl, DateTimePicker)
            End Get
        End Property

        Private Shared Function HasTime(format As String) As Boolean
            Return format.IndexOfAny("Hhms".ToCharArray()) >= 0
        End Function

        ''' <summary>The display format or mask as a picker format; one letter stands for the culture's pattern.</summary>
        Private Function PickerFormat() As String
            Dim f = Properties.MaskFormat()
            If String.IsNullOrEmpty(f) Then f = Properties.DisplayFormat.FormatString
            If String.IsNullOrEmpty(f) Then f = "d"
            If f.Length = 1 Then
                Try
                    f = CultureInfo.CurrentCulture.DateTimeFormat.GetAllDateTimePatterns(f(0))(0)
                Catch ex As ArgumentException
                    f = CultureInfo.CurrentCulture.DateTimeFormat.ShortDatePattern
                End Try
            End If
            Return f
        End Function

        Protected Overrides Sub ApplyProperties()
            MyBase.ApplyProperties()
            Dim p = Picker
            p.Enabled = Not Properties.ReadOnly
            ' The picker cannot go below DateTimePicker.MinimumDateTime or above MaximumDateTime,
            ' so ShowValue clamps dates outside that range for display. A DevExpress DateEdit
            ' shows any DateTime.
            p.MinDate = If(Properties.MinValue > DateTimePicker.MinimumDateTime, Properties.MinValue, DateTimePicker.MinimumDateTime)
            p.MaxDate = If(Properties.MaxValue > p.MinDate AndAlso Properties.MaxValue < DateTimePicker.MaximumDateTime, Properties.MaxValue, DateTimePicker.MaximumDateTime)
            ShowValue(EditValue)
        End Sub

        ''' <summary>The value as a date: a Date, or text that reads as one.</summary>
        Private Shared Function AsDate(value As Object) As Date?
            Dim d As Date
            If TypeOf value Is Date Then Return CDate(value)
            If TypeOf value Is String AndAlso Date.TryParse(CStr(value), d) Then Return d
            Return Nothing
        End Function

        Protected Overrides Sub ShowValue(value As Object)
            Dim p = Picker
            If AsDate(value).HasValue Then
                Dim d = AsDate(value).Value
                If d < p.MinDate Then d = p.MinDate
                If d > p.MaxDate Then d = p.MaxDate
                p.CustomFormat = PickerFormat()
                p.Value = d
            Else
                p.CustomFormat = " "
            End If
        End Sub

        Private _calendar As ToolStripDropDown

        Public Overrides ReadOnly Property IsPopupOpen As Boolean
            Get
                Return _calendar IsNot Nothing AndAlso _calendar.Visible
            End Get
        End Property

        ''' <summary>Opens a month calendar below the editor; picking a day sets the value and closes it.</summary>
        Public Overrides Sub ShowPopup()
            If IsPopupOpen Then Return
            ' The popup is a plain month calendar that picks a day only. It does not read
            ' CalendarTimeEditing, CalendarView or CalendarTimeProperties, which in DevExpress add
            ' time editing to the popup and change the calendar's look.
            Dim cal As New MonthCalendar With {.MaxSelectionCount = 1, .MinDate = Picker.MinDate, .MaxDate = Picker.MaxDate}
            If AsDate(EditValue).HasValue Then cal.SetDate(AsDate(EditValue).Value)
            _calendar = New ToolStripDropDown With {.Padding = Padding.Empty}
            _calendar.Items.Add(New ToolStripControlHost(cal) With {.Padding = Padding.Empty})
            AddHandler cal.DateSelected, Sub(s, e)
                                             EditValue = e.Start.Date
                                             ClosePopup()
                                         End Sub
            AddHandler _calendar.Closed, Sub(s, e) RaiseCloseUp()
            _calendar.Show(Me, New Point(0, Height))
        End Sub

        Public Overrides Sub ClosePopup()
            If IsPopupOpen Then _calendar.Close()
        End Sub

        Public Property DateTime As Date
            Get
                Return AsDate(EditValue).GetValueOrDefault(Date.MinValue)
            End Get
            Set(value As Date)
                EditValue = value
            End Set
        End Property

        Public Overrides Property Text As String
            Get
                Dim d = AsDate(EditValue)
                Return If(d.HasValue, d.Value.ToString(PickerFormat()), "")
            End Get
            Set(value As String)
                Dim d As Date
                EditValue = If(Date.TryParse(value, d), CType(d, Object), Nothing)
            End Set
        End Property
    End Class

    ''' <summary>Time editor on a DateTimePicker with up-down buttons.</summary>
    Public Class TimeEdit
        Inherits ButtonEdit

        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemTimeEdit
        End Function

        Protected Overrides Function CreateEditorControl() As Control
            Dim p As New DateTimePicker With {.Format = DateTimePickerFormat.Time, .ShowUpDown = True}
            AddHandler p.ValueChanged, Sub(s, e) OnEditorValueChanged(p.Value)
            AddHandler p.TextChanged, Sub(s, e) OnTextChanged(e)
            Return p
        End Function

        Protected Overrides ReadOnly Property HasOwnDropDown As Boolean
            Get
                Return True
            End Get
        End Property

        Public Shadows ReadOnly Property Properties As RepositoryItemTimeEdit
            Get
                Return DirectCast(MyBase.Properties, RepositoryItemTimeEdit)
            End Get
        End Property

        Protected Overrides Sub ShowValue(value As Object)
            ' A null value, or any value that is neither a Date nor a TimeSpan, leaves the picker
            ' showing its previous time. A DevExpress TimeEdit shows a blank box for an empty
            ' value.
            If TypeOf value Is Date Then DirectCast(EditorControl, DateTimePicker).Value = CDate(value)
            If TypeOf value Is TimeSpan Then DirectCast(EditorControl, DateTimePicker).Value = Date.Today.Add(CType(value, TimeSpan))
        End Sub

        Public Property Time As Date
            Get
                Return DirectCast(EditorControl, DateTimePicker).Value
            End Get
            Set(value As Date)
                EditValue = value
            End Set
        End Property
    End Class

    ''' <summary>Number editor on a NumericUpDown; its up and down buttons raise Spin first.</summary>
    Public Class SpinEdit
        Inherits ButtonEdit

        Public Event Spin As SpinEventHandler

        Private Class SpinBox
            Inherits NumericUpDown
            Public Owner As SpinEdit
            Public Overrides Sub UpButton()
                If Owner Is Nothing OrElse Not Owner.OnSpin(True) Then MyBase.UpButton()
            End Sub
            Public Overrides Sub DownButton()
                If Owner Is Nothing OrElse Not Owner.OnSpin(False) Then MyBase.DownButton()
            End Sub
        End Class

        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemSpinEdit
        End Function

        Protected Overrides Function CreateEditorControl() As Control
            Dim n As New SpinBox With {.Owner = Me, .Minimum = -1000000000000D, .Maximum = 1000000000000D}
            AddHandler n.ValueChanged, Sub(s, e) OnEditorValueChanged(n.Value)
            AddHandler n.TextChanged, Sub(s, e) OnTextChanged(e)
            Return n
        End Function

        Protected Overrides ReadOnly Property HasOwnDropDown As Boolean
            Get
                Return True
            End Get
        End Property

        Public Shadows ReadOnly Property Properties As RepositoryItemSpinEdit
            Get
                Return DirectCast(MyBase.Properties, RepositoryItemSpinEdit)
            End Get
        End Property

        Private ReadOnly Property Box As NumericUpDown
            Get
                Return DirectCast(EditorControl, NumericUpDown)
            End Get
        End Property

        ''' <summary>Raises Spin; true when a handler has done the step itself.</summary>
        Private Function OnSpin(up As Boolean) As Boolean
            Dim e As New SpinEventArgs(up)
            RaiseEvent Spin(Me, e)
            Return e.Handled
        End Function

        Protected Overrides Sub ApplyProperties()
            MyBase.ApplyProperties()
            Dim n = Box
            ' Here, "no limits" means a range of plus or minus one trillion, the same range
            ' CreateEditorControl starts with. In DevExpress, MinValue and MaxValue both at zero
            ' leave the value unbounded.
            If Properties.MinValue = 0D AndAlso Properties.MaxValue = 0D Then
                n.Minimum = -1000000000000D : n.Maximum = 1000000000000D
            Else
                n.Minimum = Properties.MinValue : n.Maximum = Math.Max(Properties.MinValue, Properties.MaxValue)
            End If
            n.Increment = Properties.Increment
            n.ReadOnly = Properties.ReadOnly
            Dim f = Properties.MaskFormat()
            If String.IsNullOrEmpty(f) Then f = Properties.DisplayFormat.FormatString
            Dim m = Regex.Match(If(f, ""), "^[NnFfCc](\d+)$")
            n.DecimalPlaces = If(m.Success, Math.Min(10, CInt(m.Groups(1).Value)), If(Properties.IsFloatValue, 2, 0))
            n.ThousandsSeparator = f IsNot Nothing AndAlso f.StartsWith("N", StringComparison.OrdinalIgnoreCase)
            ShowValue(EditValue)
        End Sub

        Protected Overrides Sub ShowValue(value As Object)
            Dim d As Decimal
            If value IsNot Nothing AndAlso Not IsDBNull(value) AndAlso Decimal.TryParse(value.ToString(), d) Then
                Box.Value = Math.Max(Box.Minimum, Math.Min(Box.Maximum, d))
            End If
        End Sub

        Public Property Value As Decimal
            Get
                Return Box.Value
            End Get
            Set(value As Decimal)
                EditValue = value
            End Set
        End Property

        Public Overrides Property EditValue As Object
            Get
                ' A null value reads back as the box's current number. In DevExpress, EditValue
                ' stays null, and only the Value property turns an empty value into a number.
                Dim v = MyBase.EditValue
                Return If(v Is Nothing, CType(Box.Value, Object), v)
            End Get
            Set(value As Object)
                MyBase.EditValue = value
            End Set
        End Property
    End Class

End Namespace
