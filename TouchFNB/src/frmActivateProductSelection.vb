''' <summary>
''' Form that lets the user start license activation for either of two products or dismiss the
''' dialog; each product button calls into the shared SmartLicenseInfo instance.
''' </summary>
Public Class frmActivateProductSelection

    Public Sub New()
        InitializeComponent()

        ' Runs after InitializeComponent so the panels it recolours already exist.
        If DefaultSetting.sSysTheme <> "Default" Then LoadCustomTheme()

    End Sub

    Public Sub LoadCustomTheme()
        Panel2.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.TopMainPanel)
        Me.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.PanelType1)
    End Sub

    Private Sub btnNoThanks_Click(sender As Object, e As EventArgs) Handles btnNoThanks.Click
        Close()
    End Sub

    Private Sub btnSelectTouchFNB_Click(sender As Object, e As EventArgs) Handles btnSelectTouchFNB.Click
        ' The form stays open after this call; in this code, only No Thanks closes it.
        SmartLicenseInfo.Instance.TryInit_TouchPOS_License()
    End Sub

    Private Sub btnSelectIKiosk_Click(sender As Object, e As EventArgs) Handles btnSelectIKiosk.Click
        SmartLicenseInfo.Instance().TryInit_iKiosk_License()
    End Sub

End Class
