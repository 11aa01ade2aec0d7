' Handles the card-terminal, deposit and credit-sales steps of the payment form, plus filtering of
' the payment amount box. The two terminal paths (GHL EDC and PaySys ECR) follow the same order:
' run btncard1's click handler, apply any configured bank charge through frmBankCharges, work out
' the amount to charge, show the terminal dialog modally, and on success record a settlement
' through FuncLib.InsertPaymentSettle before clicking btnAdd to add the payment line. All paths
' read and write shared form state: the current row of frmMain.BSAccsm, txtPaymentAmount,
' txtBankCharges2 and cboPaymentType. Credit sales instead rewrites that header row with zero
' tenders, saves it as an ARINV document, prints, resets the main screen and then closes the form
' or starts the auto-close timer.
Imports TouchFNB.SharedLibrary
Imports DevExpress.XtraEditors
Partial Public Class frmPayment
    Inherits System.Windows.Forms.Form

    Private Sub GHLCreditCardPayment()

        Dim drAcsm As DataRow = CType(frmMain.BSAccsm.Current, DataRowView).Row

        ' Runs btncard1's click handler first, so whatever state it sets is in place before the
        ' bank charge is applied and the amounts are read.
        btncard1.PerformClick()

        'bank charges(GST) cal according to payment type cardtype
        If Not DefaultSetting.fGHLBankCharges.ToString = "0" Then
            ' The charge is applied by filling in the bank charges form as a user would and
            ' clicking OK. Only a setting whose text is exactly "0" skips this step.
            frmBankCharges.Show()
            frmBankCharges.cboType.Text = "%"
            frmBankCharges.cboChargeType.Text = "Card"
            frmBankCharges.txtInput.Text = DefaultSetting.fGHLBankCharges.ToString
            frmBankCharges.btnOK.PerformClick()
        End If

        ' The Using block disposes the terminal dialog after its results have been read.
        Using frm As New frmGHLCreditCardPayment
            Try
                With frm
                    .GHLCreditCardParser.ReqCommandID = "A1" 'Sales Transaction

                    If cboCardType.Text.Equals("Card") Then
                        ' The terminal is charged the payment plus the bank charge, e.g. 100.00 +
                        ' 2.00 = 102.00, converted to Double. Empty or non-numeric text makes
                        ' Convert.ToDecimal throw, which ends in the catch block with no payment
                        ' added.
                        .GHLCreditCardParser.ReqTransactionAmount = Convert.ToDouble(Convert.ToDecimal(txtPaymentAmount.Text) + Convert.ToDecimal(txtBankCharges2.Text)) 'Transaction Amount need add with Bank Charges
                    Else
                        .GHLCreditCardParser.ReqTransactionAmount = Convert.ToDouble(Convert.ToDecimal(txtPaymentAmount.Text)) 'Transaction Amount
                    End If

                    .GHLCreditCardParser.ReqCashierID = frmMain.lblCashier.Text
                    .GHLCreditCardParser.ReqECRInfo = frmMain.Label10.Text

                    ' Modal, so the Res* values and TransactionSuccess are only read after the
                    ' terminal dialog has closed.
                    .ShowDialog()

                    If .TransactionSuccess Then
                        txtCardNo2.Text = .GHLCreditCardParser.ResCardPAN
                        txtApprovalCode2.Text = .GHLCreditCardParser.ResApprovalCode

                        ' The settlement record stores ReqTransactionAmount, so it includes any
                        ' bank charge, and it is keyed to the current bill's DocumentNo.
                        FuncLib.InsertPaymentSettle(.GHLCreditCardParser.ResMerchantID, drAcsm("DocumentNo"), cboPaymentType.Text, .GHLCreditCardParser.ResCardPAN, "EDC", DefaultSetting.sGHLLinkToBank,
                + .GHLCreditCardParser.ReqTransactionAmount, .GHLCreditCardParser.ResCardHolderName, .GHLCreditCardParser.ResApprovalCode, .GHLCreditCardParser.ResBatchNumber, .GHLCreditCardParser.ResCardType,
                .GHLCreditCardParser.ResInvoiceNumber, .GHLCreditCardParser.ResStatusCode, .GHLCreditCardParser.ResTerminalID, .GHLCreditCardParser.ResInvoiceNumber, "SALES", .GHLCreditCardParser.ResMerchantID,
                "", .GHLCreditCardParser.ResCardType, "False", .GHLCreditCardParser.ResTraceId, "Y", "", "")

                        ' Maps the card type code returned by the terminal to a payment type name.
                        ' When no row matches, cboPaymentType keeps its current text.
                        Dim rowsCardType() As DataRow = DefaultSetting.dtGHLCardType.Select(String.Format("GHLCardTypeID='{0}'", .GHLCreditCardParser.ResCardType))
                        If rowsCardType.Length > 0 Then
                            cboPaymentType.Text = rowsCardType(0).Item("MatchCardName").ToString
                        End If

                        ' Adds the payment line from the card number and approval code filled in
                        ' above.
                        btnAdd.PerformClick()
                    End If
                End With
            Catch ex As Exception
                ' Any failure, including a parse error, is shown as a dialog with the full
                ' exception text.
                FuncLib.ShowWaitDialog(ex.ToString, True, "")
            End Try
        End Using
    End Sub

    Private Sub PaySysPayment()
        Dim drAcsm As DataRow = CType(frmMain.BSAccsm.Current, DataRowView).Row
        btncard1.PerformClick()

        'bank charges(GST) cal according to payment type cardtype
        If Not DefaultSetting.fGHLBankCharges.ToString = "0" Then
            frmBankCharges.Show()
            frmBankCharges.cboType.Text = "%"
            frmBankCharges.cboChargeType.Text = "Card"
            frmBankCharges.txtInput.Text = DefaultSetting.fGHLBankCharges.ToString
            frmBankCharges.btnOK.PerformClick()
        End If

        ' In deposit mode the user enters a deposit, with the current payment amount offered as
        ' the default.
        If IsEnableDeposit = "Y" Then

            Dim dDeposit = FuncLib.InputAmount(CDec(txtPaymentAmount.Text))

            ' Rejects a deposit of zero or less, or one above the bill total. For example, with a
            ' total of 50 a deposit of 60 is refused and the payment type selection is cleared.
            If (dDeposit <= 0) Or dDeposit > CDec(lblTotal.Text) Then
                FuncLib.ShowWaitDialog("Invalid Deposit Amount For E-Wallet!", True, "")
                txtPaymentAmount.Focus()
                cboPaymentType.SelectedIndex = -1
                lblPaymentType.Text = cboPaymentType.Text
                Exit Sub
            Else
                ' The accepted deposit is rounded through FuncLib.stRoundCent and becomes the
                ' payment amount the terminal will charge.
                txtPaymentAmount.Text = FormatNumber(FuncLib.stRoundCent(FormatNumber(dDeposit, -1)), -1)
            End If

        End If

        Try
            Dim dSaleAmount = 0D

            If cboCardType.Text.Equals("Card") Then
                Dim dPaymentAmount = 0D
                ' TryParse leaves the value at 0 when the text does not parse, so bad text counts
                ' as zero rather than throwing.
                Decimal.TryParse(txtPaymentAmount.Text, dPaymentAmount)
                Dim dBankCharges = 0D
                Decimal.TryParse(txtBankCharges2.Text, dBankCharges)
                dSaleAmount = dPaymentAmount + dBankCharges 'need to add bank charges, this case is using credit card from Paysys
            Else
                Decimal.TryParse(txtPaymentAmount.Text, dSaleAmount)
            End If

            ' Stops before the terminal is contacted when nothing positive is left to charge.
            If dSaleAmount <= 0 Then
                FuncLib.ShowTrxWarningDialog("Payment Amount less than/equal 0. Paysys sales can not proceed.", True)
                cboPaymentType.SelectedIndex = -1
                lblPaymentType.Text = cboPaymentType.Text
                Exit Sub
            End If

            ' This document number is sent to the terminal and stored on the settlement. A deposit
            ' gets a new number from the "RN" series instead of the bill's own number.
            Dim sPaymentDocNo As String = drAcsm("DocumentNo").ToString
            If IsEnableDeposit = "Y" Then
                sPaymentDocNo = FuncLib.GetLastDocNo(DefaultSetting.sTerminal, "RN")
            End If
            ' The factory builds the sale dialog for this amount and reference, and the form waits
            ' on it modally.
            Dim objPaySysECRPayment As frmGHLPaySysECRPayment = frmGHLPaySysECRPaymentFactory.Create_frmGHLPaySysECRPayment_SalesOperation(dSaleAmount, sPaymentDocNo)
            objPaySysECRPayment.ShowDialog()
            'reset logger, if it is using logger
            PaySysLoggerInfoContainer.Reset()

            If objPaySysECRPayment.IsTransactionSuccess = True Then
                ' The response is cast to the sale response type. Any other type throws, which is
                ' caught and reported as error 95001.
                Dim SmartPaysysECRResponse As ECR_Sale_Response = CType(objPaySysECRPayment.SmartPaysysECRResponse, ECR_Sale_Response)
                txtCardNo2.Text = SmartPaysysECRResponse.CardNo
                txtApprovalCode2.Text = SmartPaysysECRResponse.ApprovalCode
                Dim paymentCode As String = FSelectedPaymentCode
                'This part is for scan payment, we need to decide the only payment type involve into code
                'If cboPaymentType is -1, then FSelectedPaymentCode is empty string
                If String.IsNullOrEmpty(FSelectedPaymentCode) Then
                    'if the frontend didn't choose card type outside this function, then
                    'we need to get in here to automatic choose PAYSYS.
                    'On the proper way, user need to choose card type at far beginning, so everything
                    'can work smoothly
                    Dim psIndex As Integer = BsAcPayment.Find("PaymentType", "PAYSYS")
                    ' The row found for payment type PAYSYS supplies both the combo selection and
                    ' the payment code used for settlement.
                    Dim dr As DataRow = CType(BsAcPayment.Item(psIndex), DataRowView).Row
                    cboPaymentType.SelectedIndex = psIndex
                    paymentCode = dr.Item("AcPaymentCode").ToString()

                End If
                'The function GHLCardTypeMap will not work here, since we are using Paysys
                Dim TerminalReferenceNumber As String = SmartPaysysECRResponse.RRN
                ' These terminal values fill the reference, batch and host slots of the settlement
                ' record instead of the invoice fields the GHL path uses.
                Dim TerminalBatchNumber As String = SmartPaysysECRResponse.BatchNumber
                Dim TerminalHostNo As String = SmartPaysysECRResponse.HostNo
                Dim param As InsertPaymentSettleParam = New InsertPaymentSettleParam(SmartPaysysECRResponse.Mid, sPaymentDocNo, paymentCode, SmartPaysysECRResponse.CardNo, "PaySysECR", "PaySys",
                                                                                     dSaleAmount, SmartPaysysECRResponse.CardholderName, SmartPaysysECRResponse.ApprovalCode, TerminalReferenceNumber,
                                                                                     SmartPaysysECRResponse.CardType, SmartPaysysECRResponse.TransactionTrace, SmartPaysysECRResponse.StatusCode, SmartPaysysECRResponse.TID, TerminalBatchNumber, "SALES", SmartPaysysECRResponse.Mid,
                                                                                     SmartPaysysECRResponse.AppTrxID, TerminalHostNo, "False", SmartPaysysECRResponse.TransactionTrace, "Y", "", "")

                ' Recorded before btnAdd, so the settlement exists before the payment line is
                ' added.
                FuncLib.InsertPaymentSettle(param)
                btnAdd.PerformClick()
            Else
                ' A declined or cancelled sale clears the payment type, so the user has to choose
                ' again.
                cboPaymentType.SelectedIndex = -1
                lblPaymentType.Text = cboPaymentType.Text
            End If

        Catch ex As Exception
            ' Every exception on this path is logged under error code 95001 with the full
            ' exception text.
            FuncLib.CatchError(95001, "PaySys Error, unable to proceed Paysys Terminal Payment. See error detail for more information.", ex.ToString)
        End Try

    End Sub


    ''' <summary>
    ''' Sums the value of AcCSD lines that carry no line discount. For a line whose price equals its
    ''' promo price but has Discount &gt; 0, only the quantity not stock-discounted counts, e.g.
    ''' UOMQty 5, StkDiscQty 2, Price 3 gives 9. Other matching lines add their ItemTotal. Any
    ''' error, such as a null field in CDec, returns 0.
    ''' </summary>
    Private Function ChkDiscItemTotal() As Decimal
        Try
            Dim dr() As DataRow = frmMain.FNBDataSet.Tables("AcCSD").Select("(Discount = 0 And MixID = '') Or (Price - PromoPrice = 0 And UOMQty - StkDiscQty > 0)")
            Dim decDiscItemTotalAmount As Decimal = 0
            For Each row As DataRow In dr
                If row.RowState <> DataRowState.Deleted Then
                    If CDec(row("Discount")) > 0 Then
                        decDiscItemTotalAmount += (CDec(row("UOMQty")) - CDec(row("StkDiscQty"))) * CDec(row("Price"))
                    Else
                        decDiscItemTotalAmount += CDec(row("ItemTotal"))
                    End If
                End If
            Next
            Return decDiscItemTotalAmount
        Catch ex As Exception
            Return 0D
        End Try
    End Function

    Private Sub txtPaymentAmount_KeyPress(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txtPaymentAmount.KeyPress
        ' A second decimal point is refused.
        If txtPaymentAmount.Text.Contains(".") And Asc(e.KeyChar) = 46 Then
            e.Handled = True
        ElseIf txtPaymentAmount.Text.Contains("-") And Asc(e.KeyChar) = 45 Then
            e.Handled = True
        ElseIf txtPaymentAmount.SelectionStart <> 0 And Asc(e.KeyChar) = 45 Then
            e.Handled = True
        ElseIf Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 58 Then
            If Asc(e.KeyChar) <> Keys.Back Then
                If Asc(e.KeyChar) <> 45 Then
                    If Asc(e.KeyChar) <> 46 Then
                        e.Handled = True
                    End If
                End If
            End If
        End If
    End Sub

    Private Sub txtPaymentAmount_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtPaymentAmount.TextChanged
        ' Partial entries such as "", "-" or "." only recalculate the change and raise no warning.
        ' Pasted text bypasses the key filter, so IsNumeric is checked next.
        If txtPaymentAmount.Text = "" Or txtPaymentAmount.Text = "-" Or txtPaymentAmount.Text = "." Then
            CalChange()
        ElseIf Not IsNumeric(txtPaymentAmount.Text) Then
            FuncLib.ShowWaitDialog("Invalid Payment Amount, Please key in again.", True, "")
            CalChange()
        Else
            If String.IsNullOrEmpty(lblTotal.Text) Then lblTotal.Text = "0"
            If String.IsNullOrEmpty(txtPaymentAmount.Text) Then lblTotal.Text = "0"

            ' An OTHER payment above the total gives zero change instead of running CalChange. For
            ' example, a total of 40 paid with 50 shows 0.00.
            If FSelectedPaymentType = "OTHER" And CDec(txtPaymentAmount.Text) > CDec(lblTotal.Text) Then
                lblChange.Text = FormatNumber(0, -1)
            Else
                CalChange()
            End If
        End If

    End Sub

    ''' <summary>
    ''' Runs every deposit check in order and only sets bPayDeposit when all of them pass. The
    ''' handler does not post the deposit itself.
    ''' </summary>
    Private Sub btnPayDeposit_Click(sender As Object, e As EventArgs) Handles btnPayDeposit.Click
        Dim drAcsm As DataRow = CType(frmMain.BSAccsm.Current, DataRowView).Row

        If cboPaymentType.SelectedIndex = -1 Then
            FuncLib.ShowWaitDialog("Please select Payment Type!", True, "")
            Exit Sub
        End If

        ' A bill that already has a deposit cannot take another.
        If CDec(drAcsm("Deposit")) <> 0 Then
            FuncLib.ShowWaitDialog("Not Allow Multiple Deposit Collection", True, "")
            Exit Sub
        End If
        ' Requires an amount when CalAccsmBalance returns 0 and nothing has been typed.
        If CalAccsmBalance() = 0 And txtPaymentAmount.Text = "" Then
            FuncLib.ShowWaitDialog("Please key in the Payment Amount.", True, "")
            txtPaymentAmount.Focus()
            Exit Sub
        End If
        If CalAccsmBalance() > CDec(lblTotal.Text) Then
            FuncLib.ShowWaitDialog("Total Payment Amount More than Bill Amount. Deposit Not Allow!", True, "")
            txtPaymentAmount.Focus()
            Exit Sub
        End If
        If txtPaymentAmount.Text <> "" Then
            ' The typed amount plus the existing payments must stay within the total. For example,
            ' with a total of 100, 60 already paid and 50 typed, 110 is refused.
            If CDec(txtPaymentAmount.Text) + CalAccsmBalance() > CDec(lblTotal.Text) Then
                FuncLib.ShowWaitDialog("Total Payment Amount More than Bill Amount. Deposit Not Allow!", True, "")
                txtPaymentAmount.Focus()
                Exit Sub
            End If
        End If
        ' Bills with voucher or point-redemption payments cannot take a deposit.
        If Me.FNBDataSet.AcCSMPayment.Select("PaymentType=" & stQuotedStr("INCARDVC")).Length > 0 Then
            FuncLib.ShowWaitDialog("Payment by Voucher. Deposit Not Allow!", True, "")
            Exit Sub
        End If
        If Me.FNBDataSet.AcCSMPayment.Select("PaymentType=" & stQuotedStr("INCARD")).Length > 0 Then
            FuncLib.ShowWaitDialog("Payment by Point Redemption. Deposit Not Allow!", True, "")
            Exit Sub
        End If


        If txtPaymentAmount.Text <> "" Then
            Dim sPaymentType As String = String.Empty
            ' Looks up the PaymentType category of the selected payment code, so the duplicate
            ' check compares categories rather than codes.
            Dim bindSource = LookUpDataSet.AcPayment.Select("AcPaymentCode=" & stQuotedStr(cboPaymentType.SelectedValue))
            sPaymentType = bindSource(0)("PaymentType")

            If Me.FNBDataSet.AcCSMPayment.Select("PaymentType=" & stQuotedStr(sPaymentType)).Length > 0 Then
                FuncLib.ShowWaitDialog("Each Payment Type (Cash, Card, Other) can only use once in Deposit. Deposit Not Allow!", True, "")
                Exit Sub
            End If

            If sPaymentType = "INCARDVC" Then
                FuncLib.ShowWaitDialog("Payment by Voucher. Deposit Not Allow!", True, "")
                Exit Sub
            End If
        End If

        ' Sorting by PaymentType puts equal types next to each other, so comparing each row with
        ' the previous one finds any repeat. Zero or negative amounts are rejected in the same
        ' pass.
        Dim dr1() As DataRow = Me.FNBDataSet.AcCSMPayment.Select("", "PaymentType Asc")
        Dim sPaymentCode As String = ""
        For Each row As DataRow In dr1

            If row.RowState <> DataRowState.Deleted Then
                'Check Amount
                If CDec(row("Amount").ToString) <= 0 Then
                    FuncLib.ShowWaitDialog("Invalid Amount in Payment. Deposit Not Allow!", True, "")
                    Exit Sub
                End If

                If sPaymentCode = row("PaymentType").ToString Then
                    FuncLib.ShowWaitDialog("Each Payment Type (Cash, Card, Other) can only use once in Deposit. Deposit Not Allow!", True, "")
                    Exit Sub
                End If

                sPaymentCode = row("PaymentType").ToString
            End If
        Next

        bPayDeposit = True

    End Sub


    Private Sub btnCreditSales_Click(sender As Object, e As EventArgs) Handles btnCreditSales.Click
        ' A negative total is refused before any document is created.
        If CDec(lblTotal.Text) < 0 Then
            FuncLib.ShowWaitDialog("Credit Sales not allow negative amount, Please Perform Credit Note in GalsaRo.", True, "")
            Exit Sub
        End If
        DoCreditSales()
    End Sub
    Private Sub DoCreditSales()
        ' Nothing changes unless the user confirms.
        If FuncLib.ShowConfirmDialog("Are you sure you want to treat this transaction as Credit Sales?") = DialogResult.No Then Exit Sub

        Try

            disable_buttons()
            FIsCreditSalesDocument = True

            Me.Validate()

            ' Takes the next ARINV document number, which is then read back from
            ' frmMain.sLastDocNo.
            frmMain.SetDocumentNoCreditSales("ARINV", 1)
            sdocumentNo = frmMain.sLastDocNo
            Dim fChange As Decimal
            Dim sremark As String = ""
            Dim fAvail As Decimal
            Dim drAcsm As DataRow = CType(frmMain.BSAccsm.Current, DataRowView).Row
            drAcsm.BeginEdit()
            ' A credit sale collects no tender, so cash, card, other, entertainment, bank charges
            ' and change are all set to zero and the status to "C".
            drAcsm("Cash") = 0
            drAcsm("Card") = 0
            drAcsm("CardNo") = txtCardNo.Text
            drAcsm("BankCharges") = 0
            drAcsm("Other") = 0
            drAcsm("Entertainment") = 0
            drAcsm("Change") = 0
            drAcsm("Status") = "C"
            drAcsm("ApprovalCode") = txtApprovalCode.Text
            drAcsm("CardType") = cboCardType.Text
            drAcsm("Remark") = txtRemark.Text
            drAcsm("CardAccount") = txtCardAccount.Text
            drAcsm("BankChargesType") = txtChargeType.Text
            drAcsm("Terminal") = DefaultSetting.sTerminal
            drAcsm("AcDiscountCode") = DiscountCode

            ' Empty discount text becomes 0 so the Discount column always gets a number.
            If txtDiscount.Text = "" Then txtDiscount.Text = 0
            drAcsm("Discount") = txtDiscount.Text

            If txtCardAccount.Text = "" Then
                drAcsm("CardAccount") = DefaultSetting.sCard1Account
            End If

            drAcsm("Tax1") = txtTax1Amt.Text
            ' NetAmount = Amount - Discount + Tax + Tax1WGST + fGSTAmt + BankCharges, with
            ' BankCharges already zero. For example, 100 - 10 + 0 + 0 + 5.40 gives 95.40.
            drAcsm("NetAmount") = FormatNumber(CDec(drAcsm("Amount")) - CDec(drAcsm("Discount")) + CDec(drAcsm("Tax")) +
                                               CDec(drAcsm("Tax1WGST")) + CDec(drAcsm("fGSTAmt")) + CDec(drAcsm("BankCharges")), -1)
            fChange = 0

            fAvail = fCash + fCard + fOther


            If drAcsm("AllowPoint").ToString = "Y" Then
                ' Points are earned on the amount after discount and copied into the PointN column
                ' that matches PointMethod 1 to 4. Any other method leaves all four untouched.
                drAcsm("PointCollect") = frmMain.CalMemberPoint(CInt(drAcsm("PointMethod")), drAcsm("PointExcludeDiscount").ToString, CDec(drAcsm("Points")), CDec(drAcsm("PointAmount")), CDec(drAcsm("Amount")) - CDec(drAcsm("Discount")))

                Select Case drAcsm("PointMethod").ToString
                    Case "1"
                        drAcsm("Point1") = drAcsm("PointCollect")
                    Case "2"
                        drAcsm("Point2") = drAcsm("PointCollect")
                    Case "3"
                        drAcsm("Point3") = drAcsm("PointCollect")
                    Case "4"
                        drAcsm("Point4") = drAcsm("PointCollect")
                End Select
            End If

            drAcsm("DocumentDate") = frmMain.lblBusinessDate.Text
            drAcsm("DocumentTime") = Now

            If DefaultSetting.sIsRoundCent = "Y" Then
                drAcsm("NetAmount") = FormatNumber(CDec(drAcsm("NetAmount")), -1)
                ' CentBalance is the difference between the cent-rounded net amount and the net
                ' amount, rounded to 2 places.
                drAcsm("CentBalance") = FuncLib.stRound(FuncLib.stRoundCent(drAcsm("NetAmount").ToString) - CDec(drAcsm("NetAmount")), 2)
            End If

            drAcsm("Cashier") = frmLogin.sCashier
            drAcsm("IsSync") = "N"

            Me.Validate()

            ' The edits are committed to the binding source before SaveRecordCreditSales writes
            ' the ARINV record.
            frmMain.BSAccsm.EndEdit()
            frmMain.Validate()
            frmMain.SaveRecordCreditSales("ARINV", True)

            ' The restore file is removed only after the save has succeeded.
            RemoveRestoreFile(sStartDocNo)
            plMain.Enabled = False

            If DefaultSetting.iReceiptPrinting >= 1 Then
                ' Prints through the pfRpPosCreditSales procedure with the new document number.
                GenCreditSalesReceipt("Exec pfRpPosCreditSales " & stQuotedStr(sdocumentNo), "CashSales", "CreditSales.mrt", 2)
            End If
            If DefaultSetting.sIsPayPrintMulti = "Y" Then
                PrintMulti(sdocumentNo)
            End If

            frmMain.lblLastTotal.Text = lblTotal.Text
            frmMain.lblLastChange.Text = "0.00"

            'Clear List and reset for next order
            frmMain.btnModifier.Text = "2"
            ' Resets the main screen's category and item display for the next order.
            frmMain.btnCatUp_Click(Nothing, Nothing)
            frmMain.PicItem.Image = frmMain.PicItem.ErrorImage
            frmMain.lblTotal.Text = "Change: "
            frmMain.lblAmount.Text = "0.00"

            ' The customer display always shows a change of 0.00 here, because fChange is set to
            ' zero above.
            FuncLib.CustomerDisplay("Credit Sales", "Change: " & FormatNumber(fChange, -1))
            frmMain.EnableDisplay(True)
        Catch ex As Exception
            ' Errors are logged under code 50023, and the closing logic below still runs.
            FuncLib.CatchError(50023, "Error on create Credit Sales, Please Check the Record.", "DoCreditSales() - " & ex.Message)
        End Try

        ' With auto-close on, the summary labels show a paid amount and change of RM0.00, and the
        ' timer starts counting down from 60.
        If DefaultSetting.sIsPayClose = "Y" Then
            lblBillTotalAmount.Text = "RM" & FormatNumber(lblTotal.Text, 2)
            lblTotalPaidAmount.Text = "RM" & FormatNumber(0, 2)
            lblChangeAmount.Text = "RM" & FormatNumber(0, 2)
            iTimer = 60
            TimerClose.Enabled = True
            btnAutoClose.Select()
        Else
            ' Otherwise the form closes at once, and the main form then runs its new-transaction
            ' member prompt and, if configured, the sales person selection.
            Me.Close()
            Me.Dispose()
            frmMain.checkINCard_IsEnableNewTranPromptScanINCardMember()

            If DefaultSetting.sIsSalesPerson = "Y" Then
                frmMain.btnSalesPerson.PerformClick()
            End If
        End If
    End Sub

End Class
