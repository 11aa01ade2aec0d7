''' <summary>
''' Collects a six-digit one-time password for a member's mobile number. Depending on the mode, it
''' either verifies the password with the smart in-card service or hands it back to the point
''' redemption form. The constructor maps the action text to a mode, and the mode decides two
''' things: whether the number is prefilled and locked on load, and which path the confirm button
''' takes. A failed verification shows the resend button, and each successful resend starts a
''' 60-tick countdown. Once the second countdown has finished, a manual OTP button appears, which
''' requests a PIN under an authorising user and prints it as a report.
''' </summary>
Public Class frmInCardVerifyMember
    Dim TimerCount As Integer
    Dim iFromAction As Integer
    ''' <summary>
    ''' Counts finished countdowns, not resend requests, because it is only incremented when the
    ''' timer reaches zero.
    ''' </summary>
    Dim OTPRequestCount As Integer = 0
    ''' <summary>
    ''' Read only to fill the Name column of the manual OTP report, so it must be set before that
    ''' button is used.
    ''' </summary>
    Public MemberName As String = ""
    ''' <summary>
    ''' Matching is exact and case-sensitive, so any text other than "Register" or "Redeem" selects
    ''' mode 1.
    ''' </summary>
    Public Sub New(CurrentAction As String)

        ' This call is required by the designer.
        'iFromAction = 0 = register in Incard
        'iFromAction = 1 = Check PIN / Member Details / Existing member details
        'iFromAction =2 =Member Redeem
        If CurrentAction = "Register" Then
            iFromAction = 0
        ElseIf CurrentAction = "Redeem" Then
            iFromAction = 2
        Else
            iFromAction = 1
        End If

        InitializeComponent()
        ' Must follow InitializeComponent, because it recolours controls that the designer
        ' creates.
        If sSysTheme <> "Default" Then LoadCustomTheme()
        ' Add any initialization after the InitializeComponent() call.

    End Sub
    Public Sub LoadCustomTheme()
        pnlTop.BackColor = GetThemeColor(Coloring.TopMainPanel)
        Panel3.BackColor = GetThemeColor(Coloring.PanelType1)
        pnlBottom.BackColor = GetThemeColor(Coloring.PanelType1)
        btnRegisterNow.Appearance.BackColor = GetThemeColor(Coloring.ActionButton)
    End Sub


    Private Sub frmInCardVerifyMember_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Mode 1 leaves the number field empty and editable for the operator to type.
        If iFromAction = 0 Then
            txtMobileNo.Text = frmInCardRegistration.RegisteringNumber
            txtMobileNo.Enabled = False
        ElseIf iFromAction = 2 Then
            txtMobileNo.Text = frmMain.NewSmartInCard.PhoneNo
            txtMobileNo.Enabled = False
        End If
    End Sub

    Private Sub btnRegisterNow_Click(sender As Object, e As EventArgs) Handles btnRegisterNow.Click
        If txtOTP.Text.Length <> 6 Then
            ShowWaitDialog("Please make sure OTP is 6 digits!")
            Exit Sub
        End If

        Dim sValue As String
        Dim lgnInCard As New SmartIncardManager
        ' In redeem mode the password goes to the redemption form without contacting the service
        ' here.
        If iFromAction = 2 Then
            'incard Redeem
            frmIncardPointRedemption.sInCardPassword = txtOTP.Text
            Me.Close()
            Me.Dispose()
            Exit Sub
        Else
            'Incard Register
            frmMain.dtStampTerminalInfo.Clear()
            ' Logs in afresh on every attempt and replaces the terminal info table. Verification
            ' only proceeds if the login left a session code on NewSmartInCard.
            frmMain.dtStampTerminalInfo = lgnInCard.DoLogin(frmMain.NewSmartInCard)
            ' If the session code is empty or the service returns an empty string, the handler
            ' ends with no message and the form stays open.
            If frmMain.NewSmartInCard.SesCode <> "" Then
                sValue = lgnInCard.VerifyRegistration(txtMobileNo.Text, txtOTP.Text, "", "VERIFY")

                If sValue <> "" Then
                    Dim trd = Newtonsoft.Json.JsonConvert.DeserializeObject(sValue)
                    ' Untyped deserialisation makes trd late-bound, so the "Status" lookup and
                    ' string comparison are resolved at run time.
                    If trd("Status") = "COMPLETE" Then
                        ShowWaitDialog("Member " & txtMobileNo.Text & " is Verified.")
                        ' Only modes 0 and 1 reach here. Registration also flags the registration
                        ' form, while mode 1 just closes.
                        If iFromAction = 0 Then
                            frmInCardRegistration.OTPVerified = True
                        End If
                        Me.Close()
                        Me.Dispose()
                        Exit Sub
                    Else
                        ' Error display is delegated to the process form. DoEvents lets that form
                        ' paint before the handler returns.
                        btnResend.Visible = True
                        frmIncardProcess.Show()
                        frmIncardProcess.lblfunction.Text = "Member Verify Failed"
                        frmIncardProcess.ProcessJsonResult(sValue)
                        Application.DoEvents()
                        Exit Sub
                    End If
                End If
            End If
        End If
    End Sub

    Private Sub btnResend_Click(sender As Object, e As EventArgs) Handles btnResend.Click
        Dim sValue As String
        Dim lgnInCard As New SmartIncardManager
        sValue = lgnInCard.VerifyRegistration(txtMobileNo.Text, "", "", "RESEND")

        If sValue <> "" Then
            Dim trd = Newtonsoft.Json.JsonConvert.DeserializeObject(sValue)
            If trd("Status") = "COMPLETE" Then
                ShowWaitDialog("OTP have been resend to " & txtMobileNo.Text & ".")
                ' The count is set before any tick can run, since ticks are handled on the UI
                ' thread after this handler. The first tick therefore shows 59.
                tmrOTPCountdown.Enabled = True
                TimerCount = 60
                lblResendCountdown.Visible = True
            Else
                frmIncardProcess.Show()
                frmIncardProcess.lblfunction.Text = "OTP Resend Failed"
                frmIncardProcess.ProcessJsonResult(sValue)
                Application.DoEvents()

            End If
        End If
    End Sub

    Private Sub tmrOTPCountdown_Tick(sender As Object, e As EventArgs) Handles tmrOTPCountdown.Tick
        ' Starting from 60, sixty ticks bring the count to 0 and the next tick stops the timer.
        ' When the second such stop happens, OTPRequestCount becomes 2 and the manual button
        ' shows. Later stops push the count past 2, but the button stays visible.
        If TimerCount = 0 Then
            tmrOTPCountdown.Enabled = False
            lblResendCountdown.Visible = False
            OTPRequestCount = OTPRequestCount + 1
            If OTPRequestCount = 2 Then
                btnManualOTP.Visible = True
            End If
        Else
            TimerCount = TimerCount - 1
            lblResendCountdown.Text = TimerCount
        End If
    End Sub

    Private Sub txtOTP_Properties_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtOTP.KeyPress
        ' Digits and control keys such as backspace pass through. Every other key is
        ' dropped.
        If Not Char.IsDigit(e.KeyChar) And Not Char.IsControl(e.KeyChar) Then
            e.Handled = True
        End If
    End Sub

    Private Sub btnManualOTP_Click(sender As Object, e As EventArgs) Handles btnManualOTP.Click
        Dim sAuthBy As String = frmLogin.sCashier
        If CheckUserAccess("10263") = False Then
            Exit Sub
        Else
            ' An override user code, when present, becomes the authoriser and is cleared so it is
            ' used only once. Otherwise the logged-in cashier is recorded.
            If frmMain.GrantAccessUserCode <> "" Then
                sAuthBy = frmMain.GrantAccessUserCode
                frmMain.GrantAccessUserCode = ""
            Else
                sAuthBy = frmLogin.sCashier
            End If
            Dim sValue As String
            Dim lgnInCard As New SmartIncardManager
            sValue = lgnInCard.VerifyRegistration(txtMobileNo.Text, "", sAuthBy, "RESEND")

            If sValue <> "" Then
                Dim trd = Newtonsoft.Json.JsonConvert.DeserializeObject(sValue)
                If trd("Status") = "COMPLETE" Then
                    Dim dsInCard As New DataSet, dtInCard As SqlClient.SqlDataAdapter

                    ' Builds a one-row table without reading any database table. Elements 0, 1 and
                    ' 2 of the response's pin array become PIN, Expiry and AuthorizeBy, and each
                    ' value is quoted through stQuotedStr.
                    dtInCard = New SqlClient.SqlDataAdapter("Select " & stQuotedStr(trd("pin")(0)) & " as PIN, " & stQuotedStr(trd("pin")(1)) & " as Expiry, " & stQuotedStr(trd("pin")(2)) & " as AuthorizeBy, " & stQuotedStr(txtMobileNo.Text) & " as MobileNo, " & stQuotedStr(MemberName) & " as Name", frmLogin.ConnectionString)
                    dtInCard.Fill(dsInCard, "ManualOTP")
                    dtInCard.Dispose()

                    ' Adds the first company profile row to the same DataSet under its own table
                    ' name, so the report receives both tables in one RegData call.
                    dtInCard = New SqlClient.SqlDataAdapter("Select top 1 * from syscompanyProfile", frmLogin.ConnectionString)
                    dtInCard.Fill(dsInCard, "SysCompanyProfile")
                    dtInCard.Dispose()

                    rptManualOTP.Load(Application.StartupPath & "\Report\ManualOTP.mrt")
                    rptManualOTP.RegData(dsInCard)
                    rptManualOTP.Render(False)
                    ' TopMost is dropped while the report window opens so that it is not hidden
                    ' behind this form, then restored.
                    Me.TopMost = False
                    rptManualOTP.Show()
                    Me.TopMost = True
                Else
                    frmIncardProcess.Show()
                    frmIncardProcess.lblfunction.Text = "Manual OTP Resend Failed"
                    frmIncardProcess.ProcessJsonResult(sValue)
                    Application.DoEvents()
                End If
            Else
                ShowWaitDialog("Fail to Request Manual OTP, Please Try again.")
            End If


        End If


    End Sub
End Class
