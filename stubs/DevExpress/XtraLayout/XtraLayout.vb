' Stand-in for the DevExpress WinForms library: the layout control. It places each item's control at the
' item's place (or, for items added in code, one under the other) and paints the item's caption beside or above it.
' It holds only what TouchFNB calls; it is not the vendor's code.
Imports System.Collections.ObjectModel
Imports DevExpress.Utils
Imports DevExpress.XtraLayout.Utils

Namespace DevExpress.XtraLayout.Utils

    Public Enum LayoutVisibility
        Always
        Never
        OnlyInCustomization
        OnlyInRuntime
    End Enum

    ''' <summary>Item padding, given as left, right, top, bottom.</summary>
    Public Structure Padding
        Public Sub New(all As Integer)
            Me.New(all, all, all, all)
        End Sub
        Public Sub New(left As Integer, right As Integer, top As Integer, bottom As Integer)
            Me.Left = left
            Me.Right = right
            Me.Top = top
            Me.Bottom = bottom
        End Sub
        Public Property Left As Integer
        Public Property Right As Integer
        Public Property Top As Integer
        Public Property Bottom As Integer
    End Structure
End Namespace

Namespace DevExpress.XtraLayout

    Public Enum SizeConstraintsType
        [Default]
        SupportHorzAlignment
        Custom
    End Enum

    Public Enum TextAlignModeItem
        UseParentOptions
        AutoSize
        CustomSize
    End Enum

    Public Enum TextAlignModeGroup
        UseParentOptions
        AlignLocal
        AlignWithChildren
        AutoSize
        CustomSize
    End Enum

    Public Class OptionsToolTip
        Public Property ToolTip As String = ""
        Public Property ToolTipTitle As String = ""
    End Class

    Public Class OptionsPrintItem
        Public ReadOnly Property AppearanceItem As New AppearanceObject
    End Class

    Public Class OptionsItemText
        Public Property TextAlignMode As TextAlignModeGroup
        Public Property TextToControlDistance As Integer = 5
    End Class

    Public Class OptionsTableLayoutItem
        Public Property ColumnIndex As Integer
        Public Property RowIndex As Integer
        Public Property ColumnSpan As Integer = 1
        Public Property RowSpan As Integer = 1
    End Class

    Public Class CaptionImageOptions
        Public Property Image As Image
    End Class

    ''' <summary>A place in a layout: its bounds (relative to its group), caption and visibility.</summary>
    Public MustInherit Class BaseLayoutItem
        Inherits Component

        Implements ISupportInitialize

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

        Private _text As String = ""
        Private _visibility As LayoutVisibility = LayoutVisibility.Always
        Friend Parent As LayoutControlGroup
        Friend AutoPlaced As Boolean

        Public Property Name As String = ""
        Public Property CustomizationFormText As String = ""
        Public Property Location As Point
        Public Property Size As Size
        Public Property MinSize As Size
        Public Property MaxSize As Size
        Public Property TextSize As Size
        Public Property TextVisible As Boolean = True
        Public Property TextLocation As Locations = Locations.Default
        Public Property TextAlignMode As TextAlignModeItem
        Public Property TextToControlDistance As Integer = 5
        Public Property Padding As Padding = New Padding(2)
        Public Property SizeConstraintsType As SizeConstraintsType
        Public Property AllowHotTrack As Boolean = True
        Public Property StartNewLine As Boolean
        Public ReadOnly Property AppearanceItemCaption As New AppearanceObject
        ''' <summary>
        ''' The tooltip text and title are only stored; this stub shows no tooltip when the pointer
        ''' rests on the item, whereas DevExpress shows one for the item.
        ''' </summary>
        Public ReadOnly Property OptionsToolTip As New OptionsToolTip
        Public ReadOnly Property OptionsPrint As New OptionsPrintItem

        Public Property Text As String
            Get
                Return _text
            End Get
            Set(value As String)
                _text = value
                Owner?.PerformLayout()
            End Set
        End Property

        Public Property Visibility As LayoutVisibility
            Get
                Return _visibility
            End Get
            Set(value As LayoutVisibility)
                _visibility = value
                Owner?.PerformLayout()
            End Set
        End Property

        Public ReadOnly Property Visible As Boolean
            Get
                Return _visibility <> LayoutVisibility.Never AndAlso _visibility <> LayoutVisibility.OnlyInCustomization
            End Get
        End Property

        ''' <summary>The layout control the item belongs to, through its groups.</summary>
        Friend Overridable ReadOnly Property Owner As LayoutControl
            Get
                Return Parent?.Owner
            End Get
        End Property
    End Class

    Public Class LayoutControlItem
        Inherits BaseLayoutItem

        Private _control As Control

        Public Property ControlAlignment As ContentAlignment = ContentAlignment.MiddleCenter
        Public Property ContentHorzAlignment As HorzAlignment
        Public Property ContentVertAlignment As VertAlignment
        Public Property FillControlToClientArea As Boolean = True
        Public Property TrimClientAreaToControl As Boolean = True
        Public Property HighlightFocusedItem As DefaultBoolean = DefaultBoolean.Default
        Public ReadOnly Property OptionsTableLayoutItem As New OptionsTableLayoutItem

        ''' <summary>The control the item places; it is put into the layout control when the item belongs to one.</summary>
        Public Property Control As Control
            Get
                Return _control
            End Get
            Set(value As Control)
                _control = value
                Dim lc = Owner
                If lc IsNot Nothing AndAlso value IsNot Nothing AndAlso value.Parent IsNot lc Then lc.Controls.Add(value)
                lc?.PerformLayout()
            End Set
        End Property

        Public Sub Focus()
            _control?.Focus()
        End Sub
    End Class

    Public Class EmptySpaceItem
        Inherits BaseLayoutItem
    End Class

    Public Class SimpleLabelItem
        Inherits BaseLayoutItem
    End Class

    Public Class LayoutItemCollection
        Inherits Collection(Of BaseLayoutItem)
        Private ReadOnly _group As LayoutControlGroup
        Friend Sub New(group As LayoutControlGroup)
            _group = group
        End Sub
        Public Sub AddRange(items As BaseLayoutItem())
            For Each i In items
                Add(i)
            Next
        End Sub
        Protected Overrides Sub InsertItem(index As Integer, item As BaseLayoutItem)
            item.Parent = _group
            MyBase.InsertItem(index, item)
            Dim lci = TryCast(item, LayoutControlItem)
            Dim lc = _group.Owner
            If lc IsNot Nothing AndAlso lci?.Control IsNot Nothing AndAlso lci.Control.Parent IsNot lc Then lc.Controls.Add(lci.Control)
            lc?.PerformLayout()
        End Sub
    End Class

    Public Class LayoutControlGroup
        Inherits BaseLayoutItem

        Friend LayoutOwner As LayoutControl

        Public Sub New()
            Items = New LayoutItemCollection(Me)
        End Sub

        Public ReadOnly Property Items As LayoutItemCollection
        Public ReadOnly Property AppearanceGroup As New AppearanceObject
        ''' <summary>
        ''' The group caption image is only stored: the frame painting in OnPaint draws the group
        ''' text alone, while DevExpress draws this image in the group's header.
        ''' </summary>
        Public ReadOnly Property CaptionImageOptions As New CaptionImageOptions
        Public ReadOnly Property OptionsItemText As New OptionsItemText
        Public Property EnableIndentsWithoutBorders As DefaultBoolean = DefaultBoolean.Default
        ''' <summary>
        ''' The expand button is only stored and never drawn, and groups cannot be collapsed in this
        ''' stub; in DevExpress, setting this shows an expand/collapse button in the group header.
        ''' </summary>
        Public Property ExpandButtonVisible As Boolean
        Public Property ExpandOnDoubleClick As Boolean
        Public Property GroupBordersVisible As Boolean = True
        Public Property HeaderButtonsLocation As GroupElementLocation

        Friend Overrides ReadOnly Property Owner As LayoutControl
            Get
                Return If(LayoutOwner, Parent?.Owner)
            End Get
        End Property

        ''' <summary>Adds an item under the group's others; its control comes when it is set.</summary>
        Public Function AddItem() As LayoutControlItem
            Dim item As New LayoutControlItem With {.AutoPlaced = True}
            Items.Add(item)
            Return item
        End Function

        ''' <summary>Takes all items out of the group, with their controls and captions; disposing them when asked.</summary>
        Public Sub Clear(disposeItems As Boolean)
            Dim lc = Owner
            For Each item In Items.ToList()
                Dim lci = TryCast(item, LayoutControlItem)
                If lci?.Control IsNot Nothing Then
                    lc?.Controls.Remove(lci.Control)
                    If disposeItems Then lci.Control.Dispose()
                End If
                If disposeItems Then item.Dispose()
            Next
            Items.Clear()
            lc?.PerformLayout()
        End Sub

        Public Sub BeginUpdate()
            Owner?.SuspendLayout()
        End Sub

        Public Sub EndUpdate()
            Dim lc = Owner
            If lc Is Nothing Then Return
            lc.ResumeLayout(False)
            lc.PerformLayout()
        End Sub
    End Class

    Public Class OptionsCustomizationForm
        Public Property DesignTimeCustomizationFormPositionAndSize As Rectangle
    End Class

    Public Class LayoutOptionsView
        ''' <summary>
        ''' Read-only mode is only stored here and leaves the placed controls editable, whereas in
        ''' DevExpress it puts the layout's editors into read-only mode.
        ''' </summary>
        Public Property IsReadOnly As DefaultBoolean = DefaultBoolean.Default
    End Class

    ''' <summary>A panel that places its items' controls and captions.</summary>
    Public Class LayoutControl
        Inherits Panel

        Implements ISupportInitialize

        ''' <summary>
        ''' This does nothing in the stub, and so does EndInit, so controls lay out on each change
        ''' during setup; DevExpress instead holds back layout between BeginInit and EndInit and
        ''' arranges everything once at EndInit.
        ''' </summary>
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

        Private _root As LayoutControlGroup
        Private ReadOnly _captions As New List(Of Tuple(Of String, Font, Color, Rectangle))
        Private ReadOnly _frames As New List(Of Tuple(Of String, Rectangle))
        Private Const GroupMargin As Integer = 12

        ''' <summary>A layout taller or wider than the control scrolls.</summary>
        Public Sub New()
            Root = New LayoutControlGroup With {.Name = "Root"}
            AutoScroll = True
        End Sub

        Public ReadOnly Property OptionsCustomizationForm As New OptionsCustomizationForm
        Public ReadOnly Property OptionsView As New LayoutOptionsView

        Public Property Root As LayoutControlGroup
            Get
                Return _root
            End Get
            Set(value As LayoutControlGroup)
                _root = value
                If value IsNot Nothing Then value.LayoutOwner = Me
                PerformLayout()
            End Set
        End Property

        ''' <summary>Adds an item under the others; its control comes when it is set.</summary>
        Public Function AddItem() As LayoutControlItem
            Dim item As New LayoutControlItem With {.AutoPlaced = True}
            Root.Items.Add(item)
            Return item
        End Function

        Public Function AddItem(item As BaseLayoutItem) As BaseLayoutItem
            If item.Size.IsEmpty Then item.AutoPlaced = True
            Root.Items.Add(item)
            Return item
        End Function

        Public Function AddItem(text As String, control As Control) As LayoutControlItem
            Dim item = AddItem()
            item.Text = text
            item.Control = control
            Return item
        End Function

        ''' <summary>The control with this name among the layout's controls, or Nothing.</summary>
        Public Function GetControlByName(name As String) As Control
            Dim found = Controls.Find(name, True)
            Return If(found.Length > 0, found(0), Nothing)
        End Function

        Protected Overrides Sub OnLayout(levent As LayoutEventArgs)
            MyBase.OnLayout(levent)
            If _root Is Nothing Then Return
            _captions.Clear()
            _frames.Clear()
            Dim entries = AllItems(_root, Point.Empty).ToList()
            Dim nextTop = entries.Where(Function(x) Not x.Item1.AutoPlaced).Select(Function(x) x.Item2.Bottom).Concat(_frames.Select(Function(f) f.Item2.Bottom)).DefaultIfEmpty(0).Max()
            For Each entry In entries
                Dim item = entry.Item1
                Dim bounds = entry.Item2
                If item.AutoPlaced Then
                    Dim h = AutoHeight(item)
                    bounds = New Rectangle(0, nextTop, ClientSize.Width, h)
                    If item.Visible Then nextTop += h
                End If
                Place(item, bounds)
            Next
            Invalidate()
        End Sub

        Private Iterator Function AllItems(group As LayoutControlGroup, offset As Point) As IEnumerable(Of Tuple(Of BaseLayoutItem, Rectangle))
            For Each item In group.Items
                Dim r As New Rectangle(New Point(offset.X + item.Location.X, offset.Y + item.Location.Y), item.Size)
                Dim g = TryCast(item, LayoutControlGroup)
                If g IsNot Nothing Then
                    If g.Visible Then
                        Dim inner = r.Location
                        If g.GroupBordersVisible Then
                            ' A framed group keeps a margin and a caption band above its items.
                            _frames.Add(Tuple.Create(If(g.TextVisible, g.Text, ""), r))
                            inner.Offset(GroupMargin, Font.Height + 2 * GroupMargin - 4)
                        End If
                        For Each x In AllItems(g, inner)
                            Yield x
                        Next
                    End If
                Else
                    Yield Tuple.Create(item, r)
                End If
            Next
        End Function

        Private Function AutoHeight(item As BaseLayoutItem) As Integer
            Dim lci = TryCast(item, LayoutControlItem)
            Dim h = If(lci?.Control IsNot Nothing, Math.Max(lci.Control.Height, lci.Control.PreferredSize.Height), 20)
            If item.TextLocation = Locations.Top AndAlso item.TextVisible Then h += CaptionFont(item).Height
            Return Math.Max(h, CaptionFont(item).Height) + item.Padding.Top + item.Padding.Bottom
        End Function

        Private Function CaptionFont(item As BaseLayoutItem) As Font
            Return If(item.AppearanceItemCaption.Font, Font)
        End Function

        ''' <summary>Puts the caption and the control of an item inside its bounds.</summary>
        Private Sub Place(item As BaseLayoutItem, bounds As Rectangle)
            Dim p = item.Padding
            Dim area As New Rectangle(bounds.X + p.Left, bounds.Y + p.Top, Math.Max(0, bounds.Width - p.Left - p.Right), Math.Max(0, bounds.Height - p.Top - p.Bottom))
            Dim lci = TryCast(item, LayoutControlItem)
            Dim font = CaptionFont(item)
            Dim color = If(item.AppearanceItemCaption.ForeColor.IsEmpty, ForeColor, item.AppearanceItemCaption.ForeColor)
            If TypeOf item Is SimpleLabelItem Then
                If item.Visible AndAlso Not String.IsNullOrEmpty(item.Text) Then _captions.Add(Tuple.Create(item.Text, font, color, area))
                Return
            End If
            If lci Is Nothing OrElse lci.Control Is Nothing Then Return
            lci.Control.Visible = item.Visible
            If Not item.Visible Then Return
            Dim controlArea = area
            If item.TextVisible AndAlso Not String.IsNullOrEmpty(item.Text) Then
                Dim textSize = TextRenderer.MeasureText(item.Text, font)
                ' Only Top is told apart here: every other TextLocation, including Bottom and
                ' Right, puts the caption on the left. DevExpress draws the caption below or to
                ' the right of the control for those values.
                If item.TextLocation = Locations.Top Then
                    _captions.Add(Tuple.Create(item.Text, font, color, New Rectangle(area.X, area.Y, area.Width, textSize.Height)))
                    controlArea = New Rectangle(area.X, area.Y + textSize.Height + 2, area.Width, Math.Max(0, area.Height - textSize.Height - 2))
                Else
                    Dim w = If(item.TextAlignMode <> TextAlignModeItem.AutoSize AndAlso item.TextSize.Width > 0, item.TextSize.Width, textSize.Width)
                    _captions.Add(Tuple.Create(item.Text, font, color, New Rectangle(area.X, area.Y, w, area.Height)))
                    Dim gap = w + item.TextToControlDistance
                    controlArea = New Rectangle(area.X + gap, area.Y, Math.Max(0, area.Width - gap), area.Height)
                End If
            End If
            controlArea.Offset(AutoScrollPosition)
            lci.Control.Bounds = controlArea
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            e.Graphics.TranslateTransform(AutoScrollPosition.X, AutoScrollPosition.Y)
            For Each f In _frames
                Dim r = f.Item2
                e.Graphics.DrawRectangle(SystemPens.ControlDark, r.X + 1, r.Y + 1, r.Width - 3, r.Height - 3)
                TextRenderer.DrawText(e.Graphics, f.Item1, Font, New Rectangle(r.X + GroupMargin \ 2, r.Y + 4, r.Width - GroupMargin, Font.Height + 4), ForeColor, TextFormatFlags.Left)
            Next
            For Each c In _captions
                TextRenderer.DrawText(e.Graphics, c.Item1, c.Item2, c.Item4, c.Item3, TextFormatFlags.Left Or TextFormatFlags.VerticalCenter Or TextFormatFlags.WordBreak)
            Next
        End Sub
    End Class
End Namespace
