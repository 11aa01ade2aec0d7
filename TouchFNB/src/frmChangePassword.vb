Imports SmartIMSConnectionLib

''' <summary>
''' Lets the logged-in cashier change their password. Clicking OK first runs ValidatePassword, which
''' checks the form fields, connects and logs in through the shared SmartIMSSocket instance,
''' compares the entered current password with the decrypted stored one and rejects a new password
''' already held by another AcPersonal row. Only after it returns True does btnOK_Click connect
''' again, update the Password and FNBPassword columns of the cashier's row, and close the form. The
''' cashier code always comes from frmLogin.sCashier.
''' </summary>
Public Class frmChangePassword

    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        If DefaultSetting.sSysTheme = "Default" Then
        Else
            ' The custom palette is applied for any theme other than "Default"; otherwise the
            ' designer colors stay.
            LoadCustomTheme()
        End If
    End Sub

    Public Sub LoadCustomTheme()
        Me.BackColor = GetThemeColor(Coloring.TopMainPanel)
        PanelControl1.BackColor = GetThemeColor(Coloring.TopMainPanel)
        PanelControl2.BackColor = GetThemeColor(Coloring.PanelType1)
        Panel5.BackColor = GetThemeColor(Coloring.PanelType1)

    End Sub

    Private Sub frmChangePassword_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' TopMost keeps this dialog above other windows while it is open.
        Me.TopMost = True
        Me.Focus()
    End Sub

    Private Sub btnOK_Click(sender As Object, e As EventArgs) Handles btnOK.Click
        If ValidatePassword() = True Then
            Try
                With SmartIMSSocket.Instance()
                    ' The socket is initialised with host:port plus "/bin" and logged in with the
                    ' stored download credentials before any SmartCommand below runs.
                    .InitSocketInstance($"{DefaultSetting.sDownHost}:{DefaultSetting.sDownPort}/bin")
                    .LoginWithEncryptPassword(DefaultSetting.sDownUserName, DefaultSetting.sDownPassword, DefaultSetting.sDownDBName)
                End With

                Dim errMsg As New SmartAccErrMsgList
                ' The password is encrypted on the server by dbo.fn_Encriptar, and EditBy and
                ' EditDate record the cashier and the server time. Any entry in errMsg stops here,
                ' before FNBPassword is touched.
                Dim SQL As New SmartCommand($"Update AcPersonal set Password=dbo.fn_Encriptar({FuncLib.stQuotedStr(txtNewPassword.Text)}), EditBy={FuncLib.stQuotedStr(frmLogin.sCashier)}, EditDate=GETDATE() Where Code={FuncLib.stQuotedStr(frmLogin.sCashier)}")
                SQL.ExecuteNonQueryCommand(errMsg)
                If errMsg.Count > 0 Then
                    ShowTrxWarningDialog("Failed to change password!", True)
                    Exit Sub
                End If

                ' FNBPassword gets the same encrypted value through ExecSQL. If this throws, the
                ' Catch reports failure even though Password was already updated.
                Dim sSQL As String = "Update AcPersonal set FNBPassword=dbo.fn_Encriptar(" & stQuotedStr(txtNewPassword.Text) & ") " &
                                "Where Code=" & stQuotedStr(frmLogin.sCashier)
                ExecSQL(sSQL)

                ShowWaitDialog("New Password Changed Successfully!", True, "")
                Me.Close()
            Catch ex As Exception
                ShowTrxWarningDialog("Failed to change password!" + vbNewLine + vbNewLine + ex.Message, True)
            End Try
        End If
    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Returns True only when every check passes; each failed check shows its own message and
    ''' leaves isValid False, and any exception also returns False. The checks run in order: current
    ''' password given, new password at least 8 characters (7 fails, 8 passes), both new fields
    ''' filled, new equals confirm, then the database checks.
    ''' </summary>
    Private Function ValidatePassword() As Boolean
        Try
            Dim isValid As Boolean = False
            If txtCurrentPassword.Text = String.Empty Then
                ShowWaitDialog("Please input Current Password!", True, "")
            ElseIf txtNewPassword.Text.Length < 8 Then
                ShowWaitDialog("New Password Length Must Be More than 8 Characters!", True, "")
            ElseIf txtNewPassword.Text = String.Empty Or txtConfirmPassword.Text = String.Empty Then
                ShowWaitDialog("Please input New Password and Confirm Password!", True, "")
            ElseIf txtNewPassword.Text <> txtConfirmPassword.Text Then
                ShowWaitDialog("New Password and Confirm Password Not Matched! Please re-check your password", True, "")
            Else
                ' A setting of "Y" keeps the new-password box in normal case; any other value
                ' switches it to upper case.
                If DefaultSetting.sIsEnforcePasswordComplexityForPOSUser = "Y" Then
                    txtNewPassword.Properties.CharacterCasing = CharacterCasing.Normal
                Else
                    txtNewPassword.Properties.CharacterCasing = CharacterCasing.Upper
                End If
                With SmartIMSSocket.Instance()
                    .InitSocketInstance($"{DefaultSetting.sDownHost}:{DefaultSetting.sDownPort}/bin")
                    .LoginWithEncryptPassword(DefaultSetting.sDownUserName, DefaultSetting.sDownPassword, DefaultSetting.sDownDBName)
                End With

                Dim errMsg As New SmartAccErrMsgList
                Dim SQL As New SmartCommand("Select dbo.fn_DesEncriptar(Password) as CurrentPassword, * from AcPersonal Where Code=" & stQuotedStr(frmLogin.sCashier))
                Dim dt As DataTable = SQL.ExecuteDataTable(errMsg)
                ' Exactly one row is required for the cashier code; zero or several rows are
                ' reported as a mismatch.
                If dt.Rows.Count = 1 Then
                    If txtCurrentPassword.Text = dt.Rows(0)("CurrentPassword") Then
                        Dim SQL1 As New SmartCommand("Select * from AcPersonal Where Password=dbo.fn_Encriptar(" & stQuotedStr(txtNewPassword.Text) & ") " &
                                                    "And Code<>" & stQuotedStr(frmLogin.sCashier))
                        Dim dt1 As DataTable = SQL1.ExecuteDataTable(errMsg)
                        ' A new password whose encrypted form equals another user's stored
                        ' Password is rejected, so no two codes share a password.
                        If dt1.Rows.Count > 0 Then
                            ShowWaitDialog("Password format error , please key in another password!", True, "")
                        Else
                            isValid = True
                        End If
                    Else
                        ShowWaitDialog("Process Abort! Current Password Not Matched!", True, "")
                    End If
                Else
                    ShowWaitDialog("Process Abort! Current Password Not Matched!", True, "")
                End If
            End If
            Return isValid
        Catch ex As Exception
            ShowTrxWarningDialog("Password validation failed!" + vbNewLine + vbNewLine + ex.Message, True)
            Return False
        End Try
    End Function
End Class
