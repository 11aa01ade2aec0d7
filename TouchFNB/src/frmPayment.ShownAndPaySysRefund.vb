' Runs when the payment dialog opens: it loads the current document's payments, applies any
' cash-rebate promotion, restores or snapshots an uncompleted transaction, and then starts
' whichever refund flow the flags on frmRefund, frmMain and the PaySys container request. OnShown
' and Dispose work as a pair, so a dispose requested from inside the modal dialog's Shown handlers
' is deferred until the message loop runs. The PaySys refund runs in a fixed order:
' CheckPaySysRefund reads the shared container, PaySysPaymentRefund runs the ECR void dialog,
' PaysysVoid_InsertPaymentSettleRecord stores the void's settle record and fills the card fields,
' and btnAdd then adds the payment line.
Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views
Imports DevExpress.XtraGrid.Views.BandedGrid
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid
Imports System.Data.SqlClient
Imports TouchFNB.PaySysResultModel
Imports TouchFNB.TouchFNBRazerPaymentLink

Partial Public Class frmPayment
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' True only while the base OnShown is raising Shown, so Dispose can tell a dispose made by a
    ''' Shown handler from any other dispose.
    ''' </summary>
    Private mInShown As Boolean
    ''' <summary>
    ''' Set by Dispose when it defers disposal; OnShown reads it after Shown finishes and queues the
    ''' real dispose.
    ''' </summary>
    Private mDisposeAfterShown As Boolean

    ''' <summary>
    ''' Mono raises Shown inside ShowDialog before the dialog's message loop runs, and its ShowDialog
    ''' fails on a form disposed by then (a payment link that pays the bill in full saves it in Shown
    ''' and disposes the form): such a form ends its dialog there and is disposed from the loop.
    ''' </summary>
    Protected Overrides Sub OnShown(e As EventArgs)
        ' Set before the base call so that Close or Dispose calls made by Shown handlers
        ' (frmPayment_Shown below) see it.
        mInShown = True
        Try
            MyBase.OnShown(e)
        Finally
            ' Cleared in Finally so that a handler that throws still leaves later Dispose calls
            ' going straight to the base.
            mInShown = False
        End Try
        ' BeginInvoke posts Dispose to run later from the message loop; by then mInShown is False,
        ' so Dispose takes the normal path.
        If mDisposeAfterShown Then BeginInvoke(New Action(AddressOf Dispose))
    End Sub

    Protected Overrides Sub Dispose(disposing As Boolean)
        ' Only a managed dispose of a modal form during Shown is deferred; a finalizer dispose or
        ' a non-modal form is disposed at once.
        If disposing AndAlso mInShown AndAlso Modal Then
            ' The dialog is ended first, and Return skips the base Dispose, so the form stays
            ' alive until OnShown replays the dispose.
            CloseDialog(Me)
            mDisposeAfterShown = True
            Return
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private Sub frmPayment_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        WriteLog("+++++++++++++frmPayment_Shown+++++++++++++")

        txtCash.Focus()
        bPayment = False

        Dim Row As DataRow = CType(frmMain.BSAccsm.Current, DataRowView).Row
        ' Loads the payment rows already saved for this document, so the rebate check below can
        ' see whether its payment code is already present.
        AcCSMPaymentTableAdapter.FillByDocNo(FNBDataSet.AcCSMPayment, Row("DocumentNo").ToString)

        Dim dtDiscItemQty As DataTable
        Dim updatePromotionType As Promotion.UpdatePromotionType
        Dim dr As DataRow

        Promosetting.GetPromotionSetting()

        If Promosetting.IsCashRebate Then
            dtDiscItemQty = Promo.GetCashRebatePromotion(ChkDiscItemTotal)
            If dtDiscItemQty.Rows.Count > 0 Then
                Dim added() As DataRow
                ' Embedded quotes are doubled inside the filter. An empty result means the rebate
                ' payment code is not yet on the bill, so the rebate is applied only once per
                ' document.
                added = FNBDataSet.AcCSMPayment.Select("AcPaymentCode=" & FuncLib.stQuotedStr(dtDiscItemQty.Rows(0)("PaymentCode").ToString().Replace("'", "''")))
                If added.Length = 0 Then
                    updatePromotionType = New Promotion.UpdatePromotionType
                    ' A DISCOUNT rebate becomes a bill discount only when neither GST nor SST is
                    ' in effect. Any other rebate type, or a DISCOUNT while a tax is active, takes
                    ' the Else branch and is added as a payment line.
                    If dtDiscItemQty.Rows(0)("CashRebateType").ToString() = "DISCOUNT" And GstMalaysia.Instance().GSTEnableAndEffective = False And SSTMalaysia.Instance().SSTEnableAndEffective = False Then
                        ' The discount is applied only when the bill has none yet or already has
                        ' exactly the rebate amount. For example, Discount 5.00 with BillDiscount
                        ' 5.00 re-applies, while Discount 3.00 with BillDiscount 5.00 leaves the
                        ' bill unchanged.
                        If (CType(Row("Discount").ToString(), Decimal) = 0 Or CType(Row("Discount").ToString(), Decimal) = CType(dtDiscItemQty.Rows(0)("BillDiscount").ToString(), Decimal)) Then
                            If CDec(dtDiscItemQty.Rows(0)("BillDiscount")) > 0 Then
                                DiscountCode = dtDiscItemQty.Rows(0)("DiscountCode").ToString()
                                txtDiscount.Text = dtDiscItemQty.Rows(0)("BillDiscount").ToString()
                                ' The type-9999 promotion record is deleted before it is inserted,
                                ' so a repeated Shown does not stack a second cash-rebate record.
                                updatePromotionType.DeletePromotionType(9999, "")
                                updatePromotionType.InsertPromotionType(Row("DocumentNo").ToString, 9999, txtDiscount.Text, "CASH REBATE", dtDiscItemQty.Rows(0)("PlanId").ToString, dtDiscItemQty.Rows(0)("ScheduleId").ToString, "")
                                Row("Discount") = txtDiscount.Text
                                If SSTMalaysia.Instance().SSTEnableAndEffective Then
                                    SSTMalaysia.UpdateGSTAcCSM(Row, frmMain.FNBDataSet.AcCSD)
                                Else
                                    GstMalaysia.UpdateGSTAcCSM(Row, frmMain.FNBDataSet.AcCSD)
                                End If
                                ' Called with Nothing arguments only to rerun its recalculation
                                ' after the discount changes.
                                txtCash_TextChanged(Nothing, Nothing)
                                txtPaymentAmount.Focus()
                            End If
                        End If
                    Else
                        ' In this branch the rebate is stored as a payment row for the full
                        ' BillDiscount, stamped with the current cashier and terminal.
                        dr = FNBDataSet.AcCSMPayment.NewRow
                        With dr
                            .BeginEdit()

                            .Item("DocumentNo") = Row("DocumentNo").ToString
                            .Item("AcPaymentCode") = dtDiscItemQty.Rows(0)("PaymentCode").ToString
                            .Item("AcPaymentDesc") = dtDiscItemQty.Rows(0)("PaymentDesc").ToString
                            .Item("PaymentType") = dtDiscItemQty.Rows(0)("PaymentType").ToString
                            .Item("Amount") = dtDiscItemQty.Rows(0)("BillDiscount").ToString

                            .Item("CreateBy") = frmLogin.sCashier
                            .Item("Terminal") = DefaultSetting.sTerminal
                            .EndEdit()

                        End With
                        FNBDataSet.AcCSMPayment.Rows.Add(dr)

                        ' The binding source moves to the new last row before the totals are
                        ' recalculated.
                        BSAcCSMPayment.Position = BSAcCSMPayment.Count - 1
                        CalAcCSMPaymentAmount()
                    End If
                End If
            Else
                DiscountCode = ""
            End If
        End If
        ' Restores an uncompleted transaction from restore file 1, the same index
        ' CreateRestoreFile writes for this form's dataset. The flag is cleared so the restore
        ' happens once.
        If frmMain.bIsRestoreUncompleteTrx Then
            FNBDataSet.Clear()
            LoadRestoreFile(Row("DocumentNo").ToString, 1)
            GridControl1.Refresh()
            frmMain.bIsRestoreUncompleteTrx = False
            CalAcCSMPaymentAmount()

            ' If PaymentOptions is true, the payment is finished directly. Otherwise, any InCard
            ' redeems whose success results were saved are replayed, and the sales lines are
            ' scanned for InCard stock.
            If PaymentOptions(Row("DocumentNo").ToString, 1, 0) Then
                Payment()
            Else

                'Check whether the customer's incard (point or prepaid) redeem succeeded

                If LoadSuccessResult(Row("documentNO"), "IncardPointRedeem") <> "NotFound" Then
                    frmInCardRedeem.PointRedeem()
                End If
                If LoadSuccessResult(Row("documentNO"), "IncardPrepaidRedeem") <> "NotFound" Then
                    frmInCardCRRedeem.CreditRedeem()
                End If

                ' dr is reused from the rebate code and now walks frmMain's AcCSD sales lines.
                For Each dr In frmMain.FNBDataSet.AcCSD

                    Dim dt As DataTable
                    ' The first line whose stock item is an active InCard stock item sets the
                    ' renew flag, or the renew-refund flag when the bill has a RefundReceiptNo.
                    ' Exit For stops at that first match.
                    dt = FuncLib.OpenSql("Select top 1 * from AcINCardStockAs a left join AcStkAll b on a.AcStockID = b.Code where a.Active = 'Y' and a.AcStockID = " + FuncLib.stQuotedStr(dr!StockID))
                    If dt.Rows.Count > 0 Then
                        If (Row("RefundReceiptNo").ToString() = "") Then
                            frmMain.bIsSmartInCardRenew = True
                        Else
                            frmMain.bIsSmartInCardRenewRefund = True
                        End If
                        Exit For
                    End If

                Next

            End If

        Else
            ' For a new transaction, frmMain's dataset is saved to restore file 0 and this form's
            ' dataset to restore file 1, which the restore branch above reloads.
            CreateRestoreFile(Row("DocumentNo").ToString, frmMain.FNBDataSet, 0)
            CreateRestoreFile(Row("DocumentNo").ToString, FNBDataSet, 1)
            sStartDocNo = Row("DocumentNo").ToString()
        End If


        ' If the stamp void fails, the form closes and the new sale is undone. If it succeeds, a
        ' zero-amount payment of the first payment type is added. The flag is cleared in both
        ' branches.
        If frmRefund.isINCardStampRedeemRefund Then
            If IncardRedeemStampVoid(Row("RefundReceiptNo").ToString()) = False Then
                ShowWaitDialog("Error For Stamp Redemption Refund, Process Abort!", True, "")
                Me.Close()
                frmMain.UndoNewSales()
                frmRefund.isINCardStampRedeemRefund = False
            Else
                Try
                    cboPaymentType.SelectedIndex = 0
                    txtPaymentAmount.Text = "0"
                    btnAdd.PerformClick()
                Catch
                Finally
                    frmRefund.isINCardStampRedeemRefund = False
                End Try
            End If
        End If

        ' Point and credit redeem refunds need the original receipt number; without one, the flag
        ' is simply cleared.
        If frmRefund.isINCardPointRedeemRefund Then
            If Row("RefundReceiptNo").ToString() <> "" Then
                PreINCardRefundPoint(Row("RefundReceiptNo").ToString)
            Else
                frmRefund.isINCardPointRedeemRefund = False
            End If
        End If

        If frmRefund.isINCardCreditRedeemRefund Then
            If Row("RefundReceiptNo").ToString() <> "" Then
                PreINCardRefundCredit(Row("RefundReceiptNo").ToString)
            Else
                frmRefund.isINCardCreditRedeemRefund = False
            End If
        End If

        ' A TouchNGO refund starts only when a terminal ID is configured, the sale is a refund and
        ' a refund transaction number exists. The reply timer is enabled before the refund is
        ' shown.
        If DefaultSetting.sTouchNGOTerminalID <> "" And frmMain.bRefund And frmMain.TouchNGORefundTransactionNumber <> "" Then
            WaitReplyTimer.Enabled = True
            ShowTouchNGORefund()
        End If

        CheckEwalletRefund()

        ShowFassPayRefund()
        checkOnlineOrderDocument_RefundAsINCardPrepaidTopUp()


        If frmMain.bIsRevenuePaymentRefund Then
            ' Find returns the index of the refund's payment code in BsAcPayment, or -1 when it is
            ' absent, and that index becomes the selected payment type.
            cboPaymentType.SelectedIndex = BsAcPayment.Find("AcPaymentCode", frmRefund.AcPaymentCode_Refund)
            RevenueTerminalPaymentRefund(frmRefund.AcPaymentCode_Refund,
                                         "26",
                                         frmRefund.sRevenueSTAN)
        End If

        ' The PaySys refund runs outside the Try below, so a DataException from it leaves this
        ' handler uncaught.
        CheckPaySysRefund()


        ' A missing payment-link payment type only closes the form, while an overpaid link also
        ' undoes the sale. CloseWaitDialog runs in Finally on every path.
        Try
            CheckRazerDirectPaymentLinkPayment()
        Catch exSQL As DataException
            'This error is thrown when AcPayment is changed with one of the direct payment link Type missing.
            Dim msg As String = "Razer Payment Link, AcPayment table do not contain any Razer Invoicing Payment Type that is required no Approval code. " &
                                    "Error Detail below:" & vbCrLf & vbCrLf

            FuncLib.CatchError(98000, exSQL.Message, msg & exSQL.ToString())
            Me.Close()

        Catch ex As RazerPaymentLinkOversPaidException
            Dim msg As String = "Razer Payment Link over paid. (PaymentLink>Bill: {0} > {1} )" &
                                    " Transaction will not tally if proceed. Please refund payment link in razor portal and try again. " &
                                    "Error Detail below:" & vbCrLf & vbCrLf & ex.ToString()
            ' For example, RazerAmount 50.00 and BillAmount 45.00 produce "(PaymentLink>Bill:
            ' 50.00 > 45.00 )".
            Dim formattedMsg = String.Format(msg, ex.RazerAmount.ToString(), ex.BillAmount.ToString())
            Dim msgTitle As String = String.Format("Payment Link overpaid. Can't proceed.")
            FuncLib.CatchError(98000, msgTitle, formattedMsg)
            frmMain.UndoNewSales()
            Me.Close()
        Finally
            CloseWaitDialog(Me)
        End Try

        ' Payments taken on another terminal are imported and every row is marked Added, so they
        ' are treated as new rows of this document when the data is saved.
        If frmMain.bIsCrossTerminalDocument Then
            For Each PaymentDr As DataRow In frmMain.dtAcCSMPayment_Terminal.Rows
                FNBDataSet.AcCSMPayment.ImportRow(PaymentDr)
            Next

            For Each PaymentDr As DataRow In FNBDataSet.AcCSMPayment.Rows
                If Not PaymentDr.RowState = DataRowState.Added Then
                    PaymentDr.SetAdded()
                End If
            Next
        End If

        ' Totals and change are recalculated last, so they include every payment row that the
        ' steps above added.
        CalAcCSMPaymentAmount()
        CalChange()

        txtCardNo2.ContextMenuStrip = New ContextMenuSriptWORightClick

        WriteLog("-----------frmPayment_Shown-----------")
    End Sub

    ''' <summary>
    ''' The request is one-shot: the container flag is cleared before the refund runs, so a second
    ''' Shown or a failure does not repeat the void.
    ''' </summary>
    Private Sub CheckPaySysRefund()
        Dim instance = PaysysRefundContainer.GetInstance()
        If instance.IsPaySysPaymentRefund = False Then
            Exit Sub
        End If

        instance.IsPaySysPaymentRefund = False
        ' The payment type and amount are set before the void, so the controls are ready when
        ' PaySysPaymentRefund clicks btnAdd.
        cboPaymentType.SelectedIndex = BsAcPayment.Find("AcPaymentCode", instance.PaySysPaymentCode)
        txtPaymentAmount.Text = CStr(instance.PaySysRefundAmount)
        PaySysPaymentRefund(instance.PaySysRefundAmount, instance.PaysysTraceNo, instance.PaysysVoidHostNo)
    End Sub

    Private Sub PaySysPaymentRefund(ByVal refundTransactionAmount As Decimal, ByVal PaySysTransactionNumber As String, ByVal paySysHostNo As String)
        ' The ECR void dialog gets the absolute amount, while the settle record keeps the signed
        ' value. For example, -12.50 is sent as 12.50 and stored as -12.50.
        Dim positiveAmount = Math.Abs(refundTransactionAmount)

        Dim ECR_frmViaCardECR = frmGHLPaySysECRPaymentFactory.Create_frmGHLPaySysECRPayment_VoidOperation(positiveAmount, PaySysTransactionNumber,
                                                                                                           paySysHostNo)
        ECR_frmViaCardECR.ShowDialog()
        ' A failed or cancelled void closes the form and undoes the sale without writing a settle
        ' record.
        If ECR_frmViaCardECR.IsTransactionSuccess = False Then
            Me.Close()
            frmMain.UndoNewSales()
            Exit Sub
        End If

        ' Any response other than a void response is treated as a data error and thrown before
        ' anything is recorded.
        If TypeOf ECR_frmViaCardECR.SmartPaysysECRResponse Is ECR_VoidTransaction_Response = False Then
            Throw New DataException("Paysys Return Result is not a ECR_VoidTransaction_Response Type.")
        End If
        Dim voidResponse_receiptClass As ECR_VoidTransaction_Response = ECR_frmViaCardECR.SmartPaysysECRResponse
        ' The settle record also fills txtApprovalCode2, txtCardNo2, CardName and
        ' SelectedPaymentType, so these are set before btnAdd's click handler runs.
        PaysysVoid_InsertPaymentSettleRecord(refundTransactionAmount, voidResponse_receiptClass)
        btnAdd.PerformClick()
    End Sub

    ''' <summary>
    ''' Card number, name, MID, MerchantID and TID are copied from the first settle row of the
    ''' refund's target document with the same payment code. When no such row exists, these stay
    ''' empty and only the void's own fields are recorded.
    ''' </summary>
    Private Sub PaysysVoid_InsertPaymentSettleRecord(ByVal refundTransactionAmount As Decimal, ByVal voidInfo As ECR_VoidTransaction_Response)
        Dim MerchantID As String = String.Empty
        Dim voidAcPaymentCode As String = PaysysRefundContainer.GetInstance().PaySysPaymentCode
        Dim voidRRN As String = voidInfo.RRN
        Dim voidApprovalCode As String = voidInfo.ApprovalCode
        txtApprovalCode2.Text = voidApprovalCode
        Dim voidBatchNum As String = voidInfo.BatchNumber
        Dim voidTID As String = String.Empty
        Dim voidMID As String = String.Empty
        Dim voidExpiryDate As String = String.Empty
        Dim voidHostNo As String = voidInfo.HostNo
        Dim voidTraceNo = voidInfo.TransactionTrace
        Dim VerifyByType As String = String.Empty
        Dim voidCardNumber As String = String.Empty
        Dim voidCardName As String = String.Empty
        Dim printBankName As String = String.Empty
        Dim refundDocNo = PaySysContainer.GetInstance().TargetRefundDocumentNo

        Dim dt_CardNoAndCardName As DataTable = FuncLib.OpenSql("Select CardNo, CardName, MID, MerchantID, TID From AcCSMPaymentSettle " &
                                                               "where documentNo = " & FuncLib.stQuotedStr(refundDocNo) & " and " &
                                                               "AcPaymentCode = " & FuncLib.stQuotedStr(voidAcPaymentCode))
        Dim rowCardNoAndCardName As DataRow = Nothing
        If dt_CardNoAndCardName.Rows.Count > 0 Then
            rowCardNoAndCardName = dt_CardNoAndCardName.Rows(0)
            voidCardNumber = rowCardNoAndCardName("CardNo").ToString()
            txtCardNo2.Text = voidCardNumber
            SelectedPaymentType = "PAYSYS"

            voidCardName = rowCardNoAndCardName("CardName").ToString()
            CardName = voidCardName

            voidMID = rowCardNoAndCardName("MID").ToString()
            MerchantID = rowCardNoAndCardName("MerchantID").ToString()
            voidTID = rowCardNoAndCardName("TID").ToString()
        End If

        Dim Row As DataRow = CType(frmMain.BSAccsm.Current, DataRowView).Row
        Dim DocNo = Row("DocumentNo").ToString()
        ' With deposits enabled, the void is recorded against the terminal's last "RN" document
        ' number instead of the current bill.
        If IsEnableDeposit = "Y" Then
            DocNo = GetLastDocNo(DefaultSetting.sTerminal, "RN")
        End If

        ' The record is marked as source "PaySysECR" and gateway "PaySys", with transaction type
        ' "VOID", alongside the void's RRN, batch, host, trace and status code.
        Dim param As New InsertPaymentSettleParam(MerchantID,
                                                           DocNo,
                                                               voidAcPaymentCode,
                                                               voidCardNumber,
                                                          "PaySysECR",
                                                          "PaySys",
                                                          refundTransactionAmount,
                                                          voidCardName,
                                                          voidApprovalCode,
                                                          voidRRN,
                                                          voidExpiryDate,
                                                          voidBatchNum,
                                                          voidInfo.StatusCode,
                                                          voidTID,
                                                          VerifyByType,
                                                          "VOID",
                                                          voidMID,
                                                          printBankName,
                                                          voidHostNo,
                                                          "False",
                                                          voidTraceNo,
                                                          "Y",
                                                          "",
                                                          "")
        InsertPaymentSettle(param)
    End Sub

    Private Sub btnDeposit_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub txtOther_Enter(sender As Object, e As EventArgs) Handles txtOther.Enter
        ' A "0" placeholder is cleared on entry so that typing replaces it instead of appending to
        ' it.
        If txtOther.Text = "0" Then
            txtOther.Clear()
        End If
    End Sub

    Private Sub btnReprintReceipt_Click(sender As Object, e As EventArgs) Handles btnReprintReceipt.Click, biReprintReceipt.Click


        bReprint = True
        ' Credit-sales documents are reprinted with the credit-sales procedure and template, and
        ' all others with the cash-sales ones. bReprint marks the print as a reprint.
        If FIsCreditSalesDocument = True Then
            GenCreditSalesReceipt("Exec pfRpPosCreditSales " & FuncLib.stQuotedStr(sdocumentNo), "CashSales", "CreditSales.mrt", 2)
        Else
            GenReceipt("Exec pfRpPosCashSales " & FuncLib.stQuotedStr(sdocumentNo), "CashSales", "CashSales.mrt", 2, "N")
        End If

    End Sub

    ''' <summary>
    ''' dDisplayValue is the bill amount minus the total shown in lblTotal; for example, Amount
    ''' 100.00 and lblTotal 60.00 give 40.00. The customer screen refreshes only when linked, using
    ''' the new or old display form depending on the setting.
    ''' </summary>
    Private Sub CalDisplayValue()
        Dim Row As DataRow = CType(frmMain.BSAccsm.Current, DataRowView).Row
        frmMain.dDisplayValue = CDec(Row("Amount")) - CDec(lblTotal.Text)

        'display

        If DefaultSetting.sIsLinkScreenDisplay = "Y" Then
            If DefaultSetting.sIsUseNewScreenDisplay = "Y" Then
                frmDisplay2.RefreshScreen()
            Else
                frmDisplay.RefreshScreen()
            End If
        End If

    End Sub

End Class
