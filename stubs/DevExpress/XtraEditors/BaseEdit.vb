' Stand-in for the DevExpress WinForms library (not the vendor's code): the editor base class.
' An editor is a plain control that hosts one Windows Forms control (text box, combo box, check box, ...),
' keeps the edit value, and raises the key, mouse and value events of the hosted control as its own.
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.LookAndFeel

Namespace DevExpress.XtraEditors

    Public Class BaseEdit
        Inherits Control
        Private ReadOnly _properties As RepositoryItem
        Private _editValue As Object
        Private _styleController As IStyleController
        ''' <summary>Above zero while the editor itself puts a value into the hosted control.</summary>
        Protected Updating As Integer

        Public Event EditValueChanged As EventHandler

        Public Sub New()
            _properties = CreateRepositoryItem()
            _properties.OwnerEdit = Me
            MyBase.TabStop = False
            SetStyle(ControlStyles.SupportsTransparentBackColor, True)
            EditorControl = CreateEditorControl()
            If EditorControl IsNot Nothing Then
                EditorControl.Dock = DockStyle.Fill
                Controls.Add(EditorControl)
                HookEvents(EditorControl)
            End If
        End Sub

        Protected Overrides Sub OnCreateControl()
            MyBase.OnCreateControl()
            OnPropertiesChanged()
        End Sub

        ''' <summary>The Windows Forms control that does the editing.</summary>
        Protected ReadOnly Property EditorControl As Control

        Protected Overridable Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItem
        End Function

        Protected Overridable Function CreateEditorControl() As Control
            Return Nothing
        End Function

        ''' <summary>Raises this editor's own key and mouse events when they happen on a hosted control.</summary>
        Protected Sub HookEvents(c As Control)
            AddHandler c.KeyDown, Sub(s, e)
                                      OnKeyDown(e)
                                      If Not e.Handled Then _properties.RaiseKeyDown(Me, e)
                                      If Not e.Handled AndAlso e.KeyCode = Keys.Enter AndAlso EnterMoveNextControl AndAlso FindForm() IsNot Nothing Then
                                          FindForm().SelectNextControl(DirectCast(s, Control), True, True, True, True)
                                          e.Handled = True
                                      End If
                                  End Sub
            AddHandler c.KeyPress, Sub(s, e)
                                       OnKeyPress(e)
                                       If Not e.Handled Then _properties.RaiseKeyPress(Me, e)
                                   End Sub
            AddHandler c.KeyUp, Sub(s, e) OnKeyUp(e)
            AddHandler c.Click, Sub(s, e)
                                    OnClick(e)
                                    _properties.RaiseClick(Me, e)
                                End Sub
            AddHandler c.DoubleClick, Sub(s, e)
                                          OnDoubleClick(e)
                                          _properties.RaiseDoubleClick(Me, e)
                                      End Sub
            AddHandler c.MouseDown, Sub(s, e) OnMouseDown(e)
            AddHandler c.MouseUp, Sub(s, e) OnMouseUp(e)
            AddHandler c.MouseEnter, Sub(s, e) OnMouseEnter(e)
            AddHandler c.MouseLeave, Sub(s, e) OnMouseLeave(e)
            AddHandler c.MouseHover, Sub(s, e) OnMouseHover(e)
        End Sub

        Public ReadOnly Property Properties As RepositoryItem
            Get
                Return _properties
            End Get
        End Property

        ''' <summary>The value being edited.</summary>
        Public Overridable Property EditValue As Object
            Get
                Return _editValue
            End Get
            Set(value As Object)
                SetEditValue(value, True)
            End Set
        End Property

        Protected Sub SetEditValue(value As Object, show As Boolean)
            If Object.Equals(_editValue, value) Then
                If show Then ShowValueInEditor()
                Return
            End If
            _editValue = value
            If show Then ShowValueInEditor()
            OnEditValueChanged()
        End Sub

        Protected Sub ShowValueInEditor()
            Updating += 1
            Try
                ShowValue(_editValue)
            Finally
                Updating -= 1
            End Try
        End Sub

        Protected Overridable Sub OnEditValueChanged()
            RaiseEvent EditValueChanged(Me, EventArgs.Empty)
            _properties.RaiseEditValueChanged(Me, EventArgs.Empty)
        End Sub

        ''' <summary>Called by a subclass when the user changed the value in the hosted control.</summary>
        Protected Sub OnEditorValueChanged(newValue As Object)
            If Updating > 0 Then Return
            SetEditValue(newValue, False)
        End Sub

        ''' <summary>Puts a value into the hosted control.</summary>
        Protected Overridable Sub ShowValue(value As Object)
            If EditorControl IsNot Nothing Then EditorControl.Text = _properties.GetDisplayText(value)
        End Sub

        ''' <summary>Applies the settings of Properties and of the style controller to the hosted control.</summary>
        Friend Sub OnPropertiesChanged()
            If EditorControl Is Nothing Then Return
            Updating += 1
            Try
                ApplyProperties()
            Finally
                Updating -= 1
            End Try
        End Sub

        Protected Overridable Sub ApplyProperties()
            _styleController?.Appearance.ApplyTo(EditorControl)
            _properties.Appearance.ApplyTo(EditorControl)
            If _properties.Appearance.BackColor.IsEmpty AndAlso _styleController IsNot Nothing AndAlso Not _styleController.Appearance.BackColor.IsEmpty Then
                BackColor = _styleController.Appearance.BackColor
            ElseIf Not _properties.Appearance.BackColor.IsEmpty AndAlso _properties.Appearance.BackColor <> Color.Transparent Then
                BackColor = _properties.Appearance.BackColor
            End If
        End Sub

        ''' <summary>A StyleController, or a layout control, whose look the control takes where it is an IStyleController.</summary>
        Public Property StyleController As Object
            Get
                Return _styleController
            End Get
            Set(value As Object)
                _styleController = TryCast(value, IStyleController)
                OnPropertiesChanged()
            End Set
        End Property

        Public Property [ReadOnly] As Boolean
            Get
                Return _properties.ReadOnly
            End Get
            Set(value As Boolean)
                _properties.ReadOnly = value
            End Set
        End Property

        Public Overrides Property Text As String
            Get
                Return If(EditorControl Is Nothing, MyBase.Text, EditorControl.Text)
            End Get
            Set(value As String)
                If EditorControl Is Nothing Then MyBase.Text = value Else EditorControl.Text = value
            End Set
        End Property

        Public Shadows Property TabStop As Boolean
            Get
                Return If(EditorControl Is Nothing, MyBase.TabStop, EditorControl.TabStop)
            End Get
            Set(value As Boolean)
                If EditorControl Is Nothing Then MyBase.TabStop = value Else EditorControl.TabStop = value
            End Set
        End Property

        Public Property EnterMoveNextControl As Boolean
        Public Property AutoSizeInLayoutControl As Boolean

        ''' <summary>The size the hosted control would take for its content.</summary>
        Public Function CalcBestSize() As Size
            If EditorControl Is Nothing Then Return Size
            Dim s = EditorControl.GetPreferredSize(Size.Empty)
            Return New Size(Math.Max(s.Width, 10), Math.Max(s.Height, 10))
        End Function
        Public ReadOnly Property LookAndFeel As UserLookAndFeel
            Get
                Return _properties.LookAndFeel
            End Get
        End Property
        Public Property ToolTip As String

        ''' <summary>A colour set on the editor is put on the hosted control too.</summary>
        Public Shadows Property BackColor As Color
            Get
                Return MyBase.BackColor
            End Get
            Set(value As Color)
                MyBase.BackColor = value
                If EditorControl IsNot Nothing AndAlso value <> Color.Transparent Then EditorControl.BackColor = value
            End Set
        End Property

        ''' <summary>The hosted control takes the editor's context menu.</summary>
        Protected Overrides Sub OnContextMenuStripChanged(e As EventArgs)
            MyBase.OnContextMenuStripChanged(e)
            If EditorControl IsNot Nothing Then EditorControl.ContextMenuStrip = ContextMenuStrip
        End Sub

        Protected Overrides Sub OnGotFocus(e As EventArgs)
            MyBase.OnGotFocus(e)
            If EditorControl IsNot Nothing AndAlso EditorControl.CanFocus Then EditorControl.Focus()
        End Sub

        Public Overrides ReadOnly Property Focused As Boolean
            Get
                Return MyBase.Focused OrElse ContainsFocus
            End Get
        End Property
    End Class

    ''' <summary>What an editor can take its common look from: a style controller or a layout control.</summary>
    Public Interface IStyleController
        ReadOnly Property Appearance As DevExpress.Utils.AppearanceObject
    End Interface

    ''' <summary>Common look of the editors that name it; its appearance is put on each of them.</summary>
    Public Class StyleController
        Inherits Component
        Implements ISupportInitialize, IStyleController

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

        Public Sub New()
        End Sub
        Public Sub New(container As IContainer)
            container?.Add(Me)
        End Sub

        Public ReadOnly Property Appearance As New DevExpress.Utils.AppearanceObject Implements IStyleController.Appearance
        Public ReadOnly Property AppearanceDisabled As New DevExpress.Utils.AppearanceObject
        Public ReadOnly Property AppearanceFocused As New DevExpress.Utils.AppearanceObject
        Public ReadOnly Property AppearanceReadOnly As New DevExpress.Utils.AppearanceObject
        Public ReadOnly Property AppearanceDropDown As New DevExpress.Utils.AppearanceObject
        Public ReadOnly Property LookAndFeel As New UserLookAndFeel
        Public Property BorderStyle As DevExpress.XtraEditors.Controls.BorderStyles
        Public Property ButtonsStyle As DevExpress.XtraEditors.Controls.BorderStyles
    End Class

End Namespace
