' Stand-in for the DevExpress WinForms library (not the vendor's code): table panel, progress panel, splash overlay,
' badge, behavior manager, rich text editor, and the record navigator's types.
Imports System.Collections.ObjectModel
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.LookAndFeel

Namespace DevExpress.Utils.Layout

    Public Enum TablePanelEntityStyle
        Absolute
        Relative
        AutoSize
    End Enum

    Public Class TablePanelColumn
        Public Sub New(style As TablePanelEntityStyle, width As Single)
            Me.Style = style : Me.Width = width
        End Sub
        Public Property Style As TablePanelEntityStyle
        Public Property Width As Single
        ''' <summary>
        ''' Stored only: ApplyColumns lays out hidden columns as well. In DevExpress a column whose
        ''' Visible is False takes no space.
        ''' </summary>
        Public Property Visible As Boolean = True
    End Class

    Public Class TablePanelRow
        Public Sub New(style As TablePanelEntityStyle, height As Single)
            Me.Style = style : Me.Height = height
        End Sub
        Public Property Style As TablePanelEntityStyle
        Public Property Height As Single
        ''' <summary>
        ''' Stored only, as with columns: ApplyRows gives rows whose Visible is False their full
        ''' height.
        ''' </summary>
        Public Property Visible As Boolean = True
    End Class

    Public Class TablePanelEntityCollection(Of T)
        Inherits Collection(Of T)
        Friend Changed As Action
        Public Sub AddRange(entities As T())
            For Each e In entities
                Items.Add(e)
            Next
            Changed?.Invoke()
        End Sub
        Protected Overrides Sub InsertItem(index As Integer, item As T)
            MyBase.InsertItem(index, item)
            Changed?.Invoke()
        End Sub
    End Class

    ''' <summary>Table of cells on TableLayoutPanel; relative sizes become percent styles.</summary>
    Public Class TablePanel
        Inherits TableLayoutPanel
        Implements ISupportInitialize

        Public Sub New()
            Columns.Changed = AddressOf ApplyColumns
            Rows.Changed = AddressOf ApplyRows
            AddHandler Appearance.Changed, Sub() Appearance.ApplyTo(Me)
        End Sub

        Public ReadOnly Property Columns As New TablePanelEntityCollection(Of TablePanelColumn)
        Public ReadOnly Property Rows As New TablePanelEntityCollection(Of TablePanelRow)
        Public Shadows ReadOnly Property Appearance As New AppearanceObject
        Public ReadOnly Property LookAndFeel As New UserLookAndFeel

        Private Shared Function ToSizeType(style As TablePanelEntityStyle) As SizeType
            Select Case style
                Case TablePanelEntityStyle.Absolute : Return SizeType.Absolute
                Case TablePanelEntityStyle.AutoSize : Return SizeType.AutoSize
                Case Else : Return SizeType.Percent
            End Select
        End Function

        Private Sub ApplyColumns()
            ColumnStyles.Clear()
            For Each c In Columns
                ColumnStyles.Add(New ColumnStyle(ToSizeType(c.Style), c.Width))
            Next
            ColumnCount = Math.Max(1, Columns.Count)
        End Sub

        Private Sub ApplyRows()
            RowStyles.Clear()
            For Each r In Rows
                RowStyles.Add(New RowStyle(ToSizeType(r.Style), r.Height))
            Next
            RowCount = Math.Max(1, Rows.Count)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace

Namespace DevExpress.Utils.Behaviors

    ''' <summary>Holds behaviors attached in the designer; none are used, so it keeps nothing.</summary>
    Public Class BehaviorManager
        Inherits Component
        Implements ISupportInitialize

        Public Sub New()
        End Sub
        Public Sub New(container As IContainer)
            container?.Add(Me)
        End Sub
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace

Namespace DevExpress.Utils.VisualEffects

    Public Class BadgeProperties
        Friend Owner As Badge
        Private _text As String = ""
        Public Property Location As ContentAlignment? = ContentAlignment.TopRight
        Public Property Text As String
            Get
                Return _text
            End Get
            Set(value As String)
                _text = If(value, "") : Owner?.Refresh()
            End Set
        End Property
    End Class

    ''' <summary>A small red count shown at a corner of its target control.</summary>
    Public Class Badge
        Private _visible As Boolean = True
        Private _label As Label

        Public Sub New()
            Properties = New BadgeProperties With {.Owner = Me}
        End Sub

        Public ReadOnly Property Properties As BadgeProperties
        Public Property TargetElement As Control

        Public Property Visible As Boolean
            Get
                Return _visible
            End Get
            Set(value As Boolean)
                _visible = value : Refresh()
            End Set
        End Property

        ''' <summary>
        ''' The badge is a real Label added to the target's parent, not drawn on an adorner layer as
        ''' in DevExpress. It appears only once the target has a parent control.
        ''' </summary>
        Friend Sub Refresh()
            If TargetElement Is Nothing OrElse TargetElement.Parent Is Nothing Then Return
            If _label Is Nothing Then
                _label = New Label With {.AutoSize = True, .BackColor = Color.Red, .ForeColor = Color.White, .Padding = New Padding(3, 1, 3, 1)}
                TargetElement.Parent.Controls.Add(_label)
            End If
            _label.Text = Properties.Text
            Dim t = TargetElement.Bounds
            Dim right = (Properties.Location.GetValueOrDefault(ContentAlignment.TopRight) And (ContentAlignment.TopRight Or ContentAlignment.MiddleRight Or ContentAlignment.BottomRight)) <> 0
            _label.Location = New Point(If(right, t.Right - _label.PreferredWidth \ 2, t.Left - _label.PreferredWidth \ 2), t.Top - _label.PreferredHeight \ 2)
            _label.Visible = _visible AndAlso _label.Text <> ""
            _label.BringToFront()
        End Sub
    End Class

    ''' <summary>Holds the badges of a form.</summary>
    Public Class AdornerUIManager
        Inherits Component
        Implements ISupportInitialize

        Public Sub New()
        End Sub
        Public Sub New(container As IContainer)
            container?.Add(Me)
        End Sub
        ''' <summary>
        ''' Stored only: each Badge places itself when its properties change. In DevExpress a badge
        ''' shows only once it is in this collection.
        ''' </summary>
        Public ReadOnly Property Elements As New Collection(Of Badge)
        Public Property Owner As ContainerControl
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraWaitForm

    ''' <summary>A wait panel: a caption, a description and a running bar.</summary>
    Public Class ProgressPanel
        Inherits Panel
        Private ReadOnly _caption As New Label With {.AutoSize = False, .Dock = DockStyle.Top, .TextAlign = ContentAlignment.BottomLeft}
        Private ReadOnly _description As New Label With {.AutoSize = False, .Dock = DockStyle.Top, .TextAlign = ContentAlignment.TopLeft}
        Private ReadOnly _bar As New ProgressBar With {.Style = ProgressBarStyle.Marquee, .Size = New Size(60, 16)}

        Public Sub New()
            _caption.Text = "Please Wait"
            _description.Text = "Loading ..."
            Dim texts As New Panel With {.Dock = DockStyle.Fill, .Padding = New Padding(_bar.Width + 16, 0, 0, 0), .BackColor = Color.Transparent}
            texts.Controls.Add(_description)
            texts.Controls.Add(_caption)
            Controls.Add(_bar)
            Controls.Add(texts)
            AddHandler Appearance.Changed, Sub() Appearance.ApplyTo(Me)
            AddHandler AppearanceCaption.Changed, Sub() AppearanceCaption.ApplyTo(_caption)
            AddHandler AppearanceDescription.Changed, Sub() AppearanceDescription.ApplyTo(_description)
            AddHandler Resize, Sub()
                                   _caption.Height = ClientSize.Height \ 2
                                   _description.Height = ClientSize.Height \ 2
                                   _bar.Location = New Point(8, (ClientSize.Height - _bar.Height) \ 2)
                               End Sub
        End Sub

        Public Property Caption As String
            Get
                Return _caption.Text
            End Get
            Set(value As String)
                _caption.Text = value
            End Set
        End Property

        Public Property Description As String
            Get
                Return _description.Text
            End Get
            Set(value As String)
                _description.Text = value
            End Set
        End Property

        Public Shadows ReadOnly Property Appearance As New AppearanceObject
        Public ReadOnly Property AppearanceCaption As New AppearanceObject
        Public ReadOnly Property AppearanceDescription As New AppearanceObject
        ''' <summary>
        ''' BorderStyle and the animation, alignment and spacing settings below are stored only, and
        ''' the panel always draws a fixed marquee bar. ShowCaption does not hide the caption here,
        ''' as it does in DevExpress.
        ''' </summary>
        Public Shadows Property BorderStyle As BorderStyles
        Public Property AnimationToTextDistance As Integer
        Public Property BarAnimationElementThickness As Integer
        Public Property CaptionToDescriptionDistance As Integer
        Public Property ContentAlignment As ContentAlignment
        Public Property FrameInterval As Integer
        Public Property LineAnimationElementHeight As Integer
        Public Property RingAnimationDiameter As Integer
        Public Property ShowCaption As Boolean = True
    End Class

End Namespace

Namespace DevExpress.XtraSplashScreen

    Public Interface IOverlaySplashScreenHandle
        Sub Close()
    End Interface

    Public Class OverlayWindowOptions
        ''' <summary>
        ''' Keeps only BackColor and Opacity. The fade, image, painter, animation, skin and input
        ''' arguments are all dropped, so the overlay never fades or shows an image, unlike
        ''' DevExpress.
        ''' </summary>
        Public Sub New(fadeIn As Boolean, fadeOut As Boolean, backColor As Color, foreColor As Color, opacity As Double, image As Image,
                       customPainter As Object, animationType As Object, animationSpeed As Object, animationElementCount As Object,
                       animationElementSize As Size, rotationParameters As Object, imageSize As Object, skinName As Object, disableInput As Boolean)
            Me.BackColor = backColor : Me.Opacity = opacity
        End Sub
        Public Property BackColor As Color
        Public Property Opacity As Double
    End Class

    ''' <summary>Shows a shaded, borderless window over a form while it waits, and closes it again. The shade is drawn over
    ''' a copy of the form as it is on screen, since a window's Opacity needs a compositor that X may lack.</summary>
    Public Class SplashScreenManager
        Inherits Component

        ''' <summary>
        ''' Ignores every argument, so an instance shows no splash form of its own, unlike
        ''' DevExpress. Only the Shared overlay methods below do any work.
        ''' </summary>
        Public Sub New(parentForm As Form, splashFormType As Type, useFadeIn As Boolean, useFadeOut As Boolean)
        End Sub

        Public Property ClosingDelay As Integer

        ''' <summary>Disposes the window: Mono ignores Close on a window that a modal form left disabled.</summary>
        Private Class OverlayHandle
            Implements IOverlaySplashScreenHandle
            Public Window As Form
            Public Sub Close() Implements IOverlaySplashScreenHandle.Close
                If Window IsNot Nothing Then Window.Dispose()
            End Sub
        End Class

        Public Shared Function ShowOverlayForm(owner As Control, options As OverlayWindowOptions) As IOverlaySplashScreenHandle
            Dim top = If(owner Is Nothing, Nothing, owner.FindForm())
            If top Is Nothing Then Return New OverlayHandle
            Dim bounds = top.RectangleToScreen(top.ClientRectangle)
            Dim shade = If(options Is Nothing OrElse options.BackColor.IsEmpty, Color.Black, options.BackColor)
            Dim opacity = If(options Is Nothing OrElse options.Opacity <= 0, 0.5, Math.Min(options.Opacity, 1))
            Dim picture As New Bitmap(Math.Max(bounds.Width, 1), Math.Max(bounds.Height, 1))
            Using g = Graphics.FromImage(picture), b As New SolidBrush(Color.FromArgb(CInt(opacity * 255), shade))
                Dim onScreen = Rectangle.Intersect(bounds, Screen.FromControl(top).Bounds)
                If onScreen.Width > 0 AndAlso onScreen.Height > 0 Then
                    g.CopyFromScreen(onScreen.Location, New Point(onScreen.X - bounds.X, onScreen.Y - bounds.Y), onScreen.Size)
                End If
                g.FillRectangle(b, 0, 0, picture.Width, picture.Height)
            End Using
            Dim w As New Form With {.FormBorderStyle = FormBorderStyle.None, .ShowInTaskbar = False, .StartPosition = FormStartPosition.Manual,
                                    .BackgroundImage = picture, .Bounds = bounds}
            AddHandler w.Disposed, Sub() picture.Dispose()
            w.Show(top)
            Return New OverlayHandle With {.Window = w}
        End Function

        Public Shared Sub CloseOverlayForm(handle As IOverlaySplashScreenHandle)
            handle?.Close()
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraRichEdit

    Public Enum RichEditViewType
        Simple
        Draft
        PrintLayout
    End Enum

    Public Enum DocumentLayoutUnit
        Document
        Twip
        Pixel
    End Enum

    ''' <summary>Rich text editor on RichTextBox; RtfText takes RTF or plain text and can be bound.</summary>
    Public Class RichEditControl
        Inherits RichTextBox

        Public Event RtfTextChanged As EventHandler

        ''' <summary>
        ''' ActiveViewType and LayoutUnit are stored only and change nothing in the underlying
        ''' RichTextBox. In DevExpress they switch the view and the layout units.
        ''' </summary>
        Public Property ActiveViewType As RichEditViewType
        Public Property LayoutUnit As DocumentLayoutUnit

        Public Property RtfText As String
            Get
                Return Rtf
            End Get
            Set(value As String)
                If value IsNot Nothing AndAlso value.TrimStart().StartsWith("{\rtf", StringComparison.Ordinal) Then
                    Rtf = value
                Else
                    Text = If(value, "")
                End If
            End Set
        End Property

        Protected Overrides Sub OnTextChanged(e As EventArgs)
            MyBase.OnTextChanged(e)
            RaiseEvent RtfTextChanged(Me, e)
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraEditors

    Public Enum NavigatorButtonType
        Custom
        First
        PrevPage
        Prev
        [Next]
        NextPage
        Last
        Append
        Remove
        Edit
        EndEdit
        CancelEdit
    End Enum

    Public Enum NavigatorButtonsTextLocation
        None
        Center
        Begin
        [End]
    End Enum

    Public Class NavigatorButton
        Public Sub New(buttonType As NavigatorButtonType)
            Me.ButtonType = buttonType
        End Sub
        Public ReadOnly Property ButtonType As NavigatorButtonType
        ''' <summary>
        ''' Changing Enabled or Visible does nothing on screen until RebuildButtons runs again.
        ''' DevExpress updates its buttons itself.
        ''' </summary>
        Public Property Enabled As Boolean = True
        Public Property Visible As Boolean = True
    End Class

    ''' <summary>The buttons of a record navigator, by kind.</summary>
    Public Class NavigatorButtons
        Public ReadOnly Property First As New NavigatorButton(NavigatorButtonType.First)
        Public ReadOnly Property PrevPage As New NavigatorButton(NavigatorButtonType.PrevPage)
        Public ReadOnly Property Prev As New NavigatorButton(NavigatorButtonType.Prev)
        Public ReadOnly Property [Next] As New NavigatorButton(NavigatorButtonType.Next)
        Public ReadOnly Property NextPage As New NavigatorButton(NavigatorButtonType.NextPage)
        Public ReadOnly Property Last As New NavigatorButton(NavigatorButtonType.Last)
        Public ReadOnly Property Append As New NavigatorButton(NavigatorButtonType.Append)
        Public ReadOnly Property Remove As New NavigatorButton(NavigatorButtonType.Remove)
        Public ReadOnly Property Edit As New NavigatorButton(NavigatorButtonType.Edit)
        Public ReadOnly Property EndEdit As New NavigatorButton(NavigatorButtonType.EndEdit)
        Public ReadOnly Property CancelEdit As New NavigatorButton(NavigatorButtonType.CancelEdit)

        Public Function All() As NavigatorButton()
            Return {First, PrevPage, Prev, [Next], NextPage, Last, Append, Remove, Edit, EndEdit, CancelEdit}
        End Function
    End Class

    Public Class NavigatorButtonClickEventArgs
        Inherits EventArgs
        Public Sub New(button As NavigatorButton)
            Me.Button = button
        End Sub
        Public ReadOnly Property Button As NavigatorButton
        Public Property Handled As Boolean
    End Class

    Public Delegate Sub NavigatorButtonClickEventHandler(sender As Object, e As NavigatorButtonClickEventArgs)

    ''' <summary>A row of plain buttons for a record list; a click raises ButtonClick, then, unless handled, ButtonAction for the list's owner to do the work.</summary>
    Public Class ControlNavigator
        Inherits FlowLayoutPanel

        Public Event ButtonClick As NavigatorButtonClickEventHandler
        Public Event ButtonAction As EventHandler(Of NavigatorButtonClickEventArgs)

        Public Sub New()
            Height = 26
            WrapContents = False
        End Sub

        Public ReadOnly Property Buttons As New NavigatorButtons
        Public Shadows ReadOnly Property Appearance As New AppearanceObject
        ''' <summary>
        ''' TextLocation, the tooltip settings and TextStringFormat are stored only, and every
        ''' button shows the fixed text from ButtonText. In DevExpress these settings shape the
        ''' button captions and tooltips.
        ''' </summary>
        Public Property TextLocation As NavigatorButtonsTextLocation
        Public Property ToolTipIconType As ToolTipIconType
        Public Property AllowHtmlTextInToolTip As DefaultBoolean
        Public Property TextStringFormat As String

        ''' <summary>Makes one plain button for each visible navigator button.</summary>
        Public Sub RebuildButtons()
            Controls.Clear()
            For Each nb In Buttons.All()
                If Not nb.Visible Then Continue For
                Dim b As New Button With {.Text = ButtonText(nb.ButtonType), .Enabled = nb.Enabled, .Tag = nb, .AutoSize = True, .TabStop = False}
                AddHandler b.Click, Sub(s, e) PerformClick(DirectCast(DirectCast(s, Button).Tag, NavigatorButton))
                Controls.Add(b)
            Next
        End Sub

        Private Shared Function ButtonText(t As NavigatorButtonType) As String
            Select Case t
                Case NavigatorButtonType.First : Return "|<"
                Case NavigatorButtonType.PrevPage : Return "<<"
                Case NavigatorButtonType.Prev : Return "<"
                Case NavigatorButtonType.Next : Return ">"
                Case NavigatorButtonType.NextPage : Return ">>"
                Case NavigatorButtonType.Last : Return ">|"
                Case NavigatorButtonType.Append : Return "+"
                Case NavigatorButtonType.Remove : Return "-"
                Case NavigatorButtonType.Edit : Return "Edit"
                Case NavigatorButtonType.EndEdit : Return "OK"
                Case NavigatorButtonType.CancelEdit : Return "Cancel"
                Case Else : Return ""
            End Select
        End Function

        ''' <summary>Raises ButtonClick for a button and, unless a handler set Handled, ButtonAction.</summary>
        Public Sub PerformClick(button As NavigatorButton)
            Dim e As New NavigatorButtonClickEventArgs(button)
            RaiseEvent ButtonClick(Me, e)
            ' When Handled stays False, DevExpress would itself move through or edit the bound
            ' records. This stub only raises ButtonAction and leaves that work to a handler.
            If Not e.Handled Then RaiseEvent ButtonAction(Me, e)
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraEditors.Controls

    ''' <summary>Arguments of an editor's value check: the value, whether it is valid, and the error shown.</summary>
    Public Class BaseContainerValidateEditorEventArgs
        Inherits EventArgs
        Public Sub New(value As Object)
            Me.Value = value
        End Sub
        Public Property Value As Object
        Public Property Valid As Boolean = True
        Public Property ErrorText As String
    End Class

    Public Delegate Sub BaseContainerValidateEditorEventHandler(sender As Object, e As BaseContainerValidateEditorEventArgs)

End Namespace
