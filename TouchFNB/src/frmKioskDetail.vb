' Dialog that closes on Escape or the Exit button, and returns OK from Save or, while Save is
' visible, from a double-click on the kiosk grid.
Imports DevExpress.XtraEditors

Public Class frmKioskDetail
    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        If DefaultSetting.sSysTheme <> "Default" Then
            LoadCustomTheme()
        End If
    End Sub

    Sub LoadCustomTheme()
        Panel2.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.TopMainPanel)
    End Sub


    Private Sub btnClose_Click(sender As System.Object, e As System.EventArgs) Handles btnExit.Click
        Me.Close()
    End Sub

    Private Sub frmKioskDetail_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then
            Me.Close()
        End If
    End Sub

    Private Sub gvKiosk_DoubleClick(sender As Object, e As EventArgs) Handles gvKiosk.DoubleClick
        ' Reuses Save's handler, so a double-click yields the same OK result; it does nothing
        ' while Save is hidden.
        If btnSave.Visible = True Then
            btnSave.PerformClick()
        End If
    End Sub

    Private Sub gvKiosk_KeyDown(sender As Object, e As KeyEventArgs) Handles gvKiosk.KeyDown
        If e.KeyCode = Keys.Escape Then
            Me.Close()
        End If
    End Sub


    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click
        ' Setting DialogResult also closes the form when it is shown modally.
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub
End Class
