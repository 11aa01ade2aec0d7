''' <summary>
''' Warning dialog that recolours itself from the theme library when a non-default theme is set,
''' focuses the Yes button once shown, and copies the error detail to the clipboard on request.
''' </summary>
Public Class frmWarningDialog
    Public sErrorID As String
    Public Sub New()
        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        If DefaultSetting.sSysTheme <> "Default" Then
            ' Runs after InitializeComponent so the panels exist before their colours are set.
            LoadCustomTheme()
        End If
    End Sub
    Public Sub LoadCustomTheme()
        Me.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.TopMainPanel)
        Me.PanelControl1.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.TopMainPanel)
        Me.Panel1.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.PanelType1)
        Me.Panel2.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.PanelType1)
    End Sub
    Private Sub frmConfirmDialog_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        btnYes.Focus()
    End Sub

    Private Sub LinkLabel2_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        ' Empty detail text is skipped, so the clipboard keeps its current contents.
        If txtErrorDetail.Text <> "" Then
            Clipboard.SetText(txtErrorDetail.Text)
        End If
    End Sub
End Class
