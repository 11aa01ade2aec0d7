''' <summary>
''' Asks the cashier a yes/no question (FuncLib.ShowConfirmDialog); the answer is the form's DialogResult.
''' </summary>
Public Class frmConfirmDialog

    Sub New()
        InitializeComponent()
        If DefaultSetting.sSysTheme <> "Default" Then
            Me.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.TopMainPanel)
            PanelControl1.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.TopMainPanel)
            PanelControl2.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.PanelType1)
            Panel5.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.PanelType1)
        End If
    End Sub

    Private Sub frmConfirmDialog_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        btnYes.Focus()
    End Sub
End Class
