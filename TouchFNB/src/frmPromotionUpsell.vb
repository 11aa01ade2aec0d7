''' <summary>
''' Promotion upsell form whose panels take theme colors unless the theme is "Default"; closing
''' disposes it.
''' </summary>
Public Class frmPromotionUpsell

    Public Sub New()
        InitializeComponent()
        ' Must follow InitializeComponent, which creates the panels being recolored.
        If DefaultSetting.sSysTheme <> "Default" Then LoadCustomTheme()
    End Sub

    Sub LoadCustomTheme()
        Panel1.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.TopMainPanel)
        pnlBase.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.PanelType1)
    End Sub

    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Me.Dispose()
    End Sub

End Class
