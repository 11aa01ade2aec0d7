' Completes the current sale from the payment form. It fills the sales header row with the entered
' payment values and then takes one of three paths: a deposit, a deposit refund or a normal
' completion. On the normal path it runs the membership card steps (renewal, stamp, point and
' credit refunds, sales submission, top-ups, voucher and coupon redemption) and then saves the
' record. A failing card step clears the row's Status, re-enables the form and returns, and the
' two class-level flags keep the sales submission and the voucher redemption from running again on
' the next attempt. Afterwards it renumbers and writes the payment, card and prepaid detail
' tables, updates refund quantities and deposits, submits the sale, prints or emails the receipt
' and resets the main sales screen; any exception is logged with the payment lines, and the form
' then shows a closing summary or closes.
Imports System.Text
Imports DevExpress.XtraEditors
Imports System.Data.SqlClient
Imports System.Linq
Imports Newtonsoft.Json
Imports SmartWizarPOSTCore
Imports TouchFNB.FNBDataSetTableAdapters

Partial Public Class frmPayment
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Set to True after the card sales submission step. A later Payment() call on the same form,
    ''' made after a following step failed and returned, skips that submission. Nothing in this
    ''' method sets it back to False.
    ''' </summary>
    Private bIncardSalesSubmitted As Boolean
    ''' <summary>
    ''' Set after a successful voucher redemption, so that a retry after a coupon failure redeems
    ''' only the coupon again.
    ''' </summary>
    Private bIncardVoucherRedeemed As Boolean

    ''' <summary>
    ''' Reads the tender totals (fCash, fCard, fOther, fEntertainment, fBankCharges) and the form's
    ''' flags, all prepared before this call. It works on the header row that frmMain.BSAccsm is
    ''' positioned on and on the payment lines already held in FNBDataSet.AcCSMPayment.
    ''' </summary>
    Private Sub Payment()
        FuncLib.WriteLog("+++++++++++++++Payment()+++++++++++++++++ ")
        ' Commits any pending edit in the focused control, so the text boxes read below hold their
        ' final values.
        Me.Validate()
        ' PaymentChange and dRealPay are declared outside the Try because the closing summary
        ' after End Try shows them. If an exception comes first, they keep the values they had
        ' reached, starting at 0.
        Dim PaymentChange As Decimal
        Dim dRealPay As Decimal
        Dim sRelDoc As String = ""
        Dim sIncardNo As String
        Dim dCashAmt As Decimal
        Dim dCardAmt As Decimal
        Dim dOtherAmt As Decimal
        Dim bDepositAmount As Boolean
        Dim dtPayment As Date
        ' Passed to GenReceipt for the cash sales receipt; it is set to "Y" below only when the
        ' card amount is non-zero.
        Dim sReceiptPrinting As String = "N"
        Try
            bPayment = True
            Dim Row As DataRow = DirectCast(frmMain.BSAccsm.Current, DataRowView).Row
            ' Keeps the document number the sale had when payment began, and only on the first
            ' attempt. Numbering below can change the row's number, and this starting value is
            ' still needed to move the settlement rows and remove the restore file.
            If String.IsNullOrEmpty(sStartDocNo) Then sStartDocNo = Row!DocumentNo.ToString
            PaymentOptions(sStartDocNo, 0, 0)
            PaymentOptions(sStartDocNo, 0, 1)

            ' With check type 1 the credit limit is updated on every payment; with any other type
            ' it is updated only while the row's Status is still "O". lblTotal.Text must parse as
            ' a decimal, otherwise the Catch below handles the failure.
            If DefaultSetting.sCheckUserCredit = "Y" Then
                If DefaultSetting.iTypeCheckUserCredit = 1 Then
                    FuncLib.UpdateUserCreditLimit(Row("CreateBy").ToString(), CDbl(CDec(Me.lblTotal.Text)))
                Else
                    If Row("Status").ToString() = "O" Then
                        FuncLib.UpdateUserCreditLimit(Row("CreateBy").ToString(), CDbl(CDec(Me.lblTotal.Text)))
                    End If
                End If
            End If
            ' The edits opened here are committed through frmMain.BSAccsm.EndEdit further down,
            ' before numbering and saving.
            Row.BeginEdit()

            Row!Cash = fCash
            Row!Card = fCard
            Row!CardNo = txtCardNo.Text
            Row!BankCharges = fBankCharges
            Row!Other = fOther
            Row!Entertainment = fEntertainment
            Row!Change = CalChange
            ' A deposit payment leaves Status as it is, so the bill stays open. A deposit refund
            ' sets "C" further down.
            If Not bPayDeposit Then
                Row!Status = "C"
            End If
            Row!ApprovalCode = txtApprovalCode.Text
            Row!CardType = cboCardType.Text
            Row!Remark = txtRemark.Text
            Row!CardAccount = txtCardAccount.Text
            Row!BankChargesType = txtChargeType.Text
            ' Condition for no award coupon
            If chkNoAwardCoupon.Checked = True Then
                Row!IsCouponAwardDisable = "Y"
            Else
                Row!IsCouponAwardDisable = "N"
            End If

            If Not bIsOnlineOrderDocument Then
                Row!Terminal = DefaultSetting.sTerminal
            End If
            Row!AcDiscountCode = DiscountCode
            ' An empty discount box becomes "0" so that the CDec(Row!Discount) in the net amount
            ' does not fail on an empty value.
            If Me.txtDiscount.Text = "" Then Me.txtDiscount.Text = "0"
            Row!Discount = txtDiscount.Text
            If txtCardAccount.Text = "" Then
                Row!CardAccount = DefaultSetting.sCard1Account
            End If

            Row!Tax1 = txtTax1Amt.Text
            ' Net = Amount − Discount + Tax + Tax1WGST + fGSTAmt + BankCharges. For example, 100 −
            ' 10 + 6 + 0 + 0 + 2 gives 98, stored as the formatted text "98.00".
            Row!NetAmount = FormatNumber(CDec(Row!Amount) - CDec(Row!Discount) + CDec(Row!Tax) + CDec(Row!Tax1WGST) + CDec(Row!fGSTAmt) + CDec(Row!BankCharges))

            PaymentChange = CDec(Row!Change)
            ' The amount tendered leaves out Entertainment and bank charges. It is shown on the
            ' customer display and in the closing summary.
            dRealPay = fCash + fCard + fOther


            ' Points are computed on Amount − Discount and copied into the Point column whose
            ' number matches PointMethod. A method other than 1 to 4 fills only PointCollect.
            If Row!AllowPoint.ToString = "Y" Then
                Row!PointCollect = frmMain.CalMemberPoint(CInt(Row!PointMethod), Row!PointExcludeDiscount.ToString, CDec(Row!Points), CDec(Row!PointAmount), CDec(Row!Amount) - CDec(Row!Discount))
                Select Case Row!PointMethod.ToString
                    Case "1"
                        Row!Point1 = Row!PointCollect
                    Case "2"
                        Row!Point2 = Row!PointCollect
                    Case "3"
                        Row!Point3 = Row!PointCollect
                    Case "4"
                        Row!Point4 = Row!PointCollect
                End Select
            End If

            ' The document date comes from the business date shown on the main form, not from the
            ' system clock. Only DocumentTime uses the clock.
            Row!DocumentDate = frmMain.lblBusinessDate.Text
            Row!DocumentTime = Now
            Dim sIsRoundCent = DefaultSetting.sIsRoundCent
            ' CentBalance holds the difference between the cent-rounded net amount and the net
            ' amount itself, kept to two decimals.
            If sIsRoundCent = "Y" Then
                Row!NetAmount = FormatNumber(CDec(Row!NetAmount))
                Row!CentBalance = FuncLib.stRound(CDec(FuncLib.stRoundCent(Row!NetAmount.ToString) - CDbl(CDec(Row!NetAmount))), 2)
            End If

            Row!Cashier = frmLogin.sCashier
            dtPayment = CDate(Row!DocumentDate)
            ' Marks the header as not yet synchronised; the deposit refund path sets this again.
            Row!IsSync = "N"
            If (Row!Card <> 0) Then
                sReceiptPrinting = "Y"
            Else
                sReceiptPrinting = "N"
            End If

            ' The row edits are committed here so that document numbering and saving below see the
            ' final values.
            Me.Validate()
            frmMain.BSAccsm.EndEdit()
            frmMain.Validate()
            ' Three paths follow: a deposit (the bill stays held), a deposit refund (the bill is
            ' closed and voided), and a normal completed sale, which alone runs the card steps and
            ' SaveRecord.
            If bPayDeposit And Not frmMain.bIsRefundDeposit Then
                ' A deposit gives no change. The document takes a number from the "RN" series, and
                ' sdocumentNo is then read from frmMain.sLastDocNo.
                Row!Change = 0
                Row!IsDepositTransaction = "Y"
                PaymentChange = 0
                frmMain.SetDocumentNo("RN", 0)
                sdocumentNo = frmMain.sLastDocNo
                ' The bill is held with its deposit: the sales screen begins the next sale, as after a hold.
                frmMain.bIsPaymentCompleted = True
            ElseIf bPayDeposit And frmMain.bIsRefundDeposit Then
                ' A deposit refund closes the bill, marks it as a refunded and voided deposit with
                ' today's date, and takes a number from the same "RN" series.
                Row!IsDepositRefund = "Y"
                Row!IsDepositVoid = "Y"
                Row!Status = "C"
                Row!IsSync = "N"
                Row!Change = 0
                Row!IsDepositTransaction = "Y"
                Row!DepositVoidDate = DateTime.Now.Date
                PaymentChange = 0
                frmMain.SetDocumentNo("RN", 0)
                sdocumentNo = frmMain.sLastDocNo
            Else
                ' Online order documents keep their existing number. Any other sale takes an
                ' "ARCSH" number, and sdocumentNo is then read back from the row.
                If bIsOnlineOrderDocument = False Then
                    frmMain.SetDocumentNo("ARCSH", 1)
                End If

                sdocumentNo = Row!DocumentNo.ToString
                sRelDoc = Row!RefundReceiptNo.ToString
                sIncardNo = Row!InCardNo.ToString

                ' VB's And does not short-circuit, so CheckisExchange runs even when the other two
                ' tests are false. The row is flagged only when all three tests hold.
                If frmRefund.bIsExchange And sRelDoc.ToString <> "" And CheckisExchange() Then
                    Row!IsExchangeTransaction = "Y"
                End If

                ' The card renewal must succeed before anything else is submitted. On failure,
                ' Status is cleared and the method returns with the form still open for another
                ' try.
                If frmMain.bIsSmartInCardRenew Then
                    Dim bResult As Boolean = InCardRenewal()
                    If Not bResult Then
                        FuncLib.ShowWaitDialog("Incard Renewal Failed, Please Try Again.", True, "")
                        SetEnable()
                        txtPaymentAmount.Focus()
                        Row.BeginEdit()
                        Row!Status = ""
                        Row.EndEdit()
                        Exit Sub
                    Else
                        frmMain.bIsSmartInCardRenew = False
                        frmMain.dSmartInCardItemPrice = 0
                    End If
                End If

                ' This branch handles a refund sale (one with a refund receipt) by a card member
                ' who is not redeeming stamps, when member stamps are enabled. Unlike the other
                ' card steps, a failure here undoes the new sale and closes the form.
                If sIncardNo <> "" And Not frmMain.IsStampRedeem And Not frmRefund.isINCardStampRedeemRefund And sRelDoc <> "" And GetIsMemberStampEnabled() = 1 Then
                    If Not DoIncardGetStampTransaction(sRelDoc) Then
                        FuncLib.ShowWaitDialog("Stamp Award Refund Failed, Transaction Abort!", True, "")
                        frmMain.UndoNewSales()
                        Me.Close()
                        Exit Sub
                    End If
                End If

                ' Returns the redeemed points of the refunded receipt. The flag is cleared only on
                ' success, so a retry repeats this step.
                If (frmRefund.isINCardPointRedeemRefund) Then
                    Dim bResult As Boolean = IncardRefundPoint(Row("RefundReceiptNo").ToString())
                    If Not bResult Then
                        Row.BeginEdit()
                        Row!Status = ""
                        Row.EndEdit()
                        SetEnable()
                        txtPaymentAmount.Focus()
                        Exit Sub
                    Else
                        frmRefund.isINCardPointRedeemRefund = False
                    End If
                End If

                ' Handles credit the same way as the point refund above, on the same receipt
                ' number.
                If (frmRefund.isINCardCreditRedeemRefund) Then
                    Dim bResult As Boolean = IncardRefundCredit(Row("RefundReceiptNo").ToString())
                    If Not bResult Then
                        Row.BeginEdit()
                        Row!Status = ""
                        Row.EndEdit()
                        SetEnable()
                        txtPaymentAmount.Focus()
                        Exit Sub
                    Else
                        frmRefund.isINCardCreditRedeemRefund = False
                    End If
                End If
                ' This is the stamp step for an ordinary sale with no refund receipt; a failure
                ' keeps the form open for a retry.
                If sIncardNo <> "" And Not frmMain.IsStampRedeem And Not frmRefund.isINCardStampRedeemRefund And String.IsNullOrEmpty(sRelDoc) And GetIsMemberStampEnabled() = 1 Then
                    If Not DoIncardGetStampTransaction("") Then
                        Row.BeginEdit()
                        Row!Status = ""
                        Row.EndEdit()
                        FuncLib.ShowWaitDialog("Stamp Award Refund Failed, Transaction Cancel!", True, "")
                        SetEnable()
                        txtPaymentAmount.Focus()
                        Exit Sub
                    End If
                End If
                ' A card member's sale is always submitted, and both inner branches make the same
                ' call. A non-member sale is submitted only when the setting is "Y" and the sale
                ' is not a refund. The flag is set even when nothing was submitted.
                If bIncardSalesSubmitted Then
                ElseIf sIncardNo <> "" Then
                    If sRelDoc = "" Then
                        IncardSales()
                    Else
                        IncardSales()
                    End If
                Else
                    If (DefaultSetting.sIsSubmitNonMemSales = "Y") Then
                        If sRelDoc = "" Then
                            IncardSales()
                        End If
                    End If
                End If
                bIncardSalesSubmitted = True

                ' Sends the completed header row to SmartCCTVPrint once the sales submission step
                ' has passed.
                SmartCCTVPrint.Instance.PrintHeaderInfoWithCompleteSales(Row)

                ' A prepaid top-up is done after the sales submission. On failure, Status is
                ' cleared and the method returns. On success, the top-up flag and value are reset
                ' so the next sale does not repeat it.
                If frmMain.isInCardPrepaidTopup Then
                    Dim bResult As Boolean = IncardPrepaidTopup()
                    If Not bResult Then
                        FuncLib.ShowWaitDialog("Incard TopUp Failed, Please Try Again.", True, "")
                        SetEnable()
                        txtPaymentAmount.Focus()
                        Row.BeginEdit()
                        Row!Status = ""
                        Row.EndEdit()
                        Exit Sub
                    Else
                        frmMain.isInCardPrepaidTopup = False
                        frmMain.dInCardPrepaidTopupValue = 0
                    End If

                End If

                ' The top-up refund works against the refunded receipt, sRelDoc, and shows the
                ' same message as a top-up failure.
                If frmMain.isInCardPrepaidTopupRefund Then
                    Dim bResult As Boolean = IncardPrepaidTopUpVoid(sRelDoc)
                    If Not bResult Then
                        FuncLib.ShowWaitDialog("Incard TopUp Failed, Please Try Again.", True, "")
                        SetEnable()
                        txtPaymentAmount.Focus()
                        Row.BeginEdit()
                        Row!Status = ""
                        Row.EndEdit()
                        Exit Sub
                    Else
                        frmMain.isInCardPrepaidTopupRefund = False
                        frmMain.dInCardPrepaidTopupValue = 0
                    End If

                End If

                ' The voucher is redeemed before the coupon. Because AndAlso stops at the flag, a
                ' retry after a coupon failure does not call IncardVoucherRedeem a second time.
                If bINCardVoucherVerify Then
                    If Not bIncardVoucherRedeemed AndAlso Not IncardVoucherRedeem() Then
                        FuncLib.ShowWaitDialog("Voucher Redeem Failed, Please Try Again.", True, "")
                        SetEnable()
                        txtPaymentAmount.Focus()
                        Row.BeginEdit()
                        Row!Status = ""
                        Row.EndEdit()
                        Exit Sub
                    End If
                    bIncardVoucherRedeemed = True
                    If Not IncardCouponRedeem() Then
                        FuncLib.ShowWaitDialog("Coupon Redeem Failed, Please Try Again.", True, "")
                        SetEnable()
                        txtPaymentAmount.Focus()
                        Row.BeginEdit()
                        Row!Status = ""
                        Row.EndEdit()
                        Exit Sub
                    End If
                End If

                ' Voids the renewal on the refunded receipt; the renewal flag and item price are
                ' reset only when the void succeeds.
                If frmMain.bIsSmartInCardRenewRefund Then
                    Dim bResult As Boolean = InCardRenewalVoid(sRelDoc)
                    If Not bResult Then
                        FuncLib.ShowWaitDialog("Incard Renewal Failed, Please Try Again.", True, "")
                        SetEnable()
                        txtPaymentAmount.Focus()
                        Row.BeginEdit()
                        Row!Status = ""
                        Row.EndEdit()
                        Exit Sub
                    Else
                        frmMain.bIsSmartInCardRenewRefund = False
                        frmMain.dSmartInCardItemPrice = 0
                    End If
                End If

                ' The package step's result is not checked, and the flow carries on whatever it
                ' returns.
                If DefaultSetting.bIsUseInCardPackage And sIncardNo <> "" Then
                    DOIncardPackage()
                End If

                ' The card must be read before its value is written. When the read fails, the
                ' payment type returns to the first entry and the amount is cleared. A blocked
                ' card shows no message here.
                If frmMain.isMifareTopup Then
                    Dim clsMifare As New MifareManager
                    MifareManager.Instance.InitMifare()
                    If Not (MifareManager.Instance.ReadCard() = True) Then
                        If (MifareManager.Instance.MifareCardBlocked) Then
                        Else
                            FuncLib.ShowWaitDialog("Fail to Read Mifare Card, Please Place the Card on the Device and Retry", True, "")
                        End If
                        Me.cboPaymentType.SelectedIndex = 0
                        FSelectedPaymentType = Me.cboPaymentType.Text
                        Me.txtPaymentAmount.Text = ""
                        SetEnable()
                        Exit Sub
                    End If
                    ' Writes the top-up value to the card, tagged with the sale's document number.
                    MifareManager.Instance.WriteCardValue(frmMain.dMifareTopupValue, "Topup", sdocumentNo)
                End If
                ' Online order documents are saved with the second SaveRecord argument set to
                ' False; all other sales pass True.
                If bIsOnlineOrderDocument Then
                    frmMain.SaveRecord("ARCSH", False, True)
                Else
                    frmMain.SaveRecord("ARCSH", True, True)
                    ' The "no award coupon" box zeroes CouponEnable so the two award calls are
                    ' skipped. CouponEnable is then set back to 1, so the next sale starts with
                    ' awards enabled.
                    If chkNoAwardCoupon.Checked Then
                        frmMain.NewSmartInCard.CouponEnable = 0
                    End If
                    If frmMain.NewSmartInCard.CouponEnable = 1 Then
                        SmartIncardManager.DoProposeCouponAward(sdocumentNo)
                        SmartIncardManager.DoINCardCouponAward(sdocumentNo)
                    End If
                    frmMain.NewSmartInCard.CouponEnable = 1
                End If

                EIS.SubmitData(sdocumentNo)
            End If


            ' For a refund, each line of the original receipt gets RefundQty set to the total
            ' UomQty of that item across every sale whose RefundReceiptNo is that receipt, or 0
            ' when there is none. For example, an item sold as 3 and refunded twice as 1 ends with
            ' 2. It is recalculated from all refunds rather than added to, so running it again
            ' gives the same result.
            If sRelDoc <> "" Then
                FuncLib.ExecSQL("Update e Set e.RefundQty = IsNull((Select Sum(d.UomQty) From AcCSD d " &
                                "Inner Join AcCSM m On d.DocumentNo =m.DocumentNo  " &
                                "Where(m.RefundReceiptNo = E.DocumentNo) and d.ItemNo =e.ItemNo),0) From AcCSD e Where e.DocumentNo = " &
                                FuncLib.stQuotedStr(sRelDoc))
                ' When the refund came from DM, the command prepared in sbCmdUpdateRefundQty_DM is
                ' sent to the remote server. A failure is only logged and does not stop the
                ' payment.
                If frmMain.bRefundFromDM Then
                    If frmMain.sbCmdUpdateRefundQty_DM.Length > 0 Then
                        Try
                            SmartIMSConnectionLib.SmartIMSSocket.Instance.InitSocketInstance(String.Format("{0}:{1}/bin", DefaultSetting.sDownHost, DefaultSetting.sDownPort))
                            SmartIMSConnectionLib.SmartIMSSocket.Instance.LoginWithEncryptPassword(DefaultSetting.sDownUserName, DefaultSetting.sDownPassword, DefaultSetting.sDownDBName)
                            Dim smtCMD As New SmartIMSConnectionLib.SmartCommand(frmMain.sbCmdUpdateRefundQty_DM.ToString)
                            Dim eResult = New SmartIMSConnectionLib.SmartAccErrMsgList
                            Application.DoEvents()
                            smtCMD.ExecuteNonQueryCommand(eResult)
                        Catch ex As Exception
                            FuncLib.InsertError("50023", "", "UpdateRefundQty_DM:" & ex.Message & " SQL:" & frmMain.sbCmdUpdateRefundQty_DM.ToString)
                        End Try
                    End If
                End If
            End If
            ' The stored card password is cleared and its timer stopped, so the next sale must
            ' enter it again.
            If tmIncardPassword.Enabled = True Then
                tmIncardPassword.Enabled = False
                sInCardPassword = ""
            End If


            ' The main screen's total area now shows the change due instead of the bill total.
            frmMain.lblTotal.Text = "Change: "
            frmMain.lblAmount.Text = FormatNumber(PaymentChange, 2)

            FuncLib.CustomerDisplay("Pay: " & FormatNumber(dRealPay), "Change: " & FormatNumber(PaymentChange))
            frmMain.EnableDisplay(True)

            ' Each payment line, deleted ones excepted, takes the final document number. On the
            ' deposit path, lines with no DepositNo also get the terminal's last "DEP" number and
            ' a deposit date and time.
            For Each row1 As DataRow In Me.FNBDataSet.AcCSMPayment.Rows
                If row1.RowState <> DataRowState.Deleted Then
                    row1.BeginEdit()
                    If Not String.IsNullOrEmpty(frmMain.sLastDocNo) Then
                        row1!DocumentNo = frmMain.sLastDocNo
                    End If
                    If bPayDeposit And Not frmMain.bIsRefundDeposit Then

                        Dim sLastDEPDocNo As String = FuncLib.GetLastDocNo(DefaultSetting.sTerminal, "DEP")
                        If String.IsNullOrEmpty(row1!DepositNo) Then
                            ' Marks that at least one line took the "DEP" number, so the counter
                            ' is advanced once after the loop rather than once for each line.
                            bDepositAmount = True
                            row1!DepositNo = sLastDEPDocNo
                            row1!DepositDate = DefaultSetting.sBusinessCutOffDate
                            row1!DepositTime = Now.ToString
                        End If
                        ' The totals add up every line, including lines that already had a
                        ' DepositNo. Each pass writes the running totals, so the last pass leaves
                        ' the full deposit. For example, cash 20 and then card 30 end as Deposit
                        ' 50, DepositCash 20 and DepositCard 30.
                        If row1("PaymentType").ToString().ToUpper() = "CASH" Then
                            dCashAmt += CDec(row1!amount)
                        ElseIf row1("PaymentType").ToString().ToUpper() = "CARD" Then
                            dCardAmt += CDec(row1!amount)
                        Else
                            dOtherAmt += CDec(row1!amount)
                        End If
                        ' fGSTAmtDep takes the GST out of the deposit total as total × rate / (100
                        ' + rate), rounded to two decimals. At 6%, a deposit of 50 gives 50 × 6 /
                        ' 106 = 2.83.
                        FuncLib.ExecSQL("Update Accsm Set Deposit = " & (dCashAmt + dCardAmt + dOtherAmt).ToString & ",DepositCash = " &
                                         dCashAmt.ToString & ",DepositCard=" & dCardAmt.ToString & ",DepositOther = " &
                                         dOtherAmt.ToString & ",DepositNo = " & FuncLib.stQuotedStr(sLastDEPDocNo) & " , fGSTAmtDep= Round(( " &
                                         (dCashAmt + dCardAmt + dOtherAmt).ToString & ") * fGSTRate / (100 + fGSTRate),2) " & "Where Documentno = " & FuncLib.stQuotedStr(sdocumentNo))
                        ' Log rows that have no DepositNo yet take the same "DEP" number.
                        FuncLib.ExecSQL("Update AcCSMPaymentLog Set DepositNo=" & FuncLib.stQuotedStr(sLastDEPDocNo) & " Where DocumentNo=" & FuncLib.stQuotedStr(sdocumentNo) & " And IsNull(DepositNo,'')=''")

                    Else
                        ' Outside the deposit path, a line with no DepositNo gets only the cut-off
                        ' date and the current time.
                        If String.IsNullOrEmpty(row1!DepositNo) Then
                            row1!DepositDate = DefaultSetting.sBusinessCutOffDate
                            row1!DepositTime = Now.ToString
                        End If
                    End If
                    row1.EndEdit()
                End If
            Next
            If bDepositAmount = True Then
                FuncLib.UpdateLastDocNo(DefaultSetting.sTerminal, "DEP")
            End If
            ' The adapter writes the whole payment table, including the renumbered lines.
            Me.AcCSMPaymentTableAdapter.Update(Me.FNBDataSet.AcCSMPayment)
            ' Settlement rows saved under the starting document number are moved to the final
            ' number.
            If FuncLib.OpenSql("Select * from AcCSMPaymentSettle where DocumentNo = " & FuncLib.stQuotedStr(sStartDocNo)).Rows.Count > 0 Then
                FuncLib.ExecSQL("Update AcCSMPaymentSettle Set DocumentNo=" & FuncLib.stQuotedStr(frmMain.sLastDocNo) & " Where DocumentNo=" & FuncLib.stQuotedStr(sStartDocNo))
            End If

            ' A deposit or deposit refund is sent as a deposit submission, and a refund is also
            ' flagged. An ordinary sale is sent as a sales submission. When bPayDeposit is False
            ' but bIsRefundDeposit is True, nothing is submitted here.
            If bPayDeposit Then
                Dim fBoatMgr = New SmartXilnexProcessManager
                fBoatMgr.CreateXilnexDepositSalesSubmition(sdocumentNo)
                If Not frmMain.bIsRefundDeposit Then
                Else
                    fBoatMgr.TriggerDepositRefundFlag(sdocumentNo)
                End If
            ElseIf Not bPayDeposit And Not frmMain.bIsRefundDeposit Then
                Dim fBoatMgr = New SmartXilnexProcessManager
                fBoatMgr.CreateXilnexSalesSubmition(sdocumentNo)
            End If

            ' The card transaction lines are renumbered in the same way as the payment lines and
            ' then written through their own adapter.
            For Each row1 As DataRow In Me.FNBDataSet.AcCSMMifareTrx.Rows
                If row1.RowState <> DataRowState.Deleted Then
                    row1.BeginEdit()
                    If Not String.IsNullOrEmpty(frmMain.sLastDocNo) Then
                        row1!DocumentNo = frmMain.sLastDocNo
                    End If
                    row1.EndEdit()
                End If
            Next
            Dim mifareTadapter As New AcCSMMifareTrxTableAdapter
            mifareTadapter.Update(Me.FNBDataSet.AcCSMMifareTrx)

            ' The prepaid transaction lines are renumbered and saved in the same way.
            For Each row1 As DataRow In Me.FNBDataSet.AcCSMInCardPrePaidTrx.Rows
                If row1.RowState <> DataRowState.Deleted Then
                    row1.BeginEdit()
                    If Not String.IsNullOrEmpty(frmMain.sLastDocNo) Then
                        row1!DocumentNo = frmMain.sLastDocNo
                    End If
                    row1.EndEdit()
                End If
            Next
            Dim prepaidTadapter As New AcCSMInCardPrePaidTrxTableAdapter
            prepaidTadapter.Update(Me.FNBDataSet.AcCSMInCardPrePaidTrx)
            ' The restore file is looked up by the starting number, because it was created before
            ' renumbering.
            RemoveRestoreFile(sStartDocNo)

            frmMain.IsDoneSurvey = False
            Dim MemberList As SmartIncardManager.INCardMemberList = Nothing
            Dim eReceiptMailController As New frmPayment_eReceiptMailController
            ' MemberList is passed to the opt-in check and then handed to the email call. When the
            ' member has opted in, an eReceipt is emailed and no receipt is printed.
            Dim isInCardMemberEReceiptOptIn = eReceiptMailController.CheckInCardMemberOptInEReceipt(sIncardNo, MemberList)
            If isInCardMemberEReceiptOptIn Then
                FuncLib.ShowWaitDialog("Sending eReceipt...", False, "")
                Try
                    eReceiptMailController.GenerateEmailToInCardMember(MemberList, sdocumentNo, DefaultSetting.sCompanyName)
                Catch ex As Exception
                    ' A failure to send the email is recorded, and the wait dialog is closed in
                    ' Finally whether or not sending worked.
                    FuncLib.CatchError(50023, "Unable to sent eReceipt", ex.ToString)
                Finally
                    FuncLib.CloseWaitDialog(Me)
                End Try
            Else
                ' With printing on, a deposit prints the HoldSales report and any other payment
                ' prints the CashSales receipt. The receipt takes sReceiptPrinting, which is "Y"
                ' when a card amount was paid.
                If DefaultSetting.iReceiptPrinting >= 1 Then
                    If bPayDeposit Then
                        FuncLib.GenerateReportDLL("Exec pfRpPosCashSales" & FuncLib.stQuotedStr(sdocumentNo), "HoldSales", "HoldSales.dll", 2, "")
                    Else
                        GenReceipt("Exec pfRpPosCashSales" & FuncLib.stQuotedStr(sdocumentNo), "CashSales", "CashSales.mrt", 2, sReceiptPrinting)
                    End If
                    If frmMain.IsRMSTrx = True Then
                        ' Marks the merchant services record for this document as printed, after
                        ' the receipt printing above.
                        FuncLib.OpenSql("Update AcCSMRazerMerchantServices set IsPrinted = 'Y' where DocumentNo = " & FuncLib.stQuotedStr(sdocumentNo))
                    End If
                End If
                If bIsPrintFassPay Then
                    FuncLib.GenerateReport("Exec pfRpPosCashSales" & FuncLib.stQuotedStr(sdocumentNo), "CashSales", "FassPayMerchantSlip.mrt", 2, "")
                End If
                If DefaultSetting.sIsPrintEwalletSlip.ToUpper.Equals("Y") Then
                    ' The e-wallet slip prints only when at least one payment line of this
                    ' document matches the listed payment types.
                    Dim dtEwallet = FuncLib.OpenSql("Select DocumentNo from AccsmPayment Where  Documentno = " & FuncLib.stQuotedStr(sdocumentNo) & " and (PaymentType LIKE '88%' OR PaymentType = 'WECHATPAY' or PaymentType = 'BOOST' or PaymentType = 'SARAWAKPAY')")
                    If dtEwallet.Rows.Count > 0 Then
                        FuncLib.GenerateReport("Exec pfRpPosCashSales" & FuncLib.stQuotedStr(sdocumentNo), "CashSales", "EwalletSlip.mrt", 2, "")
                    End If
                End If

                If DefaultSetting.sIsPayPrintMulti = "Y" Then
                    FuncLib.PrintMulti(sdocumentNo)
                End If

            End If
            ' The main form keeps the last bill's total and change for display after this form
            ' closes.
            frmMain.lblLastTotal.Text = lblTotal.Text
            frmMain.lblLastChange.Text = FormatNumber(PaymentChange, 2)


            ' Resets the main sales screen for the next sale: the modifier button text, the
            ' category list, the item picture and the cash limit check.
            frmMain.btnModifier.Text = "2"
            frmMain.btnCatUp_Click(Nothing, Nothing)
            frmMain.PicItem.Image = frmMain.PicItem.ErrorImage
            frmMain.CheckCashLimit()

            ' Clears the refund and exchange state, so the next sale starts as an ordinary sale.
            frmMain.sRefundCardNo = String.Empty
            frmMain.bRefund = False
            frmRefund.bIsExchange = False

            ' Runs the stock modifier reset procedure for this document.
            FuncLib.ExecSQL("Exec [dbo].[pfResetStockModifier] " & FuncLib.stQuotedStr(sdocumentNo))

            Dim sSqlInsertVoucher As String = ""
            ' For each voucher used, a transaction row is inserted with the payment date and the
            ' voucher's use count is raised locally. The same count, edit date and stamp are then
            ' raised on the remote server, and the empty Catch lets a remote failure pass
            ' silently.
            For rw = 0 To dtVoucher.Rows.Count - 1
                Dim drVoucher As DataRow = dtVoucher.Rows(rw)
                sSqlInsertVoucher = "Insert Into AcVoucherTrx(Terminal,ReceiptNo, ReceiptDocDate, DocumentNo, VoucherNo, CreateBy, CreateDate, " &
                    "ApprovalBy,IsSync) " &
                    "VALUES(" &
                    FuncLib.stQuotedStr(DefaultSetting.sTerminal) & ", " &
                    FuncLib.stQuotedStr(sdocumentNo) & ", " &
                    FuncLib.stSqlDateTime(dtPayment) & ", " &
                    FuncLib.stQuotedStr(drVoucher!DocumentNo.ToString) & ", " &
                    FuncLib.stQuotedStr(drVoucher!VoucherNo.ToString) & ", " &
                    FuncLib.stQuotedStr(drVoucher!CreateBy.ToString) & ", " &
                    FuncLib.stSqlDateTime(Date.Now) & ", " &
                    FuncLib.stQuotedStr(drVoucher!ApprovalBy.ToString) & ",'N')"
                FuncLib.ExecSQL(sSqlInsertVoucher)
                FuncLib.ExecSQL("Update AcVoucherD Set VoucherUsedCount=VoucherUsedCount+1 Where VoucherNo=" & FuncLib.stQuotedStr(drVoucher!VoucherNo.ToString))
                Try
                    SmartIMSConnectionLib.SmartIMSSocket.Instance.InitSocketInstance(String.Format("{0}:{1}/bin", DefaultSetting.sDownHost, DefaultSetting.sDownPort))
                    SmartIMSConnectionLib.SmartIMSSocket.Instance.LoginWithEncryptPassword(DefaultSetting.sDownUserName, DefaultSetting.sDownPassword, DefaultSetting.sDownDBName)

                    Dim smtCMD As New SmartIMSConnectionLib.SmartCommand("Update AcVoucherD Set VoucherUsedCount=VoucherUsedCount+1,EditDate=GetDate(),Stamp=Stamp+1 Where VoucherNo=" & FuncLib.stQuotedStr(drVoucher!VoucherNo.ToString))
                    Dim eResult = New SmartIMSConnectionLib.SmartAccErrMsgList
                    Application.DoEvents()
                    smtCMD.ExecuteNonQueryCommand(eResult)
                Catch ex As Exception
                End Try
            Next

        Catch ex As Exception
            ' Builds a record of every payment line that is not deleted, for the error log.
            Dim sErrorPayment As New StringBuilder
            For Each Row1 As DataRow In Me.FNBDataSet.AcCSMPayment.Rows
                ' A deleted line's values cannot be read; it is left out of the record.
                If Row1.RowState = DataRowState.Deleted Then Continue For
                sErrorPayment.Append("DocumentNo:" & Row1!DocumentNo.ToString)
                sErrorPayment.Append(", ItemNo:" & Row1!ItemNo.ToString)
                sErrorPayment.Append(", AcPaymentCode:" & Row1!AcPaymentCode.ToString)
                sErrorPayment.Append(", Amount:" & Row1!Amount.ToString)
                sErrorPayment.Append(", PaymentType:" & Row1!PaymentType.ToString)
                sErrorPayment.AppendLine("")
                ' The full exception text is added after each line, so it appears once for each
                ' payment line.
                sErrorPayment.AppendLine(ex.ToString)
            Next
            ' After the error is logged, control carries on to the close handling below, just as
            ' it does after success.
            FuncLib.CatchError(50023, "Payment Error, Please Check the Record.", "Payment() - " & ex.Message & vbCrLf & vbCrLf & sErrorPayment.ToString)
        End Try

        ' With pay-close on, the bill, amount paid and change are shown and a timer starts from
        ' 60. Otherwise the form closes and disposes, then the main form prompts for the next card
        ' member and, when the setting is on, opens the sales person selection.
        If DefaultSetting.sIsPayClose = "Y" Then
            lblBillTotalAmount.Text = "RM" & FormatNumber(lblTotal.Text, 2)
            lblTotalPaidAmount.Text = "RM" & FormatNumber(dRealPay, 2)
            lblChangeAmount.Text = "RM" & FormatNumber(PaymentChange, 2)
            iTimer = 60
            TimerClose.Enabled = True
        Else
            MyBase.Close()
            MyBase.Dispose()
            frmMain.checkINCard_IsEnableNewTranPromptScanINCardMember()
            If DefaultSetting.sIsSalesPerson = "Y" Then
                frmMain.btnSalesPerson.PerformClick()
            End If
        End If
        FuncLib.WriteLog("---------Payment()------------ ")

    End Sub
End Class
