''' <summary>
''' Collects a remark for forfeiting a deposit, recolours the form when a non-default theme is set,
''' and fills the remark from the on-screen keyboard via its button or Ctrl+B.
''' </summary>
Public Class frmVoidDeposit
    Sub New()
        InitializeComponent()

        ' Theme colours are applied after InitializeComponent creates the controls; the Default
        ' theme keeps the designer colours.
        If sSysTheme <> "Default" Then LoadCustomTheme()
    End Sub
    Sub LoadCustomTheme()
        Me.Panel1.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.TopMainPanel)
        Me.Panel2.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.PanelType1)
        Me.btnYes.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.ActionButton)
        Me.btnNo.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.CancelButton)
    End Sub

    Private Sub btnKeyboard_Click(sender As Object, e As EventArgs) Handles btnKeyboard.Click
        ShowKeyboard("Forfeit Deposit", False)
        ' Replaces the whole remark with frmMain.sKeyboard once ShowKeyboard returns.
        txtRemark.Text = frmMain.sKeyboard
    End Sub

    Private Sub frmVoidDeposit_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    Private Sub frmVoidDeposit_Shown(sender As Object, e As EventArgs) Handles MyBase.Shown
        txtRemark.Focus()
    End Sub

    Private Sub frmVoidDeposit_KeyDown(sender As Object, e As KeyEventArgs) Handles MyBase.KeyDown
        Select Case e.KeyCode
            Case Keys.B
                ' Equality means Ctrl alone, so Ctrl+Shift+B does not open the keyboard.
                If Control.ModifierKeys = Keys.Control Then
                    btnKeyboard_Click(sender, e)
                End If
        End Select
    End Sub
End Class
