' Stand-in for the DevExpress WinForms library (not the vendor's code): text editors built on TextBox,
' button editors (a TextBox with plain buttons beside it), memo and hyperlink editors.
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository

Namespace DevExpress.XtraEditors

    ''' <summary>The text box inside a text editor; it is the form's active control while the editor has focus.</summary>
    Public Class TextBoxMaskBox
        Inherits TextBox
    End Class

    Public Class TextEdit
        Inherits BaseEdit

        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemTextEdit
        End Function

        Protected Overrides Function CreateEditorControl() As Control
            Dim t As New TextBoxMaskBox With {.BorderStyle = BorderStyle.FixedSingle}
            HookText(t)
            Return t
        End Function

        ''' <summary>Takes the user's typing as the edit value and raises TextChanged.</summary>
        Protected Sub HookText(c As Control)
            AddHandler c.TextChanged, Sub(s, e)
                                          OnEditorValueChanged(c.Text)
                                          OnTextChanged(e)
                                      End Sub
        End Sub

        Public Shadows ReadOnly Property Properties As RepositoryItemTextEdit
            Get
                Return DirectCast(MyBase.Properties, RepositoryItemTextEdit)
            End Get
        End Property

        ''' <summary>The hosted text box, if the editor has one.</summary>
        Protected ReadOnly Property MaskBox As TextBox
            Get
                Return TryCast(EditorControl, TextBox)
            End Get
        End Property

        Private _advancedLabel As Label

        Protected Overrides Sub ApplyProperties()
            MyBase.ApplyProperties()
            ShowAdvancedLabel()
            Dim t = MaskBox
            If t Is Nothing Then Return
            ' A MaxLength of zero, which DevExpress treats as no limit on the text, becomes the
            ' WinForms TextBox default of 32767 characters in this stub.
            t.MaxLength = If(Properties.MaxLength > 0, Properties.MaxLength, 32767)
            t.CharacterCasing = Properties.CharacterCasing
            t.PasswordChar = Properties.PasswordChar
            t.ReadOnly = Properties.ReadOnly
            Select Case Properties.Appearance.TextOptions.HAlignment
                Case DevExpress.Utils.HorzAlignment.Center : t.TextAlign = HorizontalAlignment.Center
                Case DevExpress.Utils.HorzAlignment.Far : t.TextAlign = HorizontalAlignment.Right
                Case DevExpress.Utils.HorzAlignment.Near : t.TextAlign = HorizontalAlignment.Left
            End Select
            If Properties.BorderStyle = BorderStyles.NoBorder Then t.BorderStyle = BorderStyle.None
        End Sub

        ''' <summary>In advanced mode the editor names its field in a small caption above the text.</summary>
        Private Sub ShowAdvancedLabel()
            Dim caption = Properties.AdvancedModeOptions.Label
            Dim show = Properties.UseAdvancedMode = DevExpress.Utils.DefaultBoolean.True AndAlso Not String.IsNullOrEmpty(caption)
            If Not show Then
                If _advancedLabel IsNot Nothing Then _advancedLabel.Visible = False
                Return
            End If
            If _advancedLabel Is Nothing Then
                _advancedLabel = New Label With {.AutoSize = False, .Dock = DockStyle.Top, .ForeColor = Color.Gray}
                Controls.Add(_advancedLabel)
                EditorControl.BringToFront()
            End If
            Dim f = If(Properties.AdvancedModeOptions.LabelAppearance.Font, EditorControl.Font)
            _advancedLabel.Font = New Font(f.FontFamily, Math.Max(6.0F, f.Size * 0.7F), f.Style)
            _advancedLabel.Height = _advancedLabel.Font.Height + 2
            _advancedLabel.Text = caption
            _advancedLabel.Visible = True
        End Sub

        Public Overridable Sub SelectAll()
            MaskBox?.SelectAll()
        End Sub

        Public Overloads Sub [Select](start As Integer, length As Integer)
            MaskBox?.Select(start, length)
        End Sub

        Public Property SelectionStart As Integer
            Get
                Return If(MaskBox Is Nothing, 0, MaskBox.SelectionStart)
            End Get
            Set(value As Integer)
                If MaskBox IsNot Nothing Then MaskBox.SelectionStart = value
            End Set
        End Property

        Public Property SelectionLength As Integer
            Get
                Return If(MaskBox Is Nothing, 0, MaskBox.SelectionLength)
            End Get
            Set(value As Integer)
                If MaskBox IsNot Nothing Then MaskBox.SelectionLength = value
            End Set
        End Property

        Public Property SelectedText As String
            Get
                Return If(MaskBox Is Nothing, "", MaskBox.SelectedText)
            End Get
            Set(value As String)
                If MaskBox IsNot Nothing Then MaskBox.SelectedText = value
            End Set
        End Property
    End Class

    Public Class MemoEdit
        Inherits TextEdit

        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemMemoEdit
        End Function

        Protected Overrides Function CreateEditorControl() As Control
            Dim t = DirectCast(MyBase.CreateEditorControl(), TextBox)
            t.Multiline = True
            t.ScrollBars = ScrollBars.Vertical
            t.AcceptsReturn = True
            Return t
        End Function

        Public Shadows ReadOnly Property Properties As RepositoryItemMemoEdit
            Get
                Return DirectCast(MyBase.Properties, RepositoryItemMemoEdit)
            End Get
        End Property

    End Class

    Public Class HyperLinkEdit
        Inherits TextEdit

        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemHyperLinkEdit
        End Function

        Protected Overrides Function CreateEditorControl() As Control
            Dim t = MyBase.CreateEditorControl()
            ' Only the colour and the cursor mark the link in this stub, and nothing opens it on a
            ' click, unlike DevExpress, where a click on a HyperLinkEdit raises OpenLink and
            ' starts the link.
            t.ForeColor = Color.Blue
            t.Cursor = Cursors.Hand
            Return t
        End Function

        Public Shadows ReadOnly Property Properties As RepositoryItemHyperLinkEdit
            Get
                Return DirectCast(MyBase.Properties, RepositoryItemHyperLinkEdit)
            End Get
        End Property
    End Class

    ''' <summary>A text editor with buttons beside it; a click on one raises ButtonClick.</summary>
    Public Class ButtonEdit
        Inherits TextEdit
        Private ReadOnly _buttons As New List(Of Button)

        Public Event ButtonClick As ButtonPressedEventHandler

        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemButtonEdit
        End Function

        Public Shadows ReadOnly Property Properties As RepositoryItemButtonEdit
            Get
                Return DirectCast(MyBase.Properties, RepositoryItemButtonEdit)
            End Get
        End Property

        ''' <summary>True where the hosted control has its own drop-down arrow, so Combo buttons are not drawn.</summary>
        Protected Overridable ReadOnly Property HasOwnDropDown As Boolean
            Get
                Return False
            End Get
        End Property

        Protected Overrides Sub ApplyProperties()
            MyBase.ApplyProperties()
            For Each b In _buttons
                Controls.Remove(b)
                b.Dispose()
            Next
            _buttons.Clear()
            Dim hideText = Properties.TextEditStyle = TextEditStyles.HideTextEditor
            EditorControl.Visible = Not hideText
            If MaskBox IsNot Nothing AndAlso Properties.TextEditStyle = TextEditStyles.DisableTextEditor Then MaskBox.ReadOnly = True
            For Each eb In Properties.Buttons
                If Not eb.Visible Then Continue For
                If HasOwnDropDown AndAlso (eb.Kind = ButtonPredefines.Combo OrElse eb.Kind = ButtonPredefines.DropDown) Then Continue For
                Dim b As New Button With {.Text = eb.DisplayText(), .Image = eb.ImageOptions.Image, .Enabled = eb.Enabled, .Tag = eb,
                                          .FlatStyle = FlatStyle.Flat, .TabStop = False, .Font = Font}
                b.Width = If(eb.Width > 0, eb.Width, Math.Max(22, If(b.Image Is Nothing, TextRenderer.MeasureText(b.Text, b.Font).Width + 10, b.Image.Width + 8)))
                b.Dock = If(hideText, DockStyle.Fill, If(eb.IsLeft, DockStyle.Left, DockStyle.Right))
                AddHandler b.Click, Sub(s, e) PerformClick(DirectCast(DirectCast(s, Button).Tag, EditorButton))
                _buttons.Add(b)
                Controls.Add(b)
                b.BringToFront()
            Next
            EditorControl.BringToFront()
        End Sub

        ''' <summary>Raises ButtonClick for a button, as a click on it does.</summary>
        Public Sub PerformClick(button As EditorButton)
            Dim e As New ButtonPressedEventArgs(button)
            RaiseEvent ButtonClick(Me, e)
            Properties.RaiseButtonClick(Me, e)
        End Sub
    End Class

End Namespace
