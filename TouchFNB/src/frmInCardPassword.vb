''' <summary>
''' Asks for the member's card PIN and hands it to the form that opened it (its sInCardPassword).
''' OK with an empty PIN or Cancel hands back "".
''' </summary>
Public Class frmInCardPassword
    ''' <summary>
    ''' Late-bound: the owner form must have a writable sInCardPassword member, or the assignments
    ''' to it fail at run time.
    ''' </summary>
    Private FOwner As Object

    Public Sub New()
        InitializeComponent()
        If sSysTheme <> "Default" Then
            ThemeManager.ChangeTheme(sSysTheme, Me)
        End If
    End Sub

    ''' <summary>
    ''' This method and the two below all run the same ShowPassword.
    ''' </summary>
    Public Sub ShowIncardVocherPassword(ByVal frm As Form)
        ShowPassword(frm)
    End Sub

    Public Sub ShowStampPassword(ByVal frm As Form)
        ShowPassword(frm)
    End Sub

    Public Sub ShowPaymentIncardPassword(ByVal frm As Form)
        ShowPassword(frm)
    End Sub

    Private Sub ShowPassword(ByVal frm As Object)
        FOwner = frm
        ' The PIN is cleared before the form is shown, so Cancel or closing the window leaves the
        ' owner with "".
        FOwner.sInCardPassword = ""
        ' The call is modal: the caller resumes, and can read sInCardPassword, only after this
        ' form closes.
        Me.ShowDialog()
    End Sub

    Private Sub btnOK_Click(sender As Object, e As EventArgs) Handles btnOK.Click
        FOwner.sInCardPassword = txtPassword.Text
        Me.Dispose()
    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        Me.Dispose()
    End Sub

    Private Sub btnClear_Click(sender As Object, e As EventArgs) Handles btnClear.Click
        txtPassword.Text = ""
    End Sub

    Private Sub btnBackspace_Click(sender As Object, e As EventArgs) Handles btnBackspace.Click
        If txtPassword.Text <> "" Then txtPassword.Text = txtPassword.Text.Substring(0, txtPassword.Text.Length - 1)
    End Sub

    ''' <summary>Has InCard send the member's PIN to the mobile number on the card.</summary>
    Private Sub btnRedeemOTP_Click(sender As Object, e As EventArgs) Handles btnRedeemOTP.Click
        ' The PIN request goes to the phone number held on the card shared through frmMain.
        Dim sResult As String = New SmartIncardManager().RequestCardPinSMS(frmMain.NewSmartInCard.PhoneNo, "REQUEST")
        If sResult = "" Then Exit Sub
        ' Only COMPLETE confirms the SMS, and any other status goes to frmIncardProcess. An empty
        ' reply shows nothing.
        If Newtonsoft.Json.Linq.JObject.Parse(sResult)("Status").ToString = "COMPLETE" Then
            ShowWaitDialog("PIN has been sent to " & frmMain.NewSmartInCard.PhoneNo & ".", True, "")
        Else
            frmIncardProcess.Show()
            frmIncardProcess.lblfunction.Text = "Request PIN"
            frmIncardProcess.ProcessJsonResult(sResult)
        End If
    End Sub

    Private Sub txtPassword_KeyDown(sender As Object, e As KeyEventArgs) Handles txtPassword.KeyDown
        ' Enter and Escape in the PIN box act as OK and Cancel.
        If e.KeyCode = Keys.Enter Then btnOK.PerformClick()
        If e.KeyCode = Keys.Escape Then btnCancel.PerformClick()
    End Sub
End Class
