' Stand-in for the DevExpress WinForms library (not the vendor's code): look-and-feel and skin settings, kept as plain values.

Namespace DevExpress.LookAndFeel

    Public Enum LookAndFeelStyle
        Flat
        UltraFlat
        Style3D
        Office2003
        Skin
    End Enum

    Public Class UserLookAndFeel
        Public Shared ReadOnly Property [Default] As New UserLookAndFeel
        Public Property Style As LookAndFeelStyle = LookAndFeelStyle.Skin
        Public Property UseDefaultLookAndFeel As Boolean = True
        Public Property UseWindowsXPTheme As Boolean
        Public Property SkinName As String = ""
        Public Property SkinMaskColor As Color

        Public ReadOnly Property ActiveLookAndFeel As UserLookAndFeel
            Get
                Return If(UseDefaultLookAndFeel AndAlso Me IsNot [Default], [Default], Me)
            End Get
        End Property
    End Class

End Namespace

Namespace DevExpress.Skins

    ''' <summary>Margins of a skin element.</summary>
    Public Class SkinPaddingEdges
        Public Property Top As Integer
        Public Property Bottom As Integer
        Public Property Left As Integer
        Public Property Right As Integer
    End Class

    Public Class SkinElement
        Public ReadOnly Property Properties As New Hashtable
        Public ReadOnly Property ContentMargins As New SkinPaddingEdges
    End Class

    ''' <summary>A skin: its elements by name, made when first asked for.</summary>
    Public Class Skin
        Private ReadOnly _elements As New Dictionary(Of String, SkinElement)
        Default Public ReadOnly Property Item(name As String) As SkinElement
            Get
                If Not _elements.ContainsKey(name) Then _elements(name) = New SkinElement
                Return _elements(name)
            End Get
        End Property
    End Class

    Public Class TabSkins
        Public Const SkinTabHeader As String = "TabHeader"
        Private Shared ReadOnly _skins As New Dictionary(Of DevExpress.LookAndFeel.UserLookAndFeel, Skin)
        Public Shared Function GetSkin(lookAndFeel As DevExpress.LookAndFeel.UserLookAndFeel) As Skin
            ' Gives a blank Skin for each look-and-feel object, so its elements start with empty
            ' Properties and zero margins. DevExpress returns the elements of the skin it has
            ' loaded.
            If Not _skins.ContainsKey(lookAndFeel) Then _skins(lookAndFeel) = New Skin
            Return _skins(lookAndFeel)
        End Function
    End Class

End Namespace
