' Runs the payment screen's confirm and cancel paths, its keyboard shortcuts, the auto-close
' countdown, and the discount and service-tax buttons. Confirming checks the keyed amounts against
' the total, may ask for a negative total to be approved, and may verify a voucher card PIN
' through a JSON balance check before opening the drawer, printing, calling Payment and
' DoUpdateStatus. The main panel is disabled at the start of confirming and re-enabled on each
' early exit, and ctrCurr (set by the Leave handler) decides where focus returns. Cancelling
' closes and disposes the form first, then asks frmMain to undo the new sale for refund, renewal,
' top-up and online-order flows.
Imports Newtonsoft.Json

Partial Public Class frmPayment
    Inherits System.Windows.Forms.Form

#Region "Variables"

#End Region

#Region "Controls"
#End Region

#Region "OK"
    ''' <summary>
    ''' Validation runs in a fixed order: amounts present, then totals, then negative-total
    ''' approval, then card PIN. Each rejection shows a message, re-enables the panel and leaves
    ''' before any payment is written.
    ''' </summary>
    Public Sub btnPaymentOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPaymentOK.Click

        ' A new button is used unless the click came from a payment-type button, so staff-meal
        ' Payment always receives an instance.
        Dim cashtype As New PaymentTypeButton

        ' The check compares the full type name including its namespace as a string, so it stops
        ' matching if that namespace changes.
        If sender.GetType.ToString = "TouchNPos.PaymentTypeButton" Then
            cashtype = CType(sender, PaymentTypeButton)
        End If

        ' Blocks repeat clicks while validating; every Exit Sub below calls SetEnable to undo
        ' this.
        SetDisable()

        'Allow Payment Amount is empty for Complimentary Payment Type
        If txtCash.Text = "" And txtCard.Text = "" And txtOther.Text = "" Then
            ShowWaitDialog("Please key in the Payment Amount.", True, "")
            SetEnable()
            txtCash.Focus()
            Exit Sub
        End If

        ' Deposit payments skip all amount-versus-total checks.
        If bPayDeposit = False Then
            ' The change label shows a balance due without its sign, so the sign is worked out
            ' again here.
            Dim total As Decimal = CDec(lblTotal.Text), change As Decimal = CalChange()
            ' Example: total 50 with CalChange returning -10 is rejected; a zero or negative total
            ' never reaches this rejection.
            If total > 0 And change < 0 Then
                ShowWaitDialog("Payment less than the Total Amount.", True, "")
                SetEnable()
                Try
                    ' ctrCurr is Nothing until a watched text box has been left, so the Catch
                    ' falls back to the cash box.
                    ctrCurr.Focus()
                Catch
                    txtCash.Focus()
                End Try
                Exit Sub
            End If
            ' With the direct payment link active, an exact zero change but a tender sum that
            ' differs from the total is rejected, e.g. total 30, sum 35, change 0 gives "more
            ' than".
            Dim boolIsCheckRazerPayLink As Boolean = RazerDirectPaymentLinkContainer_frmPayment.GetInstance.IsCheckRazerDirectPaymentLink
            Dim sum As Decimal = fCash + fCard + fOther
            If boolIsCheckRazerPayLink Then
                If sum <> total And change = 0 Then
                    If sum > total Then
                        ShowWaitDialog("Payment is more than the Total Amount without change.", True, "")
                    ElseIf sum < total Then
                        ShowWaitDialog("Payment is less than the Total Amount without change.", True, "")
                    End If
                    ' Clearing the combo also clears the cached selected payment type, because it
                    ' is re-read from the now empty combo text.
                    cboPaymentType.SelectedIndex = -1
                    FSelectedPaymentType = cboPaymentType.Text
                    SetEnable()
                    Try
                        ctrCurr.Focus()
                    Catch
                        txtCash.Focus()
                    End Try
                    Exit Sub
                End If
            End If
            ' When overpaying is not allowed, any difference fails regardless of change: total 20
            ' with 25 tendered is rejected.
            If CheckIsAllowExceedPayment() = False Then
                If sum <> total Then
                    If sum > total Then
                        ShowWaitDialog("Payment is more than the Total Amount without change.", True, "")
                    ElseIf sum < total Then
                        ShowWaitDialog("Payment is less than the Total Amount without change.", True, "")
                    End If
                    cboPaymentType.SelectedIndex = -1
                    FSelectedPaymentType = cboPaymentType.Text
                    SetEnable()
                    Try
                        ctrCurr.Focus()
                    Catch
                        txtCash.Focus()
                    End Try
                    Exit Sub
                End If
            End If
        End If

        ' Outside refunds a total below zero needs both a Yes and the access right 10046; a No or
        ' a failed access check returns to the form.
        If frmMain.bRefund = False Then
            If CDec(lblTotal.Text) < 0 Then
                If ShowConfirmDialog("Total Amount is Less Than 0.Do You Want to Continue?") = Windows.Forms.DialogResult.Yes Then
                    If CheckUserAccess("10046") = False Then
                        SetEnable()
                        Try
                            ctrCurr.Focus()
                        Catch
                            txtCash.Focus()
                        End Try
                        Exit Sub
                    End If
                Else
                    SetEnable()
                    Try
                        ctrCurr.Focus()
                    Catch
                        txtCash.Focus()
                    End Try
                    Exit Sub
                End If
            End If
        End If

        ' PIN checking applies when the payment rows hold an INCARDVC line or a Z007 promotion
        ' exists, unless the bypass flag is set.
        If bINCardVoucherVerify = True Then
            Dim drAcp As DataRow = CType(frmMain.BSAccsm.Current, DataRowView).Row
            Dim bINCardCheck As Boolean = False
            If Me.FNBDataSet.AcCSMPayment.Select("PaymentType = " & stQuotedStr("INCARDVC")).Length > 0 Then
                bINCardCheck = True
            End If
            Dim drcheck As DataRow() = frmMain.FNBDataSet.AcCSDPromotionType.Select("AcPromotionSettingID='Z007'") 'Check OTC
            If drcheck.Length > 0 Then
                bINCardCheck = True
            End If
            If bIsByPassIncardPin Then
                bINCardCheck = False
            End If

            If bINCardCheck Then
                ' The PIN is only requested when the card setting is "1" and the password timer is
                ' not running.
                If frmMain.NewSmartInCard.VoucherCardPinEn = "1" Then
                    If Not tmIncardPassword.Enabled Then
                        ' A cached password is reused; the prompt appears only when none is held.
                        If sInCardPassword = "" Then
                            InCardPasswordForm = New frmInCardPassword
                            InCardPasswordForm.ShowPaymentIncardPassword(Me)
                        End If
                        Dim smInCard As New SmartIncardManager
                        Dim InCard As New SmartIncard
                        ' With an empty session code the balance call is skipped and payment
                        ' continues unverified.
                        If frmMain.NewSmartInCard.SesCode <> "" Then
                            ' An empty reply is treated as the workstation being offline.
                            Dim sInCardBalance As String = smInCard.CheckBalance(drAcp("InCardNo").ToString, sInCardPassword, "2", 0)
                            If sInCardBalance <> "" Then
                                Dim jsonData As Object = JsonConvert.DeserializeObject(sInCardBalance)
                                ' Status must be BALANCE or COMPLETE and CardPinVerified anything
                                ' but "0"; each failure clears the cached PIN so the next attempt
                                ' prompts again.
                                If jsonData("Status") = "BALANCE" Or jsonData("Status") = "COMPLETE" Then
                                    If jsonData("CardPinVerified") = "0" Then
                                        ShowWaitDialog("Pin verification Failed, Please Reenter Pin to redeem Voucher.", True, "")
                                        sInCardPassword = ""
                                        SetEnable()
                                        Exit Sub
                                    End If
                                Else
                                    ShowWaitDialog("Pin verification Failed, Please Reenter Pin to redeem Voucher.", True, "")
                                    sInCardPassword = ""
                                    SetEnable()
                                    Exit Sub
                                End If
                            Else
                                ShowWaitDialog("WorkStation Offline, not able to Verify Pin.", True, "")
                                sInCardPassword = ""
                                SetEnable()
                                Exit Sub
                            End If
                        End If
                    End If
                End If
            End If
        End If

        ' Staff meals refuse any stock remark and pass the clicked payment-type button on to
        ' Payment.
        If IsStaffmeal = True Then
            If frmMain.FNBDataSet.AcCSDStockRemark.Count > 0 Then
                'New! 10 Sept 2009
                Call ShowWaitDialog("Stock Remark Not Applicable for Staff Meal, Payment Abort", True, "")
                SetEnable()
                Exit Sub
            End If
            'New! 10 Sept 2009
            If DefaultSetting.sDrawerCreditCard = "N" And fCash = 0 Then
                'Do Nothing
            Else
                KickDrawer(False)
            End If
            ' With printing mode 2 the detail binding is moved to its last row before
            ' ScanPrintBody is called.
            If DefaultSetting.iReceiptPrinting = 2 Then
                frmMain.BSAccsD.MoveLast()

                frmMain.ScanPrintBody()

            End If

            Payment(cashtype)
        Else
            'New! 10 Sept 2009
            If DefaultSetting.sDrawerCreditCard = "N" And fCash = 0 And frmMain.bIsRefundDeposit = False Then
                'Do Nothing
            Else
                KickDrawer(False)
            End If

            If DefaultSetting.iReceiptPrinting = 2 Then
                frmMain.BSAccsD.MoveLast()

                frmMain.ScanPrintBody()

            End If

            Payment()
        End If
        ' These resets and the display timer run after Payment but before DoUpdateStatus, so they
        ' take effect even if the status update then fails.
        frmMain.sIsPrintHeader = "Y"
        frmMain.dDisplayValue = 0
        If DefaultSetting.sIsLinkScreenDisplay = "Y" Then
            If DefaultSetting.sIsUseNewScreenDisplay = "Y" Then
                'New! New Customer Display
                frmDisplay2.TimerRefreshChange.Enabled = True
            Else
                frmDisplay.TimerRefreshChange.Enabled = True
            End If

        End If
        cashtype.Dispose()
        ' A failed status update leaves the form open and usable; success raises frmMain's
        ' online-order completion flags instead.
        If Not DoUpdateStatus() Then
            SetEnable()
            Exit Sub
        Else
            If bIsOnlineOrderDocument Then
                frmMain.bIsOnlineOrderPaymentComplete = True
            End If
            If frmMain.bIsOnlineOrderDocument_RefundToDriver = True Or frmMain.bIsOnlineOrderDocument_RefundByItemToUser = True Or frmMain.bIsOnlineOrderDocument_RefundToUser = True Then
                frmMain.bIsOnlineOrderRefundComplete = True
            End If

        End If
    End Sub
#End Region

#Region "Cancel"
    ''' <summary>
    ''' Cancellation is refused once a points/credits redemption has an approval number or a
    ''' confirmed payment type exists; otherwise each active special flow asks for its own
    ''' confirmation, and a No stops the cancel.
    ''' </summary>
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click, btnCancel2.Click
        Dim drAcp As DataRow = CType(frmMain.BSAccsm.Current, DataRowView).Row
        If drAcp("InCardRedeemApprovalNo").ToString <> "" Then
            ShowWaitDialog("Points/Credits Redemption Confirmed, Not Allow to Cancel Payment", True, "")
            Exit Sub
        End If

        If CheckPayTypeExist() = True Then
            ShowWaitDialog("Points/Credits or Other Payment Confirmed, Not Allow to Cancel Payment", True, "")
        Else
            If frmMain.bIsSmartInCardRenew = True Then
                If ShowConfirmDialog("Are You Sure to Cancel INCard Renewal?") = Windows.Forms.DialogResult.No Then Exit Sub
            End If

            If frmMain.isInCardPrepaidTopup = True Then
                If ShowConfirmDialog("Are You Sure to Cancel INCard Prepaid TopUp?") = Windows.Forms.DialogResult.No Then Exit Sub
            End If
            'Check Refund Mifare Topup - 20190312

            If frmMain.isMifareTopup = True Then
                If ShowConfirmDialog("Are You Sure to Cancel Mifare Card Top up?") = Windows.Forms.DialogResult.No Then Exit Sub
            End If
            If frmMain.bRefund = True Then
                If ShowConfirmDialog("Are You Sure to Cancel Refund Transaction?") = Windows.Forms.DialogResult.No Then Exit Sub
            End If

            ' With credit checking on, a cashier other than the document's creator in PAYMENT
            ' sales type needs access right 10183, after which the sales type is cleared.
            If DefaultSetting.sCheckUserCredit = "Y" And DefaultSetting.iTypeCheckUserCredit = 0 Then
                If frmMain.BSAccsD.Count > 0 Then
                    'New! Add saletype=PAYMENT
                    If frmLogin.sCashier <> drAcp("CreateBy").ToString And DefaultSetting.sGoToSalesType = "PAYMENT" Then
                        If CheckUserAccess("10183") = False Then Exit Sub
                        DefaultSetting.sGoToSalesType = ""
                    End If
                End If
            End If

            Dim sInvoice As String = drAcp("documentno").ToString
            ' The payment log is removed before the form closes so the sale returns without tender
            ' lines.
            DeleteAcCSMPaymentLog()

            frmMain.dDisplayValue = 0
            If DefaultSetting.sIsLinkScreenDisplay = "Y" Then
                If DefaultSetting.sIsUseNewScreenDisplay = "Y" Then
                    'New! New Customer Display
                    frmDisplay2.RefreshScreen()
                Else
                    frmDisplay.RefreshScreen()
                End If
            End If
            ' The form is closed and disposed before the undo steps, which still run afterwards
            ' and read this form's fields.
            MyBase.Close()
            MyBase.Dispose()

            ' Each flag that is set triggers its own UndoNewSales call, so one cancel can call it
            ' more than once.
            If frmMain.bRefund Then
                frmMain.UndoNewSales()
            End If
            If frmMain.bIsSmartInCardRenew Then
                frmMain.UndoNewSales()
            End If
            If frmMain.isMifareTopup Then
                frmMain.UndoNewSales()
            End If
            If frmMain.isInCardPrepaidTopup Then
                frmMain.UndoNewSales()
            End If
            ' An order counts as present only when both status and ID are non-empty.
            If Not String.IsNullOrEmpty(sOrderStatus) And Not String.IsNullOrEmpty(sOrderID) Then
                frmMain.UndoNewSales()
            End If
            ' Stopping the password timer also drops the cached PIN, so the next payment prompts
            ' again.
            If tmIncardPassword.Enabled = True Then
                tmIncardPassword.Enabled = False
                sInCardPassword = ""
            End If
            If bIsOnlineOrderDocument Or
               frmMain.bIsOnlineOrderDocument_RefundAsInCardPrepaidTopUp Or
               frmMain.bIsOnlineOrderDocument_RefundToDriver Or
               frmMain.bIsOnlineOrderDocument_RefundByItemToUser Or
               frmMain.bIsOnlineOrderDocument_RefundToUser Then
                frmMain.UndoNewSales()
            End If

            frmMain.bIsRevenuePaymentRefund = False
            ' Cross-terminal documents restore the stored terminal connection string on cancel.
            If frmMain.bIsCrossTerminalDocument = True Then
                frmMain.SetTerminalPOSConnectionString(frmMain.sTerminalConnectionStr)
            End If
        End If
    End Sub
#End Region

#Region "Exit"
    Private Sub txtCardNo_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCardNo.TextChanged
    End Sub
#End Region

#Region "Change Money"
    ''' <summary>
    ''' Escape cancels and, for an order with status and ID, flags the cancel on frmMain; F5 to F8
    ''' do nothing; F9 adds a line; Ctrl+B, Ctrl+P and Ctrl+8 open the keyboard, reprint and select
    ''' deposit.
    ''' </summary>
    Private Sub frmPayment_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode
            Case Keys.Escape
                btnCancel_Click(sender, e)
                If Not String.IsNullOrEmpty(sOrderStatus) And Not String.IsNullOrEmpty(sOrderID) Then
                    frmMain.IsCancelPayment = True
                End If
            Case Keys.F5
            Case Keys.F6
            Case Keys.F7
            Case Keys.F8
            Case Keys.F9
                btnAdd.PerformClick()
            Case Keys.B
                ' ModifierKeys must equal Control exactly, so Ctrl+Shift+B does not match.
                If Control.ModifierKeys = Keys.Control Then
                    btnKeyboard_Click(sender, e)
                End If
            Case Keys.P
                If Control.ModifierKeys = Keys.Control Then
                    btnReprintReceipt_Click(sender, e)
                End If
            Case Keys.NumPad8, Keys.D8
                If Control.ModifierKeys = Keys.Control Then
                    rdDeposit.PerformClick()
                End If
        End Select

        ' Any Ctrl combination is also matched against payment-type button shortcuts, so Ctrl+P
        ' can both reprint and click a button set to "Ctrl+P".
        If e.Control = True Then
            Dim keycombine As String = String.Empty
            ' Codes 48 to 57 are the top-row digits; dropping the "D" turns D5 into "Ctrl+5",
            ' while other keys keep their name, e.g. "Ctrl+F1".
            If e.KeyValue >= 47 And e.KeyValue <= 58 Then
                keycombine = "Ctrl+" & Replace(e.KeyCode.ToString, "D", "")
            ElseIf e.KeyCode = Keys.ControlKey Then
                'Do Nuthing
            Else
                keycombine = "Ctrl+" & e.KeyCode.ToString
            End If
            If keycombine <> String.Empty Then
                For Each ctrl As Control In pnlPaymentType.Controls
                    If TypeOf ctrl Is PaymentTypeButton Then
                        Dim ctrlbtn As PaymentTypeButton = CType(ctrl, PaymentTypeButton)
                        ' Only the first button whose shortcut matches is clicked.
                        If ctrlbtn.ShortCutKey = keycombine Then
                            ctrlbtn.PerformClick()
                            Exit Sub
                        End If
                    End If
                Next
            End If
        End If


    End Sub

#End Region

    ''' <summary>
    ''' Records the last text box left so the OK checks can return focus to it.
    ''' </summary>
    Private Sub txtCash_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCash.Leave, txtOther.Leave, txtCard.Leave, txtApprovalCode.Leave, txtCardNo.Leave, txtEntertainment.Leave, txtApprovalCode2.Leave, txtBankName.Leave, txtCardNo2.Leave, txtPaymentAmount.Leave
        ctrCurr = CType(sender, Control)
    End Sub

#Region "Payment Mode"
    Private Sub btnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    ''' <summary>
    ''' The second OK button is not a payment-type button, so it always confirms with a new default
    ''' button.
    ''' </summary>
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPaymentOK2.Click
        btnPaymentOK_Click(sender, e)
    End Sub

    Private Sub btnSwipe_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSwipe2.Click
        frmSwapCard.ShowDialog()
        ' Focus moves to the approval code only if the swipe filled in a card number.
        If txtCardNo.Text <> "" Then txtApprovalCode.Focus()
    End Sub

    ''' <summary>
    ''' The button's Tag names the card type, so every card button needs a Tag.
    ''' </summary>
    Private Sub btncard1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btncard1.Click
        plEntertainment.Visible = False
        plcard.Visible = True
        gbCard.Visible = True

        plEntertainment.Visible = False

        Dim btnTemp As Button = CType(sender, Button)
        cboCardType.SelectedItem = btnTemp.Tag.ToString

        ' Blank boxes become "0" so the CDec calls below do not fail on empty text.
        If txtCash.Text = "" Then txtCash.Text = "0"
        If txtOther.Text = "" Then txtOther.Text = "0"
        If txtEntertainment.Text = "" Then txtEntertainment.Text = "0"
        ' An empty or zero card box gets the remainder: total 100, cash 30, other 0, entertainment
        ' 0 gives card 70.
        If txtCard.Text = "" Or txtCard.Text = "0" Then txtCard.Text = CDec(lblTotal.Text) - CDec(txtCash.Text) - CDec(txtOther.Text) - CDec(txtEntertainment.Text)
        txtCardNo.Focus()
    End Sub

    ''' <summary>
    ''' The first description that matches wins; text matching none leaves the account box
    ''' unchanged.
    ''' </summary>
    Private Sub cboCardType_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboCardType.TextChanged
        Select Case cboCardType.Text
            Case DefaultSetting.sCard1Desc
                txtCardAccount.Text = DefaultSetting.sCard1Account
            Case DefaultSetting.sCard2Desc
                txtCardAccount.Text = DefaultSetting.sCard2Account
            Case DefaultSetting.sCard3Desc
                txtCardAccount.Text = DefaultSetting.sCard3Account
            Case DefaultSetting.sCard4Desc
                txtCardAccount.Text = DefaultSetting.sCard4Account
            Case DefaultSetting.sCard5Desc
                txtCardAccount.Text = DefaultSetting.sCard5Account
            Case DefaultSetting.sOtherDesc
                txtCardAccount.Text = DefaultSetting.sOtherAccount
        End Select
    End Sub

#End Region

    Private Sub btnKeyboard_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnkeyboard.Click, biKeyboard.Click
        ShowKeyboard("Payment", False)
    End Sub

#Region "Timer Auto Close"
    ''' <summary>
    ''' The label shows iTimer before it is decremented, and close fires once it goes below zero:
    ''' starting at 3 shows 3, 2, 1, 0 and closes on the fourth tick.
    ''' </summary>
    Private Sub TimerClose_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerClose.Tick
        btnAutoClose.Text = iTimer.ToString & "s"
        btnAutoClose.Visible = True
        pnlAutoClose.Visible = True
        AdjustPayInfoPosition()
        biKeyboard.Enabled = False
        btnAutoClose.Focus()
        iTimer -= 1

        If iTimer < 0 Then
            btnAutoClose_Click(Nothing, Nothing)
        End If
    End Sub

    ''' <summary>
    ''' Centres the countdown panel: a form 800 wide with a panel 300 wide gives Left 250.
    ''' </summary>
    Private Sub AdjustPayInfoPosition()
        Dim iFormWidth As Integer = Me.Width
        Dim iControlWidth As Integer = pnlAutoClose.Width
        pnlAutoClose.Left = CInt((iFormWidth / 2) - (iControlWidth / 2))

        Dim iFormHeight As Integer = Me.Height
        Dim iControlHeight As Integer = pnlAutoClose.Height
        Dim iPosTop As Double = (iFormHeight - iControlHeight) / 2

        pnlAutoClose.Top = CInt(iPosTop)
    End Sub
#End Region

#Region "Enable&Disable"
    ''' <summary>
    ''' The whole main panel is toggled, so every control inside it is blocked or released together.
    ''' </summary>
    Private Sub SetEnable()
        plMain.Enabled = True
    End Sub

    Private Sub SetDisable()
        plMain.Enabled = False
    End Sub
#End Region

    ''' <summary>
    ''' The timer is stopped first so another tick cannot call this again, then the form is disposed
    ''' and frmMain prompts for the next member scan and salesperson.
    ''' </summary>
    Private Sub btnAutoClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAutoClose.Click
        TimerClose.Enabled = False
        frmMain.EnableDisplay(False)
        CustomerDisplay(DefaultSetting.sDisplay1, DefaultSetting.sDisplay2)
        MyBase.Dispose()
        frmMain.checkINCard_IsEnableNewTranPromptScanINCardMember()
        If DefaultSetting.sIsSalesPerson = "Y" Then frmMain.btnSalesPerson.PerformClick()
    End Sub

    ''' <summary>
    ''' Any key pressed on the countdown button closes at once.
    ''' </summary>
    Private Sub btnAutoClose_KeyDown(sender As Object, e As KeyEventArgs) Handles btnAutoClose.KeyDown
        btnAutoClose_Click(Nothing, Nothing)
    End Sub

    Private Sub btnDiscount_Click(sender As Object, e As EventArgs) Handles btnDiscount.Click
        ' The access check runs before the visibility check, so a hidden discount button can still
        ' prompt for rights.
        If Not FuncLib.CheckUserAccess("10003") Then Return
        'Discount Enabled
        If btnDiscount.Visible = False Then Exit Sub

        Dim drAcp As DataRow = CType(frmMain.BSAccsm.Current, DataRowView).Row
        Dim oldDiscount As Decimal = CDec(drAcp.Item("Discount"))

        ' The card amount is recomputed from lblTotal as it stands before the discount below is
        ' applied.
        If plcard.Visible = True Then
            txtCard.Text = CType(CDec(lblTotal.Text) - CDec(txtCash.Text) - CDec(txtOther.Text) - CDec(txtEntertainment.Text), String)
        End If

        ' Writing the discount and recalculating tax (SST when effective, else GST) updates
        ' NetAmount, which is then reloaded and pushed through the cash-change logic and display.
        drAcp.Item("Discount") = txtDiscount.Text

        If SSTMalaysia.Instance.SSTEnableAndEffective Then
            SSTMalaysia.UpdateGSTAcCSM(drAcp, frmMain.FNBDataSet.AcCSD)
        Else
            GstMalaysia.UpdateGSTAcCSM(drAcp, frmMain.FNBDataSet.AcCSD)
        End If
        mNetAmount = CDec(drAcp.Item("NetAmount"))
        txtCash_TextChanged(Nothing, Nothing)
        CalDisplayValue()

        ' The change log records the discount that was in place before this edit.
        frmMain.TrackTrxChange("MASTER", "Discount", oldDiscount, 0, "", "")
        txtPaymentAmount.Focus()
    End Sub

    Private Sub btnServiceTax_Click(sender As Object, e As EventArgs) Handles btnServiceTax.Click
        If Not FuncLib.CheckUserAccess("10045") Then Return
        Dim drAcp As DataRow = CType(frmMain.BSAccsm.Current, DataRowView).Row
        ' Net amount drops by the shown Tax1 before Tax1 is zeroed and tax is recalculated.
        mNetAmount = CDec(drAcp.Item("NetAmount")) - CDec(txtTax1Amt.Text)

        'Modified on 07/02/2011:  Tax1 set to 0
        drAcp.Item("Tax1") = 0

        If SSTMalaysia.Instance.SSTEnableAndEffective Then
            SSTMalaysia.UpdateGSTAcCSM(drAcp, frmMain.FNBDataSet.AcCSD)
        Else
            GstMalaysia.UpdateGSTAcCSM(drAcp, frmMain.FNBDataSet.AcCSD)
        End If

        ' Logged as total tax before (tax plus Tax1) against after (tax alone).
        frmMain.TrackTrxChange("MASTER", "TAX", CDec(txtTaxAmt.Text) + CDec(txtTax1Amt.Text), CDec(txtTaxAmt.Text), "", "")
        txtTax1Amt.Text = "0"

        CalDisplayValue()
        'Disable Service Tax btn
        btnServiceTax.Enabled = False
        txtPaymentAmount.Focus()
    End Sub

End Class
