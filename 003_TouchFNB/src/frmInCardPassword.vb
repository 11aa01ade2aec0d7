''' <summary>
''' Asks the InCard member for the card PIN. The Show methods hand the PIN to the screen that asked
''' (its sInCardPassword); Cancel hands back an empty PIN.
''' </summary>
Public Class frmInCardPassword
    Inherits System.Windows.Forms.Form

    Friend WithEvents PanelControl1 As New DevExpress.XtraEditors.PanelControl With {.Dock = DockStyle.Top, .Height = 60}
    Friend WithEvents PanelControl2 As New DevExpress.XtraEditors.PanelControl With {.Dock = DockStyle.Fill}
    Friend WithEvents PictureBox1 As New PictureBox With {.Dock = DockStyle.Left, .Width = 120, .BackgroundImageLayout = ImageLayout.Zoom}
    Friend WithEvents txtPassword As New TextBox With {.UseSystemPasswordChar = True, .Left = 20, .Top = 20, .Width = 260, .Font = New Font("Tahoma", 14)}
    Friend WithEvents btnOK As New DevExpress.XtraEditors.SimpleButton With {.Text = "OK", .Left = 20, .Top = 70, .Width = 80, .Height = 40}
    Friend WithEvents btnBackspace As New DevExpress.XtraEditors.SimpleButton With {.Text = "<-", .Left = 110, .Top = 70, .Width = 80, .Height = 40}
    Friend WithEvents btnClear As New DevExpress.XtraEditors.SimpleButton With {.Text = "Clear", .Left = 200, .Top = 70, .Width = 80, .Height = 40}
    Friend WithEvents btnRedeemOTP As New DevExpress.XtraEditors.SimpleButton With {.Text = "OTP", .Visible = False}

    Public Sub New()
        Name = "frmInCardPassword"
        Text = "INCard PIN"
        StartPosition = FormStartPosition.CenterScreen
        FormBorderStyle = FormBorderStyle.FixedDialog
        ClientSize = New Size(300, 190)
        AcceptButton = Nothing
        PanelControl1.Controls.Add(PictureBox1)
        PanelControl2.Controls.AddRange(New Control() {txtPassword, btnOK, btnBackspace, btnClear, btnRedeemOTP})
        Controls.AddRange(New Control() {PanelControl2, PanelControl1})
    End Sub

    ''' <summary>The PIN typed, or "" when cancelled.</summary>
    Private Function AskPassword() As String
        txtPassword.Clear()
        If ShowDialog() = DialogResult.OK Then Return txtPassword.Text
        Return ""
    End Function

    Public Sub ShowPaymentIncardPassword(ByVal frm As frmPayment)
        frm.sInCardPassword = AskPassword()
    End Sub

    ''' <summary>For the voucher redemption screens (frmInCardVoucherRedeem and frmInCardVoucherRedeemList).</summary>
    Public Sub ShowIncardVocherPassword(ByVal frm As Object)
        frm.sInCardPassword = AskPassword()
    End Sub

    Public Sub ShowStampPassword(ByVal frm As frmIncardStampRedeem)
        frm.sInCardPassword = AskPassword()
    End Sub

    Private Sub txtPassword_KeyDown(sender As Object, e As KeyEventArgs) Handles txtPassword.KeyDown
        If e.KeyCode = Keys.Enter Then btnOK.PerformClick()
        If e.KeyCode = Keys.Escape Then DialogResult = DialogResult.Cancel
    End Sub

    Private Sub btnOK_Click(sender As Object, e As EventArgs) Handles btnOK.Click
        DialogResult = DialogResult.OK
    End Sub

    Private Sub btnBackspace_Click(sender As Object, e As EventArgs) Handles btnBackspace.Click
        If txtPassword.Text.Length > 0 Then txtPassword.Text = txtPassword.Text.Substring(0, txtPassword.Text.Length - 1)
        txtPassword.Focus()
    End Sub

    Private Sub btnClear_Click(sender As Object, e As EventArgs) Handles btnClear.Click
        txtPassword.Clear()
        txtPassword.Focus()
    End Sub
End Class
