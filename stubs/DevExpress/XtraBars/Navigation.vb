' Stand-in for the DevExpress WinForms library: the tile bar. Each group shows its caption and a button for
' each visible item; a button click raises the item's ItemClick. It holds only what TouchFNB calls; it is not the
' vendor's code.
Imports System.Collections.ObjectModel
Imports DevExpress.XtraEditors

Namespace DevExpress.XtraBars.Navigation

    Public Enum TileBarItemSize
        [Default]
        Medium
        Wide
        Large
    End Enum

    Public Class TileBarDropDownOptions
        Public Property BeakColor As Color
    End Class

    Public Class TileBarItem
        Inherits TileItem
        Public Property ItemSize As TileBarItemSize = TileBarItemSize.Default
        Public ReadOnly Property DropDownOptions As New TileBarDropDownOptions
    End Class

    Public Class TileItemCollection
        Inherits Collection(Of TileItem)
        Private ReadOnly _group As TileBarGroup
        Friend Sub New(group As TileBarGroup)
            _group = group
        End Sub
        ''' <summary>
        ''' Only inserting an item rebuilds the bar here. Removing, replacing or clearing items
        ''' leaves the old buttons until some later change, while DevExpress updates the tile bar on
        ''' removal too.
        ''' </summary>
        Protected Overrides Sub InsertItem(index As Integer, item As TileItem)
            MyBase.InsertItem(index, item)
            AddHandler item.Changed, AddressOf _group.OnChanged
            _group.OnChanged(Me, EventArgs.Empty)
        End Sub
    End Class

    Public Class TileBarGroup
        Inherits Component
        Private _text As String = ""
        Private _visible As Boolean = True
        Friend Owner As TileBar

        Public Sub New()
            Items = New TileItemCollection(Me)
        End Sub

        Public Property Name As String = ""
        Public ReadOnly Property Items As TileItemCollection

        Public Property Text As String
            Get
                Return _text
            End Get
            Set(value As String)
                _text = value
                OnChanged(Me, EventArgs.Empty)
            End Set
        End Property

        Public Property Visible As Boolean
            Get
                Return _visible
            End Get
            Set(value As Boolean)
                _visible = value
                OnChanged(Me, EventArgs.Empty)
            End Set
        End Property

        Friend Sub OnChanged(sender As Object, e As EventArgs)
            Owner?.Rebuild()
        End Sub
    End Class

    Public Class TileBarGroupCollection
        Inherits Collection(Of TileBarGroup)
        Private ReadOnly _bar As TileBar
        Friend Sub New(bar As TileBar)
            _bar = bar
        End Sub
        ''' <summary>
        ''' As with items, only inserting a group rebuilds the bar; removing a group leaves its
        ''' buttons shown until another change.
        ''' </summary>
        Protected Overrides Sub InsertItem(index As Integer, item As TileBarGroup)
            item.Owner = _bar
            MyBase.InsertItem(index, item)
            _bar.Rebuild()
        End Sub
    End Class

    ''' <summary>A strip of tile groups; a checked item is drawn pressed.</summary>
    Public Class TileBar
        Inherits FlowLayoutPanel

        Public Sub New()
            Groups = New TileBarGroupCollection(Me)
            WrapContents = False
            AutoScroll = True
        End Sub

        Public ReadOnly Property Groups As TileBarGroupCollection
        Public ReadOnly Property DropDownOptions As New TileBarDropDownOptions
        ''' <summary>
        ''' AllowDrag is only stored, and tiles here cannot be dragged. In DevExpress it lets the
        ''' user drag tiles to reorder them.
        ''' </summary>
        Public Property AllowDrag As Boolean = True
        Public Property MaxId As Integer
        Public Property Position As Integer
        Public Property ScrollMode As TileControlScrollMode
        Public Property WideTileWidth As Integer = 150

        Friend Sub Rebuild()
            SuspendLayout()
            Controls.Clear()
            For Each g In Groups.Where(Function(x) x.Visible)
                If Not String.IsNullOrEmpty(g.Text) Then
                    Controls.Add(New Label With {.Text = g.Text, .AutoSize = True, .Margin = New Padding(8, 4, 4, 4)})
                End If
                For Each item In g.Items.Where(Function(x) x.Visible)
                    Controls.Add(MakeButton(item))
                Next
            Next
            ResumeLayout()
        End Sub

        Private Function MakeButton(item As TileItem) As Button
            Dim wide = TypeOf item Is TileBarItem AndAlso CType(item, TileBarItem).ItemSize = TileBarItemSize.Wide
            Dim b As New Button With {
                .Text = String.Join(Environment.NewLine, item.Elements.Select(Function(e) e.Text)),
                .Width = If(wide, WideTileWidth, 90), .Height = Math.Max(40, Height - 12),
                .Enabled = item.Enabled, .FlatStyle = FlatStyle.Flat, .Tag = item}
            ' Only the Normal appearance is applied here. DevExpress also uses the item's Hovered,
            ' Pressed and Selected appearances as the pointer and selection change.
            Dim look = item.AppearanceItem.Normal
            If look.Font IsNot Nothing Then b.Font = look.Font
            If Not look.BackColor.IsEmpty Then b.BackColor = look.BackColor
            If Not look.ForeColor.IsEmpty Then b.ForeColor = look.ForeColor
            b.FlatAppearance.BorderSize = If(item.Checked, 3, 1)
            If item.Checked Then b.FlatAppearance.BorderColor = SystemColors.Highlight
            AddHandler b.Click, Sub() item.PerformItemClick()
            Return b
        End Function
    End Class
End Namespace
