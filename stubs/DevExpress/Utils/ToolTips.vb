' Stand-in for the DevExpress WinForms library (not the vendor's code): tool tips, shortcuts, SVG images and small enums.
Imports System.Collections.ObjectModel

Namespace DevExpress.Utils

    Public Enum ToolTipAnchor
        [Default]
        Cursor
        [Object]
    End Enum

    Public Enum ToolTipIconType
        None
        Application
        [Error]
        Exclamation
        Hand
        Information
        Question
        Warning
        WindLogo
    End Enum

    Public Enum EditorShowMode
        [Default]
        MouseDown
        MouseUp
        Click
        MouseDownFocused
        DoubleClick
    End Enum

    Public Enum GroupElementLocation
        [Default]
        BeforeText
        AfterText
    End Enum

    Public Enum SvgImageColorizationMode
        [Default]
        None
        CommonPalette
        Full
    End Enum

    Public Class KeyShortcut
        Public Sub New()
        End Sub
        Public Sub New(key As Keys)
            Me.Key = key
        End Sub
        Public ReadOnly Property Key As Keys
    End Class

    Public Class BaseToolTipItem
        Public Property Text As String
    End Class

    Public Class ToolTipItem
        Inherits BaseToolTipItem
        Public Property LeftIndent As Integer
    End Class

    Public Class ToolTipTitleItem
        Inherits BaseToolTipItem
    End Class

    ''' <summary>A tool tip made of title and text items; shown as its items' text joined.</summary>
    Public Class SuperToolTip
        Public ReadOnly Property Items As New Collection(Of BaseToolTipItem)

        Public Overrides Function ToString() As String
            Return String.Join(Environment.NewLine, Items.Select(Function(i) i.Text))
        End Function
    End Class

End Namespace

Namespace DevExpress.Utils.Svg

    ''' <summary>An SVG image; the stand-in keeps it but does not draw it.</summary>
    Public Class SvgImage
    End Class

End Namespace

Namespace DevExpress.Utils.Drawing

    Public Enum ImageLayoutMode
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
        Stretch
        ZoomInside
        ZoomOutside
        StretchHorizontal
        StretchVertical
        Squeeze
    End Enum

    Public Enum ProgressAnimationMode
        [Default]
        Cycle
        PingPong
    End Enum

End Namespace
