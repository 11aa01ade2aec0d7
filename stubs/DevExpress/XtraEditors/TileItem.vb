' Stand-in for the DevExpress WinForms library (not the vendor's code): tile items, the base of the tile bar's items.
' A tile host shows each item as a plain button and calls PerformItemClick when it is clicked.
Imports System.Collections.ObjectModel
Imports DevExpress.Utils

Namespace DevExpress.XtraEditors

    Public Enum TileItemContentAlignment
        [Default]
        TopLeft
        TopCenter
        TopRight
        MiddleLeft
        MiddleCenter
        MiddleRight
        BottomLeft
        BottomCenter
        BottomRight
        Manual
    End Enum

    Public Enum TileControlScrollMode
        [Default]
        None
        ScrollBar
        ScrollButtons
        Auto
    End Enum

    Public Class TileItemAppearances
        Public ReadOnly Property Normal As New AppearanceObject
    End Class

    ''' <summary>A text shown on a tile.</summary>
    Public Class TileItemElement
        Private _text As String = ""
        Friend Owner As TileItem
        Public Property Text As String
            Get
                Return _text
            End Get
            Set(value As String)
                _text = value : Owner?.OnChanged()
            End Set
        End Property
        Public Property TextAlignment As TileItemContentAlignment
        Public Property TextLocation As Point
        Public Property Image As Image
        Public ReadOnly Property Appearance As New TileItemAppearances
    End Class

    Public Class TileItemElementCollection
        Inherits Collection(Of TileItemElement)
        Private ReadOnly _owner As TileItem
        Friend Sub New(owner As TileItem)
            _owner = owner
        End Sub
        Protected Overrides Sub InsertItem(index As Integer, item As TileItemElement)
            item.Owner = _owner
            MyBase.InsertItem(index, item)
            _owner.OnChanged()
        End Sub
    End Class

    Public Class TileItemEventArgs
        Inherits EventArgs
        Public Sub New()
        End Sub
        Public Sub New(item As TileItem)
            Me.Item = item
        End Sub
        Public Property Item As TileItem
    End Class

    Public Delegate Sub TileItemClickEventHandler(sender As Object, e As TileItemEventArgs)

    ''' <summary>A tile: its elements give its text, and a click raises ItemClick.</summary>
    Public Class TileItem
        Inherits Component
        Private _checked As Boolean
        Private _visible As Boolean = True
        Private _enabled As Boolean = True

        Public Sub New()
            Elements = New TileItemElementCollection(Me)
        End Sub

        Public Property Name As String
        Public Property Id As Integer
        Public Property Tag As Object
        Public ReadOnly Property Elements As TileItemElementCollection
        Public ReadOnly Property AppearanceItem As New TileItemAppearances
        Public Property SuperTip As SuperToolTip
        Public Property Checked As Boolean
            Get
                Return _checked
            End Get
            Set(value As Boolean)
                _checked = value : OnChanged()
            End Set
        End Property
        Public Property Visible As Boolean
            Get
                Return _visible
            End Get
            Set(value As Boolean)
                _visible = value : OnChanged()
            End Set
        End Property
        Public Property Enabled As Boolean
            Get
                Return _enabled
            End Get
            Set(value As Boolean)
                _enabled = value : OnChanged()
            End Set
        End Property

        ''' <summary>The text of the first element.</summary>
        Public Property Text As String
            Get
                Return If(Elements.Count = 0, "", Elements(0).Text)
            End Get
            Set(value As String)
                If Elements.Count = 0 Then Elements.Add(New TileItemElement)
                Elements(0).Text = value
            End Set
        End Property

        ''' <summary>Raised for a host when something it shows has changed.</summary>
        Public Event Changed As EventHandler
        Public Event ItemClick As TileItemClickEventHandler

        Friend Sub OnChanged()
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub

        Public Sub PerformItemClick()
            RaiseEvent ItemClick(Me, New TileItemEventArgs(Me))
        End Sub
    End Class

End Namespace
