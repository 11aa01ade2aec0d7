''' <summary>
''' Maps each named interface role to a fixed colour through one shared lookup, so callers ask for a
''' role rather than an RGB value.
''' </summary>
Public Class ThemeLibrary
    Public Enum Coloring
        TopMainPanel = 0
        BottomPanel = 1
        PanelType1 = 2
        PanelType2 = 3
        PanelType3 = 4
        PanelType4 = 5
        RowHighlight = 6
        ActionButton = 7
        CancelButton = 8
        NormalButton = 9
        Separator = 10
    End Enum
    ''' <summary>
    ''' Several roles share a colour: TopMainPanel and ActionButton both give RGB 25,85,51, and
    ''' PanelType2 and NormalButton both give 88,170,70. An integer outside 0–10 cast to Coloring
    ''' matches no Case, so the function ends without a Return and yields the default Color
    ''' (Color.Empty).
    ''' </summary>
    Public Shared Function GetThemeColor(ByVal enumColoring As Coloring) As Color
        Select Case enumColoring
            Case Coloring.TopMainPanel
                Return Color.FromArgb(25, 85, 51)
            Case Coloring.BottomPanel
                Return Color.FromArgb(144, 156, 182)
            Case Coloring.PanelType1
                Return Color.FromArgb(180, 212, 188)
            Case Coloring.PanelType2
                Return Color.FromArgb(88, 170, 70)
            Case Coloring.PanelType3
                Return Color.FromArgb(248, 249, 253)
            Case Coloring.PanelType4
                Return Color.FromArgb(197, 224, 147)
            Case Coloring.RowHighlight
                Return Color.WhiteSmoke
            Case Coloring.ActionButton
                Return Color.FromArgb(25, 85, 51)
            Case Coloring.CancelButton
                Return Color.FromArgb(239, 27, 36)
            Case Coloring.NormalButton
                Return Color.FromArgb(88, 170, 70)
            Case Coloring.Separator
                Return Color.FromArgb(233, 242, 235)
        End Select
    End Function

End Class
