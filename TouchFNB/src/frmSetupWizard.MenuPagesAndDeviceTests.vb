Partial Public Class frmSetupWizard
    Inherits System.Windows.Forms.Form

#Region "Blue Variables"
    ''' <summary>
    ''' The two display check boxes act as a mutually exclusive pair. Checking this one clears the
    ''' link option, enables the screen group and locks the port and test controls. The second block
    ''' then runs only when the link box is still checked. For example, unchecking this box while
    ''' the link box is already checked leaves the link box on, keeps the screen group disabled and
    ''' enables the port combo and test button.
    ''' </summary>
    Private Sub chkdisplayscreen_Click(sender As Object, e As EventArgs)
        If chkdisplayscreen.Checked = True Then
            chkLinkDisplay.Checked = False
            gbDisplayScreen.Enabled = True
            btnTestDisplay.Enabled = False
            cboDisplayport.Enabled = False
        End If
        If chkLinkDisplay.Checked = True Then
            chkdisplayscreen.Checked = False
            gbDisplayScreen.Enabled = False
            btnTestDisplay.Enabled = True
            cboDisplayport.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' This mirrors the display-screen handler with the checks in the opposite order. Checking the
    ''' link box clears the display-screen box first, so the second block cannot undo it in the same
    ''' click. If the link box is unchecked while the display-screen box is already checked, only
    ''' the second block runs and the screen group stays enabled.
    ''' </summary>
    Private Sub chkLinkDisplay_Click(sender As Object, e As EventArgs) Handles chkLinkDisplay.Click
        If chkLinkDisplay.Checked = True Then
            chkdisplayscreen.Checked = False
            gbDisplayScreen.Enabled = False
            btnTestDisplay.Enabled = True
            cboDisplayport.Enabled = True
        End If
        If chkdisplayscreen.Checked = True Then
            chkLinkDisplay.Checked = False
            gbDisplayScreen.Enabled = True
            btnTestDisplay.Enabled = False
            cboDisplayport.Enabled = False
        End If
    End Sub

    Private Sub btnLogo_Click(sender As Object, e As EventArgs) Handles btnLogo.Click
        ' The dialog always opens in the application's startup folder. If the user cancels,
        ' txtLogo keeps its previous path.
        OpenFileDialog.InitialDirectory = Application.StartupPath
        If OpenFileDialog.ShowDialog = System.Windows.Forms.DialogResult.OK Then
            txtLogo.Text = OpenFileDialog.FileName
        End If
    End Sub

    Private Sub chkCashCount_CheckedChanged(sender As Object, e As EventArgs)
        ' Printing the cash count is only offered while cash counting itself is on. Unchecking the
        ' count greys out the print option but does not change its checked state.
        If chkCashCount.Checked = True Then
            chkPrintCashCount.Enabled = True
        Else
            chkPrintCashCount.Enabled = False
        End If
    End Sub

    Private Sub chkDailyDetail_CheckedChanged(sender As Object, e As EventArgs)
        ' Both sort combos follow the daily-detail box, so ordering choices can only be made when
        ' detail output is selected. Their values are kept when they are disabled.
        If chkDailyDetail.Checked = True Then
            Me.cboOrderBy.Enabled = True
            Me.cboThenby.Enabled = True
        Else
            Me.cboOrderBy.Enabled = False
            Me.cboThenby.Enabled = False
        End If
    End Sub

    Private Sub txtCounterOpenAmount_Validating(sender As Object, ByVal e As System.ComponentModel.CancelEventArgs)
        ' When focus leaves the field, its text is replaced with whatever CheckIsNumeric returns
        ' for it. Validation is never cancelled, so focus always moves on.
        txtCounterOpenAmount.Text = CheckIsNumeric(txtCounterOpenAmount.Text)
    End Sub

    Private Sub btnTest_Click(sender As Object, e As EventArgs)
        ' This gets the track test ready. It enables and clears both the input and the result
        ' boxes, then focuses the input so that a card swipe lands in tbTestBox and drives its
        ' TextChanged parsing.
        tbTestBox.Enabled = True
        tbTestBox.Text = String.Empty
        tbResult.Text = String.Empty
        tbTestBox.Focus()
    End Sub

    Private Sub tbTestBox_TextChanged(sender As Object, e As EventArgs)
        ' Blank manual read bounds are written back as "0" before parsing. This ensures
        ' CheckTrackInfo and FilterTrackInfo always receive a numeric-looking string for both
        ' positions.
        If String.IsNullOrEmpty(txtManualReadFr.Text) Then
            txtManualReadFr.Text = "0"
        End If
        If String.IsNullOrEmpty(txtManualReadTo.Text) Then
            txtManualReadTo.Text = "0"
        End If
        Dim sTemp As String
        ' The same eight settings are passed first to CheckTrackInfo as a gate and then to
        ' FilterTrackInfo for the extraction. TextChanged fires on every character, so the text is
        ' re-parsed as each character arrives. An empty or failing result leaves the previous
        ' contents of tbResult unchanged.
        If CheckTrackInfo(tbTestBox.Text, cboTrackNum.Text, cboUserStartedWith.Text, cboUserEndWith.Text, cboUserColumn.Text, cboColumnSeparator.Text, txtManualReadFr.Text, txtManualReadTo.Text) Then
            sTemp = FilterTrackInfo(tbTestBox.Text, cboTrackNum.Text, cboUserStartedWith.Text, cboUserEndWith.Text, cboUserColumn.Text, cboColumnSeparator.Text, txtManualReadFr.Text, txtManualReadTo.Text)
            If sTemp <> String.Empty Then
                tbResult.Visible = True
                tbResult.Text = sTemp
            End If
        End If
    End Sub

    Private Sub btnTestCreditCard_Click(sender As Object, e As EventArgs)
        ' This clears the name, raw input and number boxes and gives focus to the input box. The
        ' next swipe is then parsed from scratch by tbCreditCardInput_TextChanged.
        txtcardName.Text = String.Empty
        tbCreditCardInput.Text = String.Empty
        tbCreditCardInput.Enabled = True
        txtcardNum.Clear()
        tbCreditCardInput.Focus()
    End Sub

    Private Sub tbCreditCardInput_TextChanged(sender As Object, e As EventArgs)
        If CheckCreditCardInfo(tbCreditCardInput.Text, cboCreditCardStart.Text, cboCreditCardEnd.Text, cboCardNumChar.Text, cboCardNameChar.Text) Then
            ' The first element of the returned array holds the card number field, and the rest
            ' hold name parts. Both branches below skip the first character of that field.
            Dim sTempCard As String() = FilterCreditCardInfo(tbCreditCardInput.Text, cboCreditCardStart.Text, cboCreditCardEnd.Text, cboCardNumChar.Text, cboCardNameChar.Text, chkMaskCardNum.Checked)
            If sTempCard(0) <> String.Empty And chkMaskCardNum.Checked = False Then
                ' With the mask off, at most 16 characters after the first are shown. For example,
                ' a 17-character field "B4111222233334444" shows "4111222233334444". Any
                ' characters beyond the seventeenth are dropped.
                If sTempCard(0).Length >= 17 Then
                    txtcardNum.Text = sTempCard(0).Substring(1, 16)
                Else
                    txtcardNum.Text = sTempCard(0).Substring(1)
                End If
            ElseIf sTempCard(0) <> String.Empty And chkMaskCardNum.Checked = True Then
                ' With the mask on, twelve asterisks are followed by the characters at positions
                ' 13 to 16. For a 17-character field those are the last four digits of the
                ' 16-digit number. A shorter field of length 10 instead shows the characters from
                ' position 7 onward, which is three characters. Math.Max keeps the start at 1 or
                ' higher for very short fields.
                If sTempCard(0).Length >= 17 Then
                    txtcardNum.Text = "************" + sTempCard(0).Substring(13, 4)
                Else
                    txtcardNum.Text = "************" + sTempCard(0).Substring(Math.Max(1, sTempCard(0).Length - 3))
                End If
            End If
            ' Each later array element is trimmed and appended after a single space. For example,
            ' {"B4111...", "DOE ", "JOHN"} gives " DOE JOHN", with a leading space, in
            ' txtcardName.
            Dim sCardName As String = String.Empty
            For n As Integer = 1 To sTempCard.Length - 1
                If sTempCard(n) <> String.Empty Or sTempCard(n) <> "" Then
                    sCardName += " " & sTempCard(n).Trim
                End If
            Next
            txtcardName.Text = sCardName
        End If
    End Sub

    Private Sub btnMemberTest_Click(sender As Object, e As EventArgs) Handles btnMemberTest.Click
        ' This is the member-card counterpart of btnTest_Click. It readies tbMemberInput so the
        ' next swipe is parsed by its TextChanged handler.
        tbMemberInput.Enabled = True
        tbMemberInput.Clear()
        TbMemberResult.Clear()
        tbMemberInput.Focus()
    End Sub

    Private Sub tbMemberInput_TextChanged(sender As Object, e As EventArgs) Handles tbMemberInput.TextChanged
        ' The member test uses its own manual read bounds and track settings, but it shares
        ' CheckTrackInfo and FilterTrackInfo with the user-card test. Blank bounds are defaulted
        ' to "0" in the same way.
        If String.IsNullOrEmpty(txtMManualReadFr.Text) Then
            txtMManualReadFr.Text = "0"
        End If
        If String.IsNullOrEmpty(txtMManualReadTo.Text) Then
            txtMManualReadTo.Text = "0"
        End If
        Dim sTemp As String
        If CheckTrackInfo(tbMemberInput.Text, cboMemberTrackNum.Text, cboMemberStartWith.Text, cboMemberEndWith.Text, cboMemberColumn.Text, cboMemberFieldSeparator.Text, txtMManualReadFr.Text, txtMManualReadTo.Text) Then
            sTemp = FilterTrackInfo(tbMemberInput.Text, cboMemberTrackNum.Text, cboMemberStartWith.Text, cboMemberEndWith.Text, cboMemberColumn.Text, cboMemberFieldSeparator.Text, txtMManualReadFr.Text, txtMManualReadTo.Text)
            ' Unlike the user-card test, the result box is not made visible here. A successful
            ' parse only replaces its text.
            If sTemp <> String.Empty Then
                TbMemberResult.Text = sTemp
            End If
        End If
    End Sub

    Private Sub chkUserToSmDetail_CheckedChanged(sender As Object, e As EventArgs)
        ' Master and detail are exclusive options, but neither is required. Checking one clears
        ' the other, while unchecking leaves both off.
        If chkUserToSmDetail.Checked = True Then
            chkUserToSmMaster.Checked = False
        End If
    End Sub

    Private Sub chkUserToSmMaster_CheckedChanged(sender As Object, e As EventArgs)
        If chkUserToSmMaster.Checked = True Then
            chkUserToSmDetail.Checked = False
        End If
    End Sub

    Private Sub chkAddUserToSm_CheckedChanged(sender As Object, e As EventArgs)
        ' Turning off adding users also unchecks both sub-options. This way no master or detail
        ' choice survives while the parent feature is off.
        If chkAddUserToSm.Checked = True Then
            chkUserToSmMaster.Enabled = True
            chkUserToSmDetail.Enabled = True
        Else
            chkUserToSmMaster.Enabled = False
            chkUserToSmDetail.Enabled = False
            chkUserToSmMaster.Checked = False
            chkUserToSmDetail.Checked = False
        End If
    End Sub

    Private Sub btnLicensedeactivate_Click(sender As Object, e As EventArgs)
        ' CheckDeActivate acts as a gate before the user is even asked to confirm. If it returns
        ' False, nothing else happens.
        If CheckDeActivate() = False Then Exit Sub

        ' After confirmation the license is deactivated, then this form and the main form are
        ' disposed before the system restart is requested. The message warns the user that the
        ' program will terminate.
        If ShowConfirmDialog("Are You Sure To De-Activate License Key? System Will Terminal After De-Activation.") = Windows.Forms.DialogResult.Yes Then
            Dim oSmartLI As SmartLicenseInfo = SmartLicenseInfo.Instance
            oSmartLI.DeactivateLicense()
            oSmartLI = Nothing
            Dispose()
            frmMain.Dispose()
            frmLogin.RestartSystem(False)
        End If
    End Sub

    Private Sub btnLicenseActive_Click(sender As Object, e As EventArgs)
        ' The activation screen is shown first. Then the user is offered a restart whatever the
        ' outcome of that screen, because activation only takes effect after a restart.
        Dim oSmartLI As SmartLicenseInfo = SmartLicenseInfo.Instance
        oSmartLI.ShowLicenseActivationScreen()
        oSmartLI = Nothing
        If ShowConfirmDialog("Activation Will Be Effective After Restart System. Do You Want To Exit System Now?") = Windows.Forms.DialogResult.Yes Then
            Dispose()
            frmMain.Dispose()
            frmLogin.RestartSystem(False)
        End If
    End Sub

    Private Sub btnCheckUpdates_Click(sender As Object, e As EventArgs)
        ' TopMost is turned off so that message boxes and the updater window are not hidden behind
        ' this form.
        Me.TopMost = False
        Dim oSlr As SmartLicenseReader = SmartLicenseReader.Instance
        ' The subscription path needs both a subscription and a positive number of days to expiry.
        ' And evaluates both conditions.
        If oSlr.CoverIsSubscribe And oSlr.CoverDaysToExpire > 0 Then
            Try
                ' check license expiray date
                Dim oSLA As New SLR.SmartLicenseAgent
                ' The cover key is checked by a separate agent. If that check throws, the Catch
                ' block opens the updater anyway, so only an explicit False result blocks it.
                If oSLA.CheckIsCoverDateValid(oSlr.CoverSerialKey) = True Then
                    SmartUpdaterInfo.OpenSmartUpdater()
                Else
                    MessageBox.Show("Cannot open Smart Updater." & vbCrLf & vbCrLf & "Please subscribe Smart Cover in order to enjoy benefits of Smart Cover.", "Open Smart Updater", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                End If
            Catch ex As Exception
                SmartUpdaterInfo.OpenSmartUpdater()
            End Try
        Else
            ' Without a subscription, an unactivated installation is refused once the count from
            ' stTranCount on "AcCSM"/"DocumentNo" reaches 100. At 99 the updater still opens. An
            ' activated installation always opens the updater on this path.
            If SmartLicenseInfo.Instance.IsActivated = False And stTranCount("AcCSM", "DocumentNo") >= 100 Then
                MessageBox.Show("Cannot open Smart Updater, Transaction more than 100." & vbCrLf & vbCrLf & "Please subscribe Smart Cover in order to enjoy benefits of Smart Cover.", "Open Smart Updater", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Exit Sub
            End If
            SmartUpdaterInfo.OpenSmartUpdater()
        End If
        oSlr = Nothing
    End Sub

#End Region

#Region "Save Record"
    Private Sub WizardControl1_FinishClick(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles WCSetting.FinishClick
        ' Settings are saved first. A new sales number is then loaded on the main form only if
        ' none is showing yet.
        SaveRecord()
        If frmMain.lblSalesNo.Text = "" Then 'Auto Load New Sales no.
            frmMain.AddNew()
        End If
        ' When sNewInstall is "N", the install-type marker file in the startup folder is deleted
        ' after saving.
        If sNewInstall = "N" Then
            DeleteFile(Application.StartupPath & "\TnPInstallType.txt")
        End If
    End Sub

    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click
        ' bIsWarningInSaveRecord is read right after SaveRecord. If it is False, the wizard moves
        ' to the next page. If it is set, the wizard stays on the current page and the flag is
        ' cleared so the next save starts from False.
        SaveRecord()
        If bIsWarningInSaveRecord = False Then
            WCSetting.SetNextPage()
        Else
            bIsWarningInSaveRecord = False
        End If
    End Sub
#End Region

#Region "Wizard Page Selection"

    ''' <summary>
    ''' Each menu item below jumps straight to one wizard page by assigning SelectedPage. This
    ''' bypasses the wizard's normal next and back order.
    ''' </summary>
    Private Sub tsmcompany_Click(sender As Object, e As EventArgs) Handles tsmcompany.Click
        WCSetting.SelectedPage = wpCompanyInfo
    End Sub

    Private Sub tmsSync_Click(sender As Object, e As EventArgs) Handles tmsSync.Click
        WCSetting.SelectedPage = WpSync
    End Sub

    Private Sub tmsTerminal_Click(sender As Object, e As EventArgs) Handles tmsTerminal.Click
        WCSetting.SelectedPage = wpTerminalSetting
    End Sub

    Private Sub tmsSales_Click(sender As Object, e As EventArgs) Handles tmsSales.Click
        WCSetting.SelectedPage = wpSales
    End Sub

    Private Sub tmsSystem_Click(sender As Object, e As EventArgs) Handles tmsSystem.Click
        WCSetting.SelectedPage = wpOperation
    End Sub

    Private Sub tmsPrinting_Click(sender As Object, e As EventArgs) Handles tmsPrinting.Click
        WCSetting.SelectedPage = wpPrinting
    End Sub

    Private Sub tmsOpenCounter_Click(sender As Object, e As EventArgs) Handles tmsOpenCounter.Click
        WCSetting.SelectedPage = wpOpenCounter
    End Sub

    Private Sub tmsMisc_Click(sender As Object, e As EventArgs) Handles tmsMisc.Click
        WCSetting.SelectedPage = wpMisc
    End Sub

    Private Sub tmsPOSServer_Click(sender As Object, e As EventArgs) Handles tmsPOSServer.Click
        WCSetting.SelectedPage = wpPOSServer
    End Sub

    Private Sub tmsPromotion_Click(sender As Object, e As EventArgs) Handles tmsPromotion.Click
        WCSetting.SelectedPage = wpPromotion
    End Sub

    Private Sub tmsCashDrawer_Click(sender As Object, e As EventArgs) Handles tmsCashDrawer.Click
        WCSetting.SelectedPage = wpCashDrawer
    End Sub

    Private Sub tmsDisplay_Click(sender As Object, e As EventArgs) Handles tmsDisplay.Click
        WCSetting.SelectedPage = wpDisplay
    End Sub

    Private Sub tmsGHL_Click(sender As Object, e As EventArgs) Handles tmsGHL.Click
        WCSetting.SelectedPage = wpGHL
    End Sub

    Private Sub tmsMagnetic_Click(sender As Object, e As EventArgs) Handles tmsMagnetic.Click
        WCSetting.SelectedPage = wpMagnetic
    End Sub

    Private Sub tmsWeighing_Click(sender As Object, e As EventArgs) Handles tmsWeighing.Click
        WCSetting.SelectedPage = wpWeighing
    End Sub

    Private Sub tmsGkashMpos_Click(sender As Object, e As EventArgs) Handles tmsGkashMpos.Click
        WCSetting.SelectedPage = wpGKash
    End Sub

    Private Sub tmsRevenueTerminal_Click(sender As Object, e As EventArgs) Handles tmsRevenueTerminal.Click
        WCSetting.SelectedPage = wpRevenueTerminal
    End Sub

    Private Sub tmsActivation_Click(sender As Object, e As EventArgs) Handles tmsActivation.Click
        WCSetting.SelectedPage = wpActivation
    End Sub


    Private Sub WCSetting_SelectedPageChanged(sender As Object, e As DevExpress.XtraWizard.WizardPageChangedEventArgs) Handles WCSetting.SelectedPageChanged
        ' The Save button is hidden only on the welcome, activation and completion pages, which
        ' are matched by control name. Every other page shows it.
        If WCSetting.SelectedPage.Name.ToString = "wpWelcome" Or WCSetting.SelectedPage.Name.ToString = "wpActivation" Or WCSetting.SelectedPage.Name.ToString = "wpComplete" Then
            btnSave.Visible = False
        Else
            btnSave.Visible = True
        End If
        ' Focus goes to the first input of the page at each index, so these indexes depend on the
        ' order of pages in WCSetting. Indexes 0, 9, 12 and anything above 16 have no case and
        ' leave focus where it was.
        Select Case WCSetting.SelectedPageIndex
            Case 1
                txtCompanyName.Focus()
            Case 2
                txtDownCounter.Focus()
            Case 3
                txtTerminal.Focus()
            Case 4
                txtDefaultCardId.Focus()
            Case 5
                cboStartupScreen.Focus()
            Case 6
                rgPrinting.Focus()
            Case 7
                txtCounterOpenAmount.Focus()
            Case 8
                chkTALoginPwdType.Focus()
            Case 10
                chkLinkDrawer.Focus()
            Case 11
                chkLinkDisplay.Focus()
            Case 13
                cboTrackNum.Focus()
            Case 14
                chkIsWeighing.Focus()
            Case 15
                txtInCardMerchantId.Focus()
            Case 16
                btnLicenseActive.Focus()
        End Select
    End Sub

    Private Sub WCSetting_Click(sender As Object, e As EventArgs)
    End Sub

    Private Sub GroupBox22_Enter(sender As System.Object, e As EventArgs)

    End Sub

    Private Sub wpWelcome_Click(sender As System.Object, e As EventArgs)

    End Sub

    Private Sub ContextMenuStrip1_Opening(sender As Object, e As System.ComponentModel.CancelEventArgs)

    End Sub

#End Region

#Region "Manual Read"
    Private Sub txtManualReadFr_TextChanged(sender As Object, e As EventArgs)
        ' Entering either manual read bound turns off the track parsing combos. They are
        ' re-enabled only when both bounds are empty again. Their values are kept while they are
        ' disabled.
        If String.IsNullOrEmpty(txtManualReadFr.Text) = False Or String.IsNullOrEmpty(txtManualReadTo.Text) = False Then
            cboTrackNum.Enabled = False
            cboUserStartedWith.Enabled = False
            cboUserEndWith.Enabled = False
            cboUserColumn.Enabled = False
            cboColumnSeparator.Enabled = False
        End If
        If String.IsNullOrEmpty(txtManualReadFr.Text) = True And String.IsNullOrEmpty(txtManualReadTo.Text) = True Then
            cboTrackNum.Enabled = True
            cboUserStartedWith.Enabled = True
            cboUserEndWith.Enabled = True
            cboUserColumn.Enabled = True
            cboColumnSeparator.Enabled = True
        End If
    End Sub

    Private Sub txtMManualReadFr_TextChanged(sender As Object, e As EventArgs)
        ' This is the member-card version of the rule above and applies to its own five combos. It
        ' must be kept in step with txtMManualReadTo_TextChanged.
        If String.IsNullOrEmpty(txtMManualReadFr.Text) = False Or String.IsNullOrEmpty(txtMManualReadTo.Text) = False Then
            cboMemberStartWith.Enabled = False
            cboMemberEndWith.Enabled = False
            cboMemberColumn.Enabled = False
            cboMemberFieldSeparator.Enabled = False
            cboMemberTrackNum.Enabled = False
        End If
        If String.IsNullOrEmpty(txtMManualReadFr.Text) = True And String.IsNullOrEmpty(txtMManualReadTo.Text) = True Then
            cboMemberStartWith.Enabled = True
            cboMemberEndWith.Enabled = True
            cboMemberColumn.Enabled = True
            cboMemberFieldSeparator.Enabled = True
            cboMemberTrackNum.Enabled = True
        End If
    End Sub

    Private Sub txtManualReadTo_TextChanged(sender As Object, e As EventArgs)
        ' This repeats the logic of txtManualReadFr_TextChanged. Editing either bound therefore
        ' gives the same combo state.
        If String.IsNullOrEmpty(txtManualReadFr.Text) = False Or String.IsNullOrEmpty(txtManualReadTo.Text) = False Then
            cboTrackNum.Enabled = False
            cboUserStartedWith.Enabled = False
            cboUserEndWith.Enabled = False
            cboUserColumn.Enabled = False
            cboColumnSeparator.Enabled = False
        End If
        If String.IsNullOrEmpty(txtManualReadFr.Text) = True And String.IsNullOrEmpty(txtManualReadTo.Text) = True Then
            cboTrackNum.Enabled = True
            cboUserStartedWith.Enabled = True
            cboUserEndWith.Enabled = True
            cboUserColumn.Enabled = True
            cboColumnSeparator.Enabled = True
        End If
    End Sub

    Private Sub txtMManualReadTo_TextChanged(sender As Object, e As EventArgs)
        ' This repeats txtMManualReadFr_TextChanged, so the member combos react the same way
        ' whichever bound is edited.
        If String.IsNullOrEmpty(txtMManualReadFr.Text) = False Or String.IsNullOrEmpty(txtMManualReadTo.Text) = False Then
            cboMemberStartWith.Enabled = False
            cboMemberEndWith.Enabled = False
            cboMemberColumn.Enabled = False
            cboMemberFieldSeparator.Enabled = False
            cboMemberTrackNum.Enabled = False
        End If
        If String.IsNullOrEmpty(txtMManualReadFr.Text) = True And String.IsNullOrEmpty(txtMManualReadTo.Text) = True Then
            cboMemberStartWith.Enabled = True
            cboMemberEndWith.Enabled = True
            cboMemberColumn.Enabled = True
            cboMemberFieldSeparator.Enabled = True
            cboMemberTrackNum.Enabled = True
        End If
    End Sub

    Private Sub beFile_Click(sender As Object, e As EventArgs)
        ' This is the file picker for the file output option. It starts in the startup folder and
        ' keeps the old path if the user cancels.
        OpenFileDialog.InitialDirectory = Application.StartupPath
        If OpenFileDialog.ShowDialog = System.Windows.Forms.DialogResult.OK Then
            beFile.Text = OpenFileDialog.FileName
        End If
    End Sub

    Private Sub rbCCTVPrinter_CheckedChanged(sender As Object, e As EventArgs)
        ' Choosing the printer option disables the file picker. The opposite radio handler then
        ' controls the printer combo.
        If rbCCTVPrinter.Checked = True Then
            beFile.Enabled = False
        Else
            beFile.Enabled = True
        End If
    End Sub

    Private Sub rbCCTVFile_CheckedChanged(sender As Object, e As EventArgs)
        ' Choosing the file option disables the printer combo. Together with
        ' rbCCTVPrinter_CheckedChanged, only the control for the selected output stays usable.
        If rbCCTVFile.Checked = True Then
            cboPrinter.Enabled = False
        Else
            cboPrinter.Enabled = True
        End If
    End Sub
#End Region

#Region "InCard"
    Private Sub btnInCardRegister_Click(sender As Object, e As EventArgs) Handles btnInCardRegister.Click
        ' The merchant ID, terminal ID and secure code are checked in that order. The first empty
        ' one produces a message and gets focus, and nothing is saved or sent.
        If txtInCardMerchantId.Text = "" Then
            Call ShowWaitDialog("Please Key in InCard Merchant ID.", True, "")
            txtInCardMerchantId.Focus()
            Exit Sub
        End If

        If txtInCardTerminalId.Text = "" Then
            Call ShowWaitDialog("Please Key in InCard Terminal ID.", True, "")
            txtInCardTerminalId.Focus()
            Exit Sub
        End If

        If txtInCardSecureCode.Text = "" Then
            Call ShowWaitDialog("Please Key in InCard Secure Code.", True, "")
            txtInCardSecureCode.Focus()
            Exit Sub
        End If

        If ShowConfirmDialog("Save the Setting and Continue InCard Activation Now?") = Windows.Forms.DialogResult.Yes Then
            Try
                ' Settings are saved before contacting the server, so they persist even when
                ' activation fails or throws.
                SaveRecord()
                Dim sApprovalCode As String
                Dim oIncard As New SmartIncardManager
                Dim oIncardServer As New SmartIncard

                Dim iInCardMode As Integer
                ' The mode number sent to DoActivate is 1 for production, 2 for testing and 3 for
                ' any other choice.
                If rbInCardProduction.Checked Then
                    iInCardMode = 1
                ElseIf rbInCardTesting.Checked Then
                    iInCardMode = 2
                Else
                    iInCardMode = 3
                End If

                sApprovalCode = oIncard.DoActivate(txtInCardMerchantId.Text, txtInCardTerminalId.Text, txtInCardSecureCode.Text, iInCardMode)
                ' An empty approval code means activation failed. The secure code and MAC address
                ' are blanked both on screen and in the terminal's settings row.
                If sApprovalCode = "" Then
                    'Clear Fields Incase Failed to Activate
                    txtInCardSecureCode.Text = ""
                    OpenSql("Update SysTerminalSetting Set InCardSecureCode = '',InCardMacAddress=''  Where Terminal = " & stQuotedStr(sTerminal))

                    lblInCardActivate.Text = "Not Yet Activated"
                    lblInCardActivate.ForeColor = Color.Red
                Else
                    ' On success the approval code is stored through the database function
                    ' dbo.fn_Encriptar together with the MAC address read from SmartIncard. The
                    ' settings group is then locked.
                    OpenSql("Update SysTerminalSetting Set InCardSecureCode = dbo.fn_Encriptar(" & stQuotedStr(sApprovalCode) & "),InCardMacAddress = " & stQuotedStr(oIncardServer.MacAddress) & " Where Terminal = " & stQuotedStr(sTerminal))

                    lblInCardActivate.Text = "Activated"
                    lblInCardActivate.ForeColor = Color.Green

                    gbInCardSetting.Enabled = False

                    Dim sSqlSelect As String
                    ' The report query adds the entered values as extra columns to every
                    ' SysCompanyProfile row. It shows only the first and last characters of the
                    ' approval code. For example, "A1234Z" becomes "AxxxxxxxxZ", and a
                    ' one-character code "A" becomes "AxxxxxxxxA".
                    sSqlSelect = "Select * ," & stQuotedStr(txtInCardMerchantId.Text) & "as InCardMerchantID," & stQuotedStr(txtInCardTerminalId.Text) & " as InCardTerminalID," & stQuotedStr(txtInCardSecureCode.Text) & " as InCardSecureCode," & stQuotedStr(oIncardServer.MacAddress) & " as MacAddress," & stQuotedStr(sApprovalCode.Substring(0, 1) & "xxxxxxxx" & sApprovalCode.Substring(sApprovalCode.Length - 1, 1)) & " as InCardApprovalCode," & stQuotedStr(sTerminal) & " as TerminalID From SysCompanyProfile"
                    GenerateReport(sSqlSelect, "InCardActivation", "InCardActivation.mrt", 2, "")

                End If
            Catch ex As Exception
                ' Any exception from saving, activating, updating or reporting is sent to
                ' CatchError under code 98100 with the exception message.
                CatchError(98100, "Error Connecting to InCard Server", ex.Message)
            End Try
        End If
    End Sub

    Private Sub tmsIncard_Click(sender As Object, e As EventArgs)
        WCSetting.SelectedPage = wpIncard
    End Sub

    Private Sub frmSetupWizard_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        ' Shift+F1 unhides the license deactivate button and the hidden card-terminal settings.
        ' The modifier must be exactly Shift, so Ctrl+Shift+F1 does nothing.
        If e.KeyCode = Keys.F1 Then
            If Control.ModifierKeys = Keys.Shift Then
                btnLicensedeactivate.Visible = True
                ' With the first server selected, only the endpoint group matching the checked
                ' environment radio is shown. If none of the three radios is checked, all three
                ' groups keep their current visibility. The second server shows the API endpoint
                ' group instead.
                If rbInCardServer1.Checked Then
                    If rbInCardProduction.Checked Then
                        gbInCardProduction.Visible = True
                        gbInCardTesting.Visible = False
                        gbInCardOther.Visible = False
                    ElseIf rbInCardTesting.Checked Then
                        gbInCardProduction.Visible = False
                        gbInCardTesting.Visible = True
                        gbInCardOther.Visible = False
                    ElseIf rbInCardLifeStyle.Checked Then
                        gbInCardProduction.Visible = False
                        gbInCardTesting.Visible = False
                        gbInCardOther.Visible = True
                    End If
                    gbInCardAPIEndPoint.Visible = False
                Else
                    gbInCardProduction.Visible = False
                    gbInCardTesting.Visible = False
                    gbInCardOther.Visible = False
                    gbInCardAPIEndPoint.Visible = True
                End If
                lblInCardSecureCode.Visible = True
                txtInCardSecureCode.Visible = True
                gbInCardSetting.Enabled = True
                btnInCardRegister.Enabled = True
                lblBusinessTime.Visible = True
                BusinessCutOffTime.Visible = True
                txtInCardMerchantId.Enabled = True
                txtInCardTerminalId.Enabled = True
                rbInCardLifeStyle.Enabled = True
                rbInCardProduction.Enabled = True
                rbInCardTesting.Enabled = True
                lblInCardServer.Visible = True
                rbInCardServer1.Visible = True
                rbInCardServer2.Visible = True
                lblSecurityProtocol.Visible = True
                cbTLS.Visible = True
                gbIncardRequestTime.Visible = True
                chkEnableINCardAPIRequestLog.Visible = True
            End If
        End If
    End Sub

#End Region

    Private Sub cboDefaultCardGroup_KeyPress(sender As Object, e As KeyPressEventArgs) Handles cboDefaultCardGroup.KeyPress
        ' Handled is set to True before any test, so every keystroke is swallowed whatever the
        ' checks below decide. Only pasted or programmatic text can change the combo.
        e.Handled = True
        ' The range A-z also matches the six characters that lie between Z and a in character
        ' order. Matching keys are replaced by a backspace character and also marked handled.
        If e.KeyChar Like "[A-z]" Then e.Handled = True
        If e.KeyChar Like "[A-z]" Then
            ' This cancels the event (i.e. no letters entered in the textbox)
            e.KeyChar = ChrW(Keys.Back)
            e.Handled = True
        End If

        If IsNumeric(e.KeyChar) Then

            e.Handled = True

        End If
    End Sub

    ''' <summary>
    ''' This single handler serves all three environment radios. A click hides every endpoint group,
    ''' and they reappear only through the Shift+F1 reveal.
    ''' </summary>
    Private Sub rbInCardProduction_Click(sender As Object, e As EventArgs) Handles rbInCardTesting.Click, rbInCardProduction.Click, rbInCardLifeStyle.Click
        gbInCardProduction.Visible = False
        gbInCardTesting.Visible = False
        gbInCardOther.Visible = False
    End Sub

    Private Sub GroupBox14_Enter(sender As Object, e As EventArgs) Handles GroupBox14.Enter

    End Sub


    Private Sub rbTax1CompoundTax_CheckedChanged(sender As Object, e As EventArgs)

    End Sub

    Private Sub rbTax1NonCompoundTax_CheckedChanged(sender As Object, e As EventArgs)

    End Sub

    Private Sub Label122_Click(sender As Object, e As EventArgs) Handles Label122.Click

    End Sub

    Private Sub Label31_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub MYEGEISIntegrationToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles MYEGEISIntegrationToolStripMenuItem.Click
        WCSetting.SelectedPage = wpMyegEIS
    End Sub

    Private Sub txtMManualRedFr_TextChanged(sender As Object, e As EventArgs)

    End Sub

    Private Sub chkUseFloorPlan_CheckedChanged(sender As Object, e As EventArgs)

    End Sub

    Private Sub Label126_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub chkPrintPayMulti_CheckedChanged(sender As Object, e As EventArgs)

    End Sub

    Private Sub tmsSolvaDexIntegrationSetting_Click(sender As Object, e As EventArgs) Handles tmsSolvaDexIntegrationSetting.Click
        WCSetting.SelectedPage = wpSolvaDex
    End Sub

    Private Sub chkAutoRefresh_CheckedChanged(sender As Object, e As EventArgs) Handles chkAutoRefresh.CheckedChanged
        ' An EditValue of "N" makes both auto-refresh fields read-only. Any other value unlocks
        ' them and fills in defaults first.
        If chkAutoRefresh.EditValue = "N" Then
            txtAutoRefreshIn.ReadOnly = True
            txtAutoRefreshTimeFormat.ReadOnly = True
        Else
            ' A blank time format is set to the first entry. Then a zero interval becomes 60 when
            ' that first format is selected, or 1 for any other format. For example, turning the
            ' option on with nothing set gives format 0 and an interval of 60.
            If String.IsNullOrEmpty(txtAutoRefreshTimeFormat.EditValue) Then
                txtAutoRefreshTimeFormat.SelectedIndex = 0
            End If
            If txtAutoRefreshIn.EditValue = 0 Then
                If txtAutoRefreshTimeFormat.SelectedIndex = 0 Then
                    txtAutoRefreshIn.EditValue = 60
                Else
                    txtAutoRefreshIn.EditValue = 1
                End If
            End If
            txtAutoRefreshIn.ReadOnly = False
            txtAutoRefreshTimeFormat.ReadOnly = False
        End If
    End Sub

    Private Sub chkCreditCardPrintDuplicate_CheckedChanged(sender As Object, e As EventArgs) Handles chkCreditCardPrintDuplicate.CheckedChanged

    End Sub

    Private Sub lblGKashDriver_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles lblGKashDriver.LinkClicked
        ' Clicking the link starts the browser executable with the driver download address as its
        ' argument. No error handling surrounds the call.
        System.Diagnostics.Process.Start("IExplore.exe", "http://www.posvendor.example/updater/driver/datecs_usb_driver.exe")
    End Sub
End Class
