' Prepares the payment screen on each load from the sales row currently selected in
' frmMain.BSAccsm. It fills the settings and payment lookup tables, then shows or hides the
' deposit, discount, tax and credit-sales controls according to DefaultSetting and the Malaysian
' tax state. Next it copies the row's amounts, card details and remark into the inputs and totals.
' Flags on frmMain for refund, refund-deposit and restore-uncompleted-transaction change what is
' enabled, and the restore path can post a zero payment and close before load finishes. Finally it
' prepares the customer display, the payment type buttons and the coupon list, and keeps a copy of
' the scanned vouchers.
Partial Public Class frmPayment
    Inherits System.Windows.Forms.Form

    Private Sub frmPayment_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        FuncLib.WriteLog("+++++++++++++++frmPayment_Load+++++++++++++++++ ")
        Me.SysSettingTableAdapter.Fill(Me.FNBDataSet.SysSetting)
        Me.AcPaymentTableAdapter.Fill(Me.LookUpDataSet.AcPayment)

        Dim dr As DataRow
        ' Every amount, card and deposit value shown below is read from this row, and the
        ' NetAmount recalculation further down writes back into it.
        dr = CType(frmMain.BSAccsm.Current, DataRowView).Row

        ' Deposit and balance controls appear only when sDepositType is 1; any other value hides
        ' all five.
        If DefaultSetting.sDepositType = 1 Then
            btnPayDeposit.Visible = True
            txtDeposit.Visible = True
            lblDeposit.Visible = True
            lblBalance.Visible = True
            txtBalance.Visible = True

        Else

            btnPayDeposit.Visible = False
            txtDeposit.Visible = False
            lblDeposit.Visible = False
            lblBalance.Visible = False
            txtBalance.Visible = False
        End If


        ' Resets flags and inputs so values from an earlier payment do not carry over; the bank
        ' charge type defaults to Card.
        bPayment = False
        pnlAutoClose.Visible = False
        biKeyboard.Enabled = True
        TimerClose.Enabled = False

        txtCash.Text = ""
        txtCard.Text = ""
        txtOther.Text = ""
        txtDiscount.Text = ""
        txtBankCharges.Text = ""
        txtTaxAmt.Text = ""
        txtTax1Amt.Text = ""
        txtChargeType.Text = "Card"
        txtCardNo.Text = ""
        txtApprovalCode.Text = ""
        txtRemark.Text = ""
        txtCardAccount.Text = ""

        cboCardType.Items.Clear()

        grdCoupon.DataSource = Nothing

        frmRefund.isINCardStampVoid = False

        ' While GST or SST is enabled and effective, bill discount and the second bank charge stay
        ' hidden whatever IsBillDisc says, and the tax label reads Tax.
        If GstMalaysia.Instance.GSTEnableAndEffective Or SSTMalaysia.Instance.SSTEnableAndEffective Then
            lblGovernmentTax.Text = "Tax"
            btnDiscount.Visible = False
            txtDiscount.Visible = False
            btnBankCharges2.Visible = False
            txtBankCharges2.Visible = False

        Else
            Dim drw As DataRow
            drw = CType(SysSettingBindingSource.Current, DataRowView).Row

            ' An IsBillDisc value other than Y or N leaves the discount controls as they already
            ' were.
            If drw("IsBillDisc").ToString = "Y" Then
                btnDiscount.Visible = True
                txtDiscount.Visible = True

            ElseIf drw("IsBillDisc").ToString = "N" Then
                btnDiscount.Visible = False
                txtDiscount.Visible = False

            End If
        End If

        txtTax1Perc.Text = FormatNumber(FuncLib.stRound(DefaultSetting.fTax1, 2))
        ' The displayed tax is the sum of the Tax and fGSTAmt columns.
        txtTaxAmt.Text = FormatNumber(dr("Tax") + dr("fGSTAmt"))
        txtTax1Amt.Text = FormatNumber(dr("tax1"))
        txtDeposit.Text = FormatNumber(dr("Deposit"))

        ' For a non-refund bill that has both a deposit and a discount, NetAmount is rebuilt as
        ' Amount - Discount + Tax + Tax1WGst + fGSTAmt + BankCharges. For example, 100 - 10 + 6 +
        ' 0 + 0 + 0 gives 96. The deposit is not subtracted, and the value is stored as formatted
        ' text.
        If CDec(dr("Deposit")) > 0 And CDec(dr("Discount")) > 0 And frmMain.bRefund = False Then
            dr.BeginEdit()
            dr("NetAmount") = FormatNumber((CDec(dr("Amount")) - CDec(dr("Discount")) + CDec(dr("Tax")) + CDec(dr("Tax1WGst")) + CDec(dr("fGSTAmt")) + CDec(dr("BankCharges"))))
            dr.EndEdit()
        End If

        ' When cent rounding is on, Amount and NetAmount pass through stRoundCent before display;
        ' otherwise they are shown as stored.
        If DefaultSetting.sIsRoundCent = "Y" Then
            lblAmount.Text = FormatNumber(CDec(FormatNumber(FuncLib.stRoundCent(FormatNumber(dr("Amount").ToString())))), 2)
            lblTotal.Text = FormatNumber(CDec(FormatNumber(FuncLib.stRoundCent(FormatNumber(dr("NetAmount").ToString())))))
        Else
            lblAmount.Text = FormatNumber(CDec(dr("Amount")), 2)
            lblTotal.Text = FormatNumber(CDec(dr("NetAmount")))
        End If

        'automatically show credit sales button
        If IsAllowCreditSales AndAlso Convert.ToDecimal(dr("tax1")) = 0 Then
            ' Credit sales is offered only when it is allowed and tax1 is exactly zero.
            btnCreditSales.Visible = True
        Else
            btnCreditSales.Visible = False
        End If

        Application.DoEvents()

        ' Keeps the raw net amount, which the negative-total check below uses.
        mNetAmount = dr("NetAmount")
        txtRemark.Text = dr("Remark").ToString

        txtCardNo.Text = dr("CardNo").ToString


        ' Card amount and approval code load only when a card number exists; otherwise txtCard
        ' stays empty, which the card panel and negative-total checks depend on.
        If txtCardNo.Text <> "" Then
            txtCard.Text = CDec(dr("Card").ToString()).ToString
            txtApprovalCode.Text = dr("ApprovalCode").ToString

        End If
        txtOther.Text = CDec(dr("Other").ToString()).ToString

        txtCash.Text = FormatNumber(dr("Cash"))

        If txtCard.Text = "" Or txtCard.Text = "0" Then
        Else
            plcard.Visible = True

        End If
        txtDiscount.Text = FormatNumber(dr("Discount"))

        ' With a negative net amount, no card value and a zero or empty other amount, the whole
        ' total is prefilled as the payment amount.
        If mNetAmount < 0 And txtCard.Text = "" And (txtOther.Text = "" Or (CDbl(txtOther.Text) = 0)) Then
            txtPaymentAmount.Text = lblTotal.Text
        End If


        ' A row linked to a refund receipt starts with zero cash, card and other amounts.
        If dr("RefundreceiptNo").ToString() <> "" Then
            txtCash.Text = 0
            txtCard.Text = 0
            txtOther.Text = 0
        End If

        Application.DoEvents()

        ' Refund mode restores the card type and bank charge details from the row and locks
        ' deposit and credit sales. In cent-rounding mode it adds fBankCharges to the total.
        If frmMain.bRefund Then

            cboCardType.Text = dr("CardType").ToString

            ' A null bank charge is treated as 0, so FormatNumber and the CDec check below receive
            ' a number.
            Dim Bank = If(dr("Bankcharges").Equals(DBNull.Value), 0, dr("Bankcharges"))

            txtBankCharges.Text = FormatNumber(Bank)
            txtChargeType.Text = dr("BankchargesType").ToString
            btnPayDeposit.Visible = False
            btnCreditSales.Visible = False
            rdDeposit.Enabled = False

            If DefaultSetting.sIsRoundCent = "Y" Then

                lblTotal.Text = FormatNumber((CDec(FormatNumber(FuncLib.stRoundCent(FormatNumber(dr("NetAmount").ToString())))) + fBankCharges))

            Else
                lblTotal.Text = FormatNumber(CDec(dr("NetAmount")))

            End If

            ' Recalculation after the bank charge runs only when a non-zero charge was restored.
            If CDec(txtBankCharges.Text) <> 0 Then
                CalcAfterBankCharge()
            End If

        End If


        ' Looks up the credit limit and usage of the user code held in CreateBy. If no row comes
        ' back, or the query throws, these fields keep whatever they held before.
        If DefaultSetting.sCheckUserCredit = "Y" Then
            PnlCreditControl.Visible = True

            Dim dt As New DataTable
            Try

                dt = FuncLib.OpenSql("Select a.CreditLimit, a.CreditUsage, b.Name From AcCreditController a Left Outer Join AcPersonal b On a.Code=b.Code Where a.Code = " & FuncLib.stQuotedStr(dr("CreateBy").ToString()))
                If dt.Rows.Count > 0 Then
                    txtUser.Text = dt.Rows(0).Item("Name").ToString
                    txtCreditLimit.Text = FormatNumber(CDec(dt.Rows(0).Item("CreditLimit")).ToString())
                    txtCreditUsage.Text = FormatNumber(CDec(dt.Rows(0).Item("CreditUsage")).ToString())

                End If
            Catch ex As Exception

            End Try

            dt.Dispose()


        End If

        ' These run after every field is filled so they work from final values.
        CalDisplayValue()
        SetEnable()
        plMain.Visible = True

        txtCash.Focus()


        Application.DoEvents()

        Try
            LoadPaymentTypeButton("")
            LoadDepositPaymentTypeButton("")

            txtPaymentAmount.Enabled = True
            txtPaymentAmount.Select()

            ' Clears the payment type selection so nothing is preselected, and the label follows
            ' the empty choice.
            cboPaymentType.SelectedIndex = -1
            lblPaymentType.Text = cboPaymentType.Text

            gbCreditCard.Visible = False
        Catch ex As Exception
            FuncLib.CatchError(0, "Error LoadPaymentTypeButton", ex.Message)
        End Try

        'Refund deposit
        If CDec(dr("Deposit")) <> 0 Then
            ' A row that already carries a deposit cannot take the deposit option again.
            rdDeposit.Enabled = False
        End If

        If frmMain.bIsRefundDeposit Then
            ' A refunded deposit is entered as its negative, so a deposit of 50 becomes -50, and
            ' the amount is then locked.
            txtPaymentAmount.Text = (CDec(dr("Deposit")) * -1).ToString()
            btnPayDeposit.Text = "REFUND"
            txtPaymentAmount.Enabled = False
            btnPayDeposit.Visible = False
            rdDeposit.Enabled = False
        End If

        Call AddHandlerForDatatable(FNBDataSet, "AcCSMPayment")
        ' With a linked customer display, the new or old display form hides its item and total
        ' panels and fills with payment details.
        If DefaultSetting.sIsLinkScreenDisplay = "Y" Then
            If DefaultSetting.sIsLinkScreenDisplay = "Y" Then
                If DefaultSetting.sIsUseNewScreenDisplay = "Y" Then


                    With frmDisplay2
                        IsFormOpened = True
                        .dgDetail.Visible = False
                        .pnlSubTotal.Visible = False
                        .pnlTotal.Visible = False
                        .pnlPaymentDetail.Dock = DockStyle.Fill
                        .pnlPaymentDetail.Visible = True


                    End With
                Else
                    With frmDisplay
                        IsFormOpened = True
                        .dgDetail.Visible = False
                        .pnlSubTotal.Visible = False
                        .pnlTotal.Visible = False
                        .pnlPaymentDetail.Dock = DockStyle.Fill
                        .pnlPaymentDetail.Visible = True

                    End With
                End If
            End If
        End If

        ' Restoring an uncompleted transaction calls PaymentOptions with 1, 1. Both stamp paths
        ' then clear the restore flag first, and either abort or post a zero payment, undo the new
        ' sale, close the form and leave load before the coupon steps.
        If frmMain.bIsRestoreUncompleteTrx Then
            If PaymentOptions(dr("DocumentNo").ToString, 1, 1) Then

                If frmRefund.isINCardStampRedeemRefund Then
                    frmMain.bIsRestoreUncompleteTrx = False

                    ' If the void fails, the form closes, the sale is undone and the refund flag
                    ' is cleared.
                    If IncardRedeemStampVoid(dr("RefundReceiptNo").ToString) = False Then
                        FuncLib.ShowWaitDialog("Error For Stamp Redemption Refund, Process Abort!", True, "")
                        Close()
                        frmMain.UndoNewSales()
                        frmRefund.isINCardStampRedeemRefund = False
                        Exit Sub
                    Else

                        Try
                            txtPaymentAmount.Text = "0"
                            btnAdd.PerformClick()
                            frmMain.UndoNewSales()

                        Catch ex As Exception

                        Finally
                            ' Finally clears the flag and closes the form even if posting the
                            ' payment throws.
                            frmRefund.isINCardStampRedeemRefund = False
                            Close()
                        End Try
                        Exit Sub
                    End If


                ElseIf frmMain.IsStampRedeem Then
                    frmMain.bIsRestoreUncompleteTrx = False

                    Dim dtScanVoucher As DataTable = Nothing
                    ' The redemption fills dtScanVoucher; a failure closes the form and undoes the
                    ' sale.
                    If IncardRedeemStamp("", Me.sInCardPassword, dtScanVoucher) = False Then
                        FuncLib.ShowWaitDialog("Error For Stamp Redemption, Process Abort!", True, "")
                        Close()
                        frmMain.UndoNewSales()
                        Exit Sub
                    Else

                        Try
                            frmMain.IsStampRedeem = True
                            txtPaymentAmount.Text = "0"
                            btnAdd.PerformClick()
                            frmMain.UndoNewSales()

                        Catch ex As Exception

                        Finally
                            ' Finally clears the stamp-redeem flag and closes the form even if
                            ' posting the payment throws.
                            frmMain.IsStampRedeem = False
                            Close()
                        End Try
                        Exit Sub
                    End If

                End If


            End If

        Else
            ' The normal path calls PaymentOptions with 0 instead of 1.
            PaymentOptions(dr("DocumentNo").ToString, 0, 1)
        End If

        'group payment/checkbill use this
        RefreshCouponList()
        ' Coupon verification runs only when the refreshed coupon grid has rows.
        If gvCoupon.RowCount > 0 Then
            CheckVerifyCouponList()

        End If

        ' Copy gives dtVoucher its own table, so later changes to it leave AcScanVoucher
        ' unchanged.
        dtVoucher = LookUpDataSet.AcScanVoucher.Copy
        FuncLib.WriteLog("------------frmPayment_Load---------------")
    End Sub
End Class
