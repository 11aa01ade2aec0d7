' Stand-in for the DevExpress WinForms library (not the vendor's code): buttons, labels, panels, forms and
' other plain controls, each built on the matching Windows Forms control.
Imports System.Text.RegularExpressions
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.LookAndFeel

Namespace DevExpress.XtraEditors

    ''' <summary>Image of a button or label.</summary>
    Public Class ImageOptions
        Friend Owner As Control
        Private _image As Image
        Private _align As ImageAlignToText
        Private _location As ImageLocation

        Public Property Image As Image
            Get
                Return _image
            End Get
            Set(value As Image)
                _image = value : Apply()
            End Set
        End Property
        Public Property ImageToTextAlignment As ImageAlignToText
            Get
                Return _align
            End Get
            Set(value As ImageAlignToText)
                _align = value : Apply()
            End Set
        End Property
        Public Property Location As ImageLocation
            Get
                Return _location
            End Get
            Set(value As ImageLocation)
                _location = value : Apply()
            End Set
        End Property
        Public Property AllowGlyphSkinning As DefaultBoolean
        Public Property SvgImage As DevExpress.Utils.Svg.SvgImage
        Public Property ImageIndex As Integer = -1

        ''' <summary>
        ''' SvgImage, ImageIndex and AllowGlyphSkinning are stored but never drawn in this stub,
        ''' unlike DevExpress, which renders an SVG or image-list glyph and can tint it.
        ''' </summary>
        Private Sub Apply()
            Dim b = TryCast(Owner, ButtonBase)
            If b IsNot Nothing Then
                b.Image = _image
                Select Case _align
                    Case ImageAlignToText.LeftTop, ImageAlignToText.LeftCenter, ImageAlignToText.LeftBottom : b.TextImageRelation = TextImageRelation.ImageBeforeText
                    Case ImageAlignToText.RightTop, ImageAlignToText.RightCenter, ImageAlignToText.RightBottom : b.TextImageRelation = TextImageRelation.TextBeforeImage
                    Case ImageAlignToText.TopLeft, ImageAlignToText.TopCenter, ImageAlignToText.TopRight : b.TextImageRelation = TextImageRelation.ImageAboveText
                    Case ImageAlignToText.BottomLeft, ImageAlignToText.BottomCenter, ImageAlignToText.BottomRight : b.TextImageRelation = TextImageRelation.TextAboveImage
                    Case Else : b.TextImageRelation = TextImageRelation.Overlay
                End Select
                b.ImageAlign = ToContentAlignment(_location)
            End If
            Dim l = TryCast(Owner, Label)
            If l IsNot Nothing Then
                l.Image = _image
                ' A label keeps only two placements here: None centres the image and every other
                ' alignment puts it middle left, whereas DevExpress places it by the exact
                ' ImageAlignToText value.
                l.ImageAlign = If(_align = ImageAlignToText.None, ContentAlignment.MiddleCenter, ContentAlignment.MiddleLeft)
            End If
        End Sub

        Private Shared Function ToContentAlignment(location As ImageLocation) As ContentAlignment
            Select Case location
                Case ImageLocation.TopLeft : Return ContentAlignment.TopLeft
                Case ImageLocation.TopCenter : Return ContentAlignment.TopCenter
                Case ImageLocation.TopRight : Return ContentAlignment.TopRight
                Case ImageLocation.MiddleLeft : Return ContentAlignment.MiddleLeft
                Case ImageLocation.MiddleRight : Return ContentAlignment.MiddleRight
                Case ImageLocation.BottomLeft : Return ContentAlignment.BottomLeft
                Case ImageLocation.BottomCenter : Return ContentAlignment.BottomCenter
                Case ImageLocation.BottomRight : Return ContentAlignment.BottomRight
                Case Else : Return ContentAlignment.MiddleCenter
            End Select
        End Function
    End Class

    ''' <summary>Push button on Button; Appearance gives its colours, font and text alignment.</summary>
    Public Class SimpleButton
        Inherits Button
        Private _styleController As IStyleController
        Private _allowFocus As Boolean = True

        Public Sub New()
            ImageOptions = New ImageOptions With {.Owner = Me}
            AddHandler Appearance.Changed, Sub() ApplyAppearance()
        End Sub

        Public Shadows ReadOnly Property Appearance As New AppearanceObject
        Public ReadOnly Property AppearanceHovered As New AppearanceObject
        Public ReadOnly Property AppearancePressed As New AppearanceObject
        Public ReadOnly Property AppearanceDisabled As New AppearanceObject
        Public ReadOnly Property ImageOptions As ImageOptions
        Public ReadOnly Property LookAndFeel As New UserLookAndFeel
        Public Property PaintStyle As PaintStyles
        Public Property ButtonStyle As BorderStyles
        Public Property ShowFocusRectangle As DefaultBoolean
        Public Property ToolTip As String
        Public Property ToolTipTitle As String
        Public Property ToolTipIconType As ToolTipIconType
        Public Property SuperTip As SuperToolTip

        Public Shadows Property Image As Image
            Get
                Return ImageOptions.Image
            End Get
            Set(value As Image)
                ImageOptions.Image = value
            End Set
        End Property

        Public Property AllowFocus As Boolean
            Get
                Return _allowFocus
            End Get
            Set(value As Boolean)
                _allowFocus = value
                SetStyle(ControlStyles.Selectable, value)
                MyBase.TabStop = value
            End Set
        End Property

        ''' <summary>A StyleController, or a layout control, whose look the control takes where it is an IStyleController.</summary>
        Public Property StyleController As Object
            Get
                Return _styleController
            End Get
            Set(value As Object)
                _styleController = TryCast(value, IStyleController) : ApplyAppearance()
            End Set
        End Property

        Protected Overrides Sub OnCreateControl()
            MyBase.OnCreateControl()
            ApplyAppearance()
        End Sub

        ''' <summary>
        ''' Only Appearance and a style controller's Appearance reach the button in this stub;
        ''' AppearanceHovered, AppearancePressed, AppearanceDisabled, LookAndFeel and the tooltip
        ''' properties are stored but never used, unlike DevExpress, which applies them for those
        ''' states and shows the tooltip.
        ''' </summary>
        Private Sub ApplyAppearance()
            _styleController?.Appearance.ApplyTo(Me)
            Appearance.ApplyTo(Me)
            If Not Appearance.BackColor.IsEmpty Then UseVisualStyleBackColor = False
            TextAlign = Appearance.TextOptions.ToContentAlignment(ContentAlignment.MiddleCenter)
        End Sub

        Protected Overrides ReadOnly Property ShowFocusCues As Boolean
            Get
                Return ShowFocusRectangle <> DefaultBoolean.False AndAlso MyBase.ShowFocusCues
            End Get
        End Property
    End Class

    ''' <summary>Text label on Label; Appearance gives its colours, font and alignment.</summary>
    Public Class LabelControl
        Inherits Label
        Private _autoSizeMode As LabelAutoSizeMode
        Private _styleController As IStyleController

        Public Sub New()
            ImageOptions = New ImageOptions With {.Owner = Me}
            MyBase.AutoSize = True
            AddHandler Appearance.Changed, Sub() ApplyAppearance()
        End Sub

        Public Shadows ReadOnly Property Appearance As New AppearanceObject
        Public ReadOnly Property AppearanceHovered As New AppearanceObject
        Public ReadOnly Property AppearanceDisabled As New AppearanceObject
        Public ReadOnly Property ImageOptions As ImageOptions
        Public ReadOnly Property LookAndFeel As New UserLookAndFeel
        Public Property ImageAlignToText As ImageAlignToText
        Public Property LineLocation As LineLocation
        Public Property ToolTip As String

        Public Shadows Property AutoSizeMode As LabelAutoSizeMode
            Get
                Return _autoSizeMode
            End Get
            Set(value As LabelAutoSizeMode)
                _autoSizeMode = value
                ' Vertical and None turn AutoSize off here, so the label neither wraps nor grows
                ' in height, unlike DevExpress, where Vertical wraps the text to the width and
                ' fits the height.
                MyBase.AutoSize = value = LabelAutoSizeMode.Default OrElse value = LabelAutoSizeMode.Horizontal
            End Set
        End Property

        ''' <summary>A StyleController, or a layout control, whose look the control takes where it is an IStyleController.</summary>
        Public Property StyleController As Object
            Get
                Return _styleController
            End Get
            Set(value As Object)
                _styleController = TryCast(value, IStyleController) : ApplyAppearance()
            End Set
        End Property

        Protected Overrides Sub OnCreateControl()
            MyBase.OnCreateControl()
            ApplyAppearance()
        End Sub

        Private Sub ApplyAppearance()
            _styleController?.Appearance.ApplyTo(Me)
            Appearance.ApplyTo(Me)
            TextAlign = Appearance.TextOptions.ToContentAlignment(ContentAlignment.TopLeft)
        End Sub
    End Class

    Public Class HyperlinkLabelControl
        Inherits LabelControl
        ''' <summary>
        ''' Only colour and cursor change in this stub; link tags in the text are not parsed and no
        ''' hyperlink click is raised, unlike DevExpress.
        ''' </summary>
        Public Sub New()
            ForeColor = Color.Blue
            Cursor = Cursors.Hand
        End Sub
    End Class

    ''' <summary>Panel on Panel; Appearance.BackColor gives its colour and ContentImage its background image.</summary>
    Public Class PanelControl
        Inherits Panel
        Implements ISupportInitialize
        Private _borderStyle As BorderStyles

        Public Sub New()
            MyBase.BorderStyle = Windows.Forms.BorderStyle.FixedSingle
            AddHandler Appearance.Changed, Sub() Appearance.ApplyTo(Me)
        End Sub

        Public Shadows ReadOnly Property Appearance As New AppearanceObject
        Public ReadOnly Property LookAndFeel As New UserLookAndFeel
        Public Property AllowTouchScroll As Boolean

        Public Shadows Property BorderStyle As BorderStyles
            Get
                Return _borderStyle
            End Get
            Set(value As BorderStyles)
                _borderStyle = value
                ' Only NoBorder differs here: Default, Simple, Flat, Style3D and every other style
                ' all give the same single-line frame, whereas DevExpress draws each style
                ' differently.
                MyBase.BorderStyle = If(value = BorderStyles.NoBorder, Windows.Forms.BorderStyle.None, Windows.Forms.BorderStyle.FixedSingle)
            End Set
        End Property

        Public Property ContentImage As Image
            Get
                Return BackgroundImage
            End Get
            Set(value As Image)
                BackgroundImage = value
            End Set
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ''' <summary>Captioned group on GroupBox; ShowCaption hides or shows its text.</summary>
    Public Class GroupControl
        Inherits GroupBox
        Implements ISupportInitialize
        Private _showCaption As Boolean = True
        Private _caption As String = ""

        Public Sub New()
            ' Of Appearance only a non-empty BackColor is copied here, so its font and fore colour
            ' never reach the group, unlike DevExpress.
            AddHandler Appearance.Changed, Sub() If Not Appearance.BackColor.IsEmpty Then BackColor = Appearance.BackColor
        End Sub

        Public Shadows ReadOnly Property Appearance As New AppearanceObject
        Public ReadOnly Property AppearanceCaption As New AppearanceObject
        Public ReadOnly Property LookAndFeel As New UserLookAndFeel
        ''' <summary>
        ''' Stored only: the group box draws its own frame whatever is set, and AppearanceCaption is
        ''' never applied either, unlike DevExpress.
        ''' </summary>
        Public Property BorderStyle As BorderStyles

        Public Property ShowCaption As Boolean
            Get
                Return _showCaption
            End Get
            Set(value As Boolean)
                _showCaption = value
                MyBase.Text = If(value, _caption, "")
            End Set
        End Property

        Public Overrides Property Text As String
            Get
                Return _caption
            End Get
            Set(value As String)
                _caption = If(value, "")
                MyBase.Text = If(_showCaption, _caption, "")
            End Set
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ''' <summary>Form on Form; the look-and-feel settings are kept.</summary>
    Public Class XtraForm
        Inherits Form

        Public Sub New()
            AddHandler Appearance.Changed, Sub() Appearance.ApplyTo(Me)
        End Sub

        Public ReadOnly Property LookAndFeel As New UserLookAndFeel
        Public ReadOnly Property Appearance As New AppearanceObject

        ''' <summary>The designer's stored background image and layout: the form's own.</summary>
        Public Property BackgroundImageStore As Image
            Get
                Return BackgroundImage
            End Get
            Set(value As Image)
                BackgroundImage = value
            End Set
        End Property
        Public Property BackgroundImageLayoutStore As ImageLayout
            Get
                Return BackgroundImageLayout
            End Get
            Set(value As ImageLayout)
                BackgroundImageLayout = value
            End Set
        End Property
    End Class

    ''' <summary>User control on UserControl; the look-and-feel settings are kept.</summary>
    Public Class XtraUserControl
        Inherits UserControl

        Public Sub New()
            AddHandler Appearance.Changed, Sub() Appearance.ApplyTo(Me)
        End Sub

        Public ReadOnly Property LookAndFeel As New UserLookAndFeel
        Public ReadOnly Property Appearance As New AppearanceObject
    End Class

    ''' <summary>Scrolling container on ScrollableControl.</summary>
    Public Class XtraScrollableControl
        Inherits ScrollableControl
        Public Sub New()
            AutoScroll = True
            AddHandler Appearance.Changed, Sub() Appearance.ApplyTo(Me)
        End Sub
        Public ReadOnly Property LookAndFeel As New UserLookAndFeel
        Public ReadOnly Property Appearance As New AppearanceObject
    End Class

    ''' <summary>A line across the control.</summary>
    Public Class SeparatorControl
        Inherits Control
        Implements ISupportInitialize
        Private _lineColor As Color = SystemColors.ControlDark
        Private _thickness As Integer = 1
        Private _orientation As Orientation = Orientation.Horizontal

        Public Sub New()
            SetStyle(ControlStyles.ResizeRedraw Or ControlStyles.SupportsTransparentBackColor, True)
        End Sub

        Public Property LineColor As Color
            Get
                Return _lineColor
            End Get
            Set(value As Color)
                _lineColor = value : Invalidate()
            End Set
        End Property
        Public Property LineThickness As Integer
            Get
                Return _thickness
            End Get
            Set(value As Integer)
                _thickness = Math.Max(1, value) : Invalidate()
            End Set
        End Property
        Public Property LineOrientation As Orientation
            Get
                Return _orientation
            End Get
            Set(value As Orientation)
                _orientation = value : Invalidate()
            End Set
        End Property
        ''' <summary>
        ''' Stored only: the control keeps whatever size it is given here, unlike DevExpress, where
        ''' AutoSizeMode fits the control to its line.
        ''' </summary>
        Public Property AutoSizeMode As Boolean

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim r = DisplayRectangle
            r = New Rectangle(r.X + Padding.Left, r.Y + Padding.Top, r.Width - Padding.Horizontal, r.Height - Padding.Vertical)
            Using b As New SolidBrush(_lineColor)
                If _orientation = Orientation.Horizontal Then
                    e.Graphics.FillRectangle(b, r.X, r.Y + (r.Height - _thickness) \ 2, r.Width, _thickness)
                Else
                    e.Graphics.FillRectangle(b, r.X + (r.Width - _thickness) \ 2, r.Y, _thickness, r.Height)
                End If
            End Using
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class HtmlTemplate
        Friend Owner As HtmlContentControl
        Private _template As String = ""
        Public Property Template As String
            Get
                Return _template
            End Get
            Set(value As String)
                _template = If(value, "") : Owner?.Invalidate()
            End Set
        End Property
        Public Property Styles As String = ""
    End Class

    ''' <summary>Shows an HTML template's text, with its tags left out.</summary>
    Public Class HtmlContentControl
        Inherits Control
        Implements ISupportInitialize

        Public Sub New()
            HtmlTemplate = New HtmlTemplate With {.Owner = Me}
            SetStyle(ControlStyles.ResizeRedraw Or ControlStyles.OptimizedDoubleBuffer, True)
            AddHandler Appearance.Changed, Sub() Appearance.ApplyTo(Me)
        End Sub

        Public ReadOnly Property HtmlTemplate As HtmlTemplate
        Public ReadOnly Property Appearance As New AppearanceObject

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            ' The template is shown as plain text in this stub: br and closing p, div and heading
            ' tags become line breaks, every other tag is dropped and Styles is ignored, unlike
            ' DevExpress, which lays out the HTML and CSS.
            Dim html = Regex.Replace(HtmlTemplate.Template, "<\s*br\s*/?>|</\s*(p|div|h\d)\s*>", vbCrLf, RegexOptions.IgnoreCase)
            Dim text = Net.WebUtility.HtmlDecode(Regex.Replace(html, "<[^>]*>", ""))
            TextRenderer.DrawText(e.Graphics, text, Font, ClientRectangle, ForeColor, TextFormatFlags.WordBreak Or TextFormatFlags.Left Or TextFormatFlags.Top)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraEditors.Controls

    ''' <summary>Shows one image of Images at a time; a click steps to the next.</summary>
    Public Class ImageSlider
        Inherits PictureBox
        Implements ISupportInitialize
        Private _index As Integer

        Public Sub New()
            SizeMode = PictureBoxSizeMode.Zoom
        End Sub

        Public ReadOnly Property Images As New List(Of Image)
        Public Property LayoutMode As DevExpress.Utils.Drawing.ImageLayoutMode
        Public Property StyleController As Object

        Public Property CurrentImageIndex As Integer
            Get
                Return _index
            End Get
            Set(value As Integer)
                _index = value
                Image = If(value >= 0 AndAlso value < Images.Count, Images(value), Nothing)
            End Set
        End Property

        Protected Overrides Sub OnCreateControl()
            MyBase.OnCreateControl()
            CurrentImageIndex = _index
        End Sub

        Protected Overrides Sub OnClick(e As EventArgs)
            MyBase.OnClick(e)
            ' A click on the image steps to the next one, wrapping at the end (three images: index
            ' 2 goes to 0); this click stepping is the stub's own, while LayoutMode is ignored and
            ' Zoom stays fixed, unlike DevExpress, which honours the layout mode.
            If Images.Count > 0 Then CurrentImageIndex = (_index + 1) Mod Images.Count
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace
