' Drives refunds for a finished bill. It marks whole-bill refunds, handles per-line quantity picks
' and serial-number capture, and sends card-terminal and e-wallet payments back through their
' refund flows. Detail lines come through the BSAcCSD binding source and FNBDataSet's AcCSD table,
' and refund quantities are written into each row's RefundQty column. txtQty is the shared entry
' buffer that the grid click, quantity button and serial dialog fill before SetQty is called.
' Payment refunds work through frmMain and frmPayment fields and containers. A refund is always
' completed by calling frmMain.btnPayment_Click, and failed e-wallet refunds call
' frmMain.UndoNewSales.
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views.Grid
Imports System.Drawing.Printing
Imports System.Drawing
Imports Newtonsoft.Json
Imports System.Net.Http

Partial Public Class frmRefund
    Inherits System.Windows.Forms.Form

#Region "PaySys Payment"

    ''' <summary>
    ''' Returns False only when the partial-refund option is chosen, because this payment must be
    ''' refunded as a whole bill; every other route ends in the payment flow and returns True. A
    ''' direct terminal void is offered only when the settlement row is from today, there is exactly
    ''' one settlement row with a non-empty TraceNo, and there is exactly one PAYSYS payment row
    ''' with an empty DepositNo.
    ''' </summary>
    Private Function DoPaySysPaymentRefund() As Boolean
        If rbRefund.Checked Then
            ShowWaitDialog("This Transaction Paid by PaySys (AMBank) Please refund using 'Refund Bill (Whole Bill)'")
            Return False
        End If

        ' The receipt number shown on the form is the DocumentNo key for both the settlement and
        ' payment lookups.
        Dim lreceiptNumber As String
        lreceiptNumber = lblCSNo.Text
        Dim pPaysysDs = OpenSql("Select AcPaymentCode,TransactionNumber,Amount,TraceNo,TransactionDate ,CardType, ApplName From AcCSMPaymentSettle where PaymentVendor = 'PaySysECR' and DocumentNo = " & stQuotedStr(lreceiptNumber))

        'find it is now or earlier
        If DateDiff(DateInterval.Day, pPaysysDs.Rows(0)("TransactionDate"), Date.Now) = 0 And pPaysysDs.Rows.Count = 1 And pPaysysDs.Rows(0)("TraceNo").ToString <> "" Then
            'check whether it is same payment method, contact outstanding vs fresh
            Dim paymentDs = OpenSql("Select * from AccsmPayment where PaymentType = 'PAYSYS' and  DocumentNo = " & stQuotedStr(lreceiptNumber))
            If paymentDs.Rows(0)("DepositNo").ToString = "" And paymentDs.Rows.Count = 1 Then
                'can directly call refund
                'prompt with yes no , if yes use paysys payment void
                'if no do other payment method, allow user to choose other payment if not paysys
                If ShowConfirmDialog("This Transaction Paid by PaySys payment type, do you want Refund as PaySys payment type?") = Windows.Forms.DialogResult.Yes Then
                    'give command to container, so that paysys manager can perform refund directly
                    Dim getPaySysIntent = PaysysRefundContainer.GetInstance
                    ' These singleton containers carry the void request to the payment flow
                    ' started below. The stored amount is negated, so a settled 50.00 is requested
                    ' as -50.00.
                    getPaySysIntent.IsPaySysPaymentRefund = True
                    getPaySysIntent.PaySysRefundAmount = CDec(pPaysysDs.Rows(0)("Amount") * (-1))
                    getPaySysIntent.PaysysTraceNo = pPaysysDs.Rows(0)("TraceNo").ToString
                    getPaySysIntent.PaySysPaymentCode = pPaysysDs.Rows(0)("AcPaymentCode").ToString
                    getPaySysIntent.PaysysVoidHostNo = pPaysysDs.Rows(0)("ApplName").ToString
                    PaySysContainer.GetInstance.PaySysPaymentResult_CardType = pPaysysDs.Rows(0)("CardType").ToString
                    PaySysContainer.GetInstance.TargetRefundDocumentNo = lreceiptNumber
                    Dim getPaySysLoggerInfo = PaySysLoggerInfoContainer.GetInstance
                    Dim row As DataRow
                    ' The logger document number comes from the main form's current header row,
                    ' not from lblCSNo.
                    row = DirectCast(frmMain.BSAccsm.Current, DataRowView).Row
                    Dim lc_DocumentNo As String
                    lc_DocumentNo = row.Item("DocumentNo").ToString
                    getPaySysLoggerInfo.DocumentNo = lc_DocumentNo
                    getPaySysLoggerInfo.CashierName = frmLogin.sCashier
                    getPaySysLoggerInfo.TerminalID = DefaultSetting.sTerminal
                    ' The finally block clears the shared containers even if the payment flow
                    ' throws, so the void request does not carry over into a later payment.
                    Try
                        'by here will auto call the forms, the refund button
                        frmMain.btnPayment_Click(Nothing, Nothing)
                    Finally
                        PaySysContainer.GetInstance.Reset()
                        PaySysLoggerInfoContainer.Reset()
                    End Try
                Else
                    ' The cashier declined the terminal void, so the normal payment flow runs and
                    ' another payment method can be chosen.
                    frmMain.btnPayment_Click(Nothing, Nothing)
                End If
            Else
                'pass to Payment again to trigger the Refund interface for contact
                frmMain.btnPayment_Click(Nothing, Nothing)
            End If

        Else
            'do same payment type
            frmMain.btnPayment_Click(Nothing, Nothing)
        End If
        Return True
    End Function

#End Region

    ''' <summary>
    ''' Opens the on-screen keyboard with the caption "Refund".
    ''' </summary>
    Private Sub btnKeyboard_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnKeyboard.Click
        ShowKeyboard("Refund", False)
    End Sub

    ''' <summary>
    ''' Whole-bill void or refund. Only one confirmation is shown: the online-order flags are
    ''' checked in order and the first one set picks the prompt. Answering No on an online order
    ''' clears frmMain.bIsOnlineOrderRefundComplete and closes the form. Answering Yes on any prompt
    ''' marks every line for a full refund and saves.
    ''' </summary>
    Private Sub rbVoid_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbVoid.Click

        If frmMain.bIsOnlineOrderDocument_RefundAsInCardPrepaidTopUp Then

            Dim lcMessageText As String
            ' The prompt wording changes when shipping items are left out of the refund.
            If Me.bIsRefundExcludeShippingItem Then
                lcMessageText = "Are You Sure to Refund this Bill as INCard Prepaid Top Up(Excluded Shipping Fee)?"
            Else
                lcMessageText = "Are You Sure to Refund this Bill as INCard Prepaid Top Up?"
            End If
            Dim messageResult = ShowConfirmDialog(lcMessageText)

            If messageResult = Windows.Forms.DialogResult.No Then
                frmMain.bIsOnlineOrderRefundComplete = False
                Me.Close()
                Exit Sub
            End If

        ElseIf frmMain.bIsOnlineOrderDocument_RefundToDriver Then

            Dim messageResult = ShowConfirmDialog("Are You Sure to Refund this Bill to Driver?")

            If messageResult = Windows.Forms.DialogResult.No Then
                frmMain.bIsOnlineOrderRefundComplete = False
                Me.Close()
                Exit Sub
            End If

        ElseIf frmMain.bIsOnlineOrderDocument_RefundToUser Then

            Dim messageResult = ShowConfirmDialog("Are You Sure to Refund this Bill to User?")

            If messageResult = Windows.Forms.DialogResult.No Then
                frmMain.bIsOnlineOrderRefundComplete = False
                Me.Close()
                Exit Sub
            End If

        Else
            Dim lcMessageText As String = ""
            If bIsExchange Then
                lcMessageText = "Are You Sure to Exhange The Whole Bill?"
            Else
                lcMessageText = "Are You Sure to Refund this Bill?"
            End If

            Dim messageResult = ShowConfirmDialog(lcMessageText)


            If messageResult = Windows.Forms.DialogResult.No Then
                ' Answering No for a card redeem or stamp void cancels the whole refund:
                ' frmMain.bRefund is cleared, the stamp-void flag is reverted and the form closes.
                If isINCardPointRedeemRefund = True Or isINCardCreditRedeemRefund = True Or isINCardStampRedeemRefund = True Or isINCardStampVoid = True Then
                    frmMain.bRefund = False
                    ' Revert change
                    isINCardStampVoid = False
                    Me.Close()
                    Exit Sub
                Else
                    ' A declined forced refund disposes the form instead of leaving it open. A
                    ' plain decline only exits and keeps the form on screen.
                    If bIsForceRefund Then
                        ShowWaitDialog("Refund Abort!")
                        bIsForceRefund = False
                        'force close to let cashier refrech clear behind pending record
                        Me.Dispose()
                        Exit Sub
                    End If
                End If
                Exit Sub
            End If
        End If



        ' Each row is read through BSAcCSD.Current, so the position is moved with MoveFirst and
        ' MoveNext on every pass. After the loop the binding source is left on the last row.
        Dim i As Integer
        BSAcCSD.MoveFirst()
        For i = 0 To BSAcCSD.Count - 1
            Dim row As DataRow
            row = DirectCast(BSAcCSD.Current, DataRowView).Row
            ' A full refund means the refund quantity equals the sold quantity for every line,
            ' modifier rows included.
            row("RefundQty") = row("UomQty")
            BSAcCSD.MoveNext()
        Next

        ' SaveRecord is called only after every line has its RefundQty set.
        SaveRecord()
        Exit Sub
    End Sub

    ''' <summary>
    ''' Highlights every cell of each line with a non-zero RefundQty. It also disables the
    ''' whole-bill option as soon as any line is partly refunded. Nothing in this method enables the
    ''' option again.
    ''' </summary>
    Private Sub ChangeGridColor()
        Dim i As Integer
        Dim sRefundQty As String
        For i = 0 To BSAcCSD.Count - 1
            For Each c As DataGridViewCell In dgDetail.Rows(i).Cells
                sRefundQty = dgDetail.Rows(i).Cells("RefundQty").Value.ToString
                If sRefundQty <> "" Then
                    ' CInt turns the cell text into a whole number, so "0" and "" both leave the
                    ' line uncoloured.
                    If CInt(sRefundQty) <> 0 Then
                        c.Style.BackColor = Color.AliceBlue
                        rbVoid.Enabled = False
                    End If
                End If
            Next
        Next

    End Sub

    ''' <summary>
    ''' Toggles the current line between a full refund and none. Modifier rows are skipped. If
    ''' RefundQty is empty or 0, txtQty gets UomQty; otherwise txtQty is set to "0" and the line's
    ''' matched serials are dropped. For example, a line with UomQty 3 and RefundQty 0 gets 3, and
    ''' clicking it again gives 0.
    ''' </summary>
    Private Sub dgDetail_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgDetail.Click
        Dim RefundQty As String
        If dgDetail.Rows.Count > 0 Then
            Dim row As DataRow
            row = DirectCast(BSAcCSD.Current, DataRowView).Row
            If row("ModifierGroup").ToString <> "" Then Exit Sub

            RefundQty = dgDetail.CurrentRow.Cells("RefundQty").Value.ToString
            If RefundQty = "" Then
                txtQty.Text = dgDetail.CurrentRow.Cells("UomQty").Value.ToString
            Else
                If CInt(RefundQty) = 0 Then
                    txtQty.Text = dgDetail.CurrentRow.Cells("UomQty").Value.ToString
                Else
                    txtQty.Text = "0"
                    DoRemoveSerialNumber(row("DocumentNo").ToString, CInt(row("ItemNo")))
                End If
            End If

            Dim rowCSD As DataRow()
            ' PositionNo groups a main item with its modifiers. When more than one row shares it,
            ' every row in the group is set together so a modifier is never refunded apart from
            ' its item.
            rowCSD = FNBDataSet.Tables("AcCSD").Select("PositionNo =" & row("PositionNo").ToString)
            If rowCSD.Length > 1 Then
                Dim i As Integer
                For i = 0 To rowCSD.Length - 1
                    rowCSD(i).BeginEdit()
                    ' At this point txtQty holds either "0" or the current line's UomQty, which
                    ' decides whether the whole group is cleared or filled.
                    If CDbl(txtQty.Text) = 0 Then
                        rowCSD(i)("RefundQty") = 0D
                        DoRemoveSerialNumber(rowCSD(i)("DocumentNo").ToString, CInt(rowCSD(i)("ItemNo")))
                    Else
                        rowCSD(i)("RefundQty") = CDec(rowCSD(i)("UomQty"))
                    End If
                    rowCSD(i).EndEdit()
                Next
            End If
            ' SetQty runs last, with txtQty already holding the chosen value.
            SetQty()
        End If

    End Sub

    ''' <summary>
    ''' Serial-tracked stock takes its quantity from the serial dialog; other stock uses the number
    ''' pad.
    ''' </summary>
    Private Sub btnQuantity_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnQuantity.Click
        Dim row As DataRow
        row = DirectCast(BSAcCSD.Current, DataRowView).Row
        txtQty.[Select]()

        If row("StockIsSerialNumber").ToString = "Y" Then
            DoSerialNumber()

            ' txtQty was focused above, so the queued Enter key reaches txtQty_KeyDown, which
            ' applies the quantity the serial dialog wrote.
            System.Windows.Forms.SendKeys.Send("{Enter}")

        Else
            ShowNumPad()
        End If

    End Sub

    ''' <summary>
    ''' Any key pressed while the text is not numeric, including empty text, clears the box and
    ''' stops. In that state Up and Down do not move between lines.
    ''' </summary>
    Private Sub txtQty_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtQty.KeyDown
        If Not IsNumeric(txtQty.Text) Then
            txtQty.Text = ""
            Exit Sub
        End If
        Dim row As DataRow
        row = DirectCast(BSAcCSD.Current, DataRowView).Row

        ''Check Serial number before insert of Refund
        If row("StockIsSerialNumber").ToString = "Y" Then
            DoSerialNumber()

            If txtQty.Text <> "" Then
                If row("ModifierGroup").ToString <> "" Then
                    ShowWaitDialog("Cannot Refund For Modifier Stock.")
                    Exit Sub
                End If
                Dim rowCSD As DataRow()
                ' The filter counts only modifier rows at this position. With more than one
                ' modifier, the item and all its modifiers are forced to their full UomQty,
                ' because partial quantities are refused for such groups.
                rowCSD = FNBDataSet.Tables("AcCSD").Select("PositionNo =" & row("PositionNo").ToString & " And ModifierGroup <>''")
                If rowCSD.Length > 1 Then
                    ShowWaitDialog("Refund Only Apply to Exact Qty.")
                    row.BeginEdit()
                    row("RefundQty") = CDec(row("UomQty"))
                    row.EndEdit()
                    Dim i As Integer
                    For i = 0 To rowCSD.Length - 1
                        rowCSD(i).BeginEdit()
                        rowCSD(i)("RefundQty") = CDec(rowCSD(i)("UomQty"))
                        rowCSD(i).EndEdit()
                    Next
                End If

                ' After SetQty, the box is cleared and refocused so the next line can be entered.
                SetQty()
                txtQty.Text = ""
                txtQty.Focus()
            ElseIf e.KeyCode = Keys.Up Then
                btnUp_Click(Nothing, Nothing)
                Exit Sub
            ElseIf e.KeyCode = Keys.Down Then
                btnDown_Click(Nothing, Nothing)
                Exit Sub
            End If
        Else

            ' Non-serial stock applies the typed quantity only on Enter. Up and Down move between
            ' lines through the button handlers.
            If e.KeyCode = Keys.Enter And txtQty.Text <> "" Then
                If row("ModifierGroup").ToString <> "" Then
                    ShowWaitDialog("Cannot Refund For Modifier Stock.")
                    Exit Sub
                End If
                Dim rowCSD As DataRow()
                rowCSD = FNBDataSet.Tables("AcCSD").Select("PositionNo =" & row("PositionNo").ToString & " And ModifierGroup <>''")
                If rowCSD.Length > 1 Then
                    ShowWaitDialog("Refund Only Apply to Exact Qty.")
                    row.BeginEdit()
                    row("RefundQty") = CDec(row("UomQty"))
                    row.EndEdit()
                    Dim i As Integer
                    For i = 0 To rowCSD.Length - 1
                        rowCSD(i).BeginEdit()
                        rowCSD(i)("RefundQty") = CDec(rowCSD(i)("UomQty"))
                        rowCSD(i).EndEdit()
                    Next
                End If

                SetQty()
                txtQty.Text = ""
                txtQty.Focus()
            ElseIf e.KeyCode = Keys.Up Then
                btnUp_Click(Nothing, Nothing)
                Exit Sub
            ElseIf e.KeyCode = Keys.Down Then
                btnDown_Click(Nothing, Nothing)
                Exit Sub
            End If

        End If
    End Sub

    ''' <summary>
    ''' Opens the serial-number dialog for the current line. The DataView filter picks dtSerialMatch
    ''' rows with the same DocumentNo and ItemNo; the #s and #n suffixes mark string and numeric
    ''' parameters. In read-only mode the dialog only shows the matches. Otherwise it receives a
    ''' copy of the line's dtSerial rows, and on OK txtQty gets the negated count, so 2 chosen
    ''' serials give "-2". A cancelled dialog leaves txtQty unchanged.
    ''' </summary>
    Private Sub DoSerialNumber(Optional ByVal IsReadOnly As Boolean = False)
        Dim row As DataRow
        row = DirectCast(BSAcCSD.Current, DataRowView).Row

        Dim lcDocumentNo As String
        Dim lnItemNo As Integer
        Dim lcStockID As String
        Dim lcUOM As String
        Dim lcNotes As String

        lcDocumentNo = row.Item("DocumentNo").ToString
        lnItemNo = CInt(row.Item("ItemNo"))
        lcStockID = row.Item("StockID").ToString
        lcUOM = row.Item("UOM").ToString
        lcNotes = row.Item("Notes").ToString
        Dim cmd As New SmartPOSCommand("DocumentNo=@DocumentNo#s And ItemNo=@ItemNo#n")
        cmd.SetParameter("DocumentNo", lcDocumentNo)
        cmd.SetParameter("ItemNo", lnItemNo)

        Using dv As New DataView(dtSerialMatch)
            dv.RowFilter = cmd.GenerateScript(cmd.SQL)

            If IsReadOnly Then
                Using f As New frmSerialNumberInput(lcDocumentNo, lnItemNo, lcStockID, lcUOM, lcNotes, dv, dtSerialMatch, IsReadOnly)
                    f.ShowDialog()
                End Using
            Else
                Using f As New frmSerialNumberInput(lcDocumentNo, lnItemNo, lcStockID, lcUOM, lcNotes, dv, dtSerialMatch, IsReadOnly)
                    f.bIsRefund = True
                    Using dvs As New DataView(dtSerial)
                        Dim cmd2 As New SmartPOSCommand("DocumentNo=@DocumentNo#s And ItemNo=@ItemNo#n")
                        cmd2.SetParameter("DocumentNo", lcDocumentNo)
                        cmd2.SetParameter("ItemNo", lnItemNo)
                        dvs.RowFilter() = cmd2.GenerateScript(cmd2.SQL)
                        ' ToTable makes a separate copy, so the dialog's refund table is not the
                        ' dtSerial table itself.
                        f.MyRefundTable = dvs.ToTable
                        If f.ShowDialog = Windows.Forms.DialogResult.OK Then
                            Dim lnQty As Integer = 0
                            If f.ItemQuantity <> 0 Then
                                lnQty = f.ItemQuantity
                            End If

                            txtQty.Text = CStr(lnQty * (-1))
                        End If
                    End Using
                End Using
            End If

        End Using

    End Sub

    ''' <summary>
    ''' Do Serial Number Validation
    ''' </summary>
    ''' <returns>Boolean</returns>
    ''' <remarks></remarks>
    Private Function DoSerialNumberValidation() As Boolean
        ' Checks each serial-tracked line in the main form's AcCSD against the number of its
        ' AcCSDSerial rows. The count must equal -UomQty; for example, UomQty -3 needs 3 serial
        ' rows. The first mismatch shows a message naming the stock and returns False. A bill with
        ' no serial-tracked lines returns True.
        Using view As DataView = New DataView(frmMain.FNBDataSet.AcCSD)
            view.RowFilter = "StockIsSerialNumber='Y'"
            Dim row As DataRowView
            For Each row In view
                Dim cmd As New SmartPOSCommand("DocumentNo=@DocumentNo#s And ItemNo=@ItemNo#s")
                cmd.SetParameter("DocumentNo", row("Documentno").ToString)
                cmd.SetParameter("ItemNo", row("ItemNo"))

                Dim rows As DataRow() = frmMain.FNBDataSet.AcCSDSerial.Select(cmd.GenerateScript(cmd.SQL))

                If CDec(row("UomQty")) * -1 <> CDec(rows.Length) Then
                    ShowWaitDialog("Serial number quantity for " & row("StockId").ToString & " does not match with the matched quantity.")
                    Return False
                End If
            Next
        End Using
        Return True
    End Function

    ''' <summary>
    ''' Do Remove Serial Number
    ''' </summary>
    ''' <param name="DocumentNo">Document No</param>
    ''' <param name="ItemNo">Item No</param>
    ''' <remarks></remarks>
    Private Sub DoRemoveSerialNumber(ByVal DocumentNo As String, ByVal ItemNo As Integer)
        ' Deletes every dtSerialMatch row for the given line. DataTable.Select skips rows already
        ' marked deleted, so repeat calls find nothing more to remove.
        Dim cmd As New SmartPOSCommand("DocumentNo=@DocumentNo#s And ItemNo=@ItemNo#n")
        cmd.SetParameter("DocumentNo", DocumentNo)
        cmd.SetParameter("ItemNo", ItemNo)

        Dim rowsSerialMatch As DataRow() = dtSerialMatch.Select(cmd.GenerateScript(cmd.SQL))
        Dim row As DataRow
        For Each row In rowsSerialMatch
            row.BeginEdit()
            row.Delete()
            row.EndEdit()
        Next
    End Sub

    ''' <summary>
    ''' Key filter for txtQty: digits (codes 48–57), backspace and one decimal point (code 46) are
    ''' allowed; every other key, including minus, is dropped. Negative values reach the box only
    ''' when code sets the text.
    ''' </summary>
    Private Sub txtQty_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtQty.KeyPress
        If txtQty.Text.Contains(".") And Asc(e.KeyChar) = 46 Then 'Remove Double "."
            e.Handled = True
            Exit Sub
        End If
        'only accepts 0-9 and backspace or "."
        If (Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57) Then
            If (Asc(e.KeyChar) <> Keys.Back) Then
                If Asc(e.KeyChar) <> 46 Then
                    e.Handled = True
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Refunds a payment-gateway e-wallet payment. It refuses partial refunds, asks for
    ''' confirmation, then needs exactly one settlement row for this receipt whose Status is not
    ''' MANUAL. The gateway refund must succeed before frmMain's e-wallet fields are set and the
    ''' payment flow runs. Every failure after the confirmation calls frmMain.UndoNewSales and
    ''' returns False; a declined prompt returns False without undoing.
    ''' </summary>
    Private Function DoIPay88MerchantScanRefund(ByVal PaymentTypeEnum As iPay88API.PaymentType.PaymentTypesEnum) As Boolean

        Dim paymentDescription As String 'CASA/CREDIT/DEBIT
        Dim paymentShortDescription As String 'CASA/CC/DC
        Dim paymentName As String 'Touch N Go Wallet, 

        paymentDescription = iPay88API.PaymentType.GetPaymentTypeDescription(PaymentTypeEnum)
        paymentShortDescription = iPay88API.PaymentType.GetPaymentTypeShortDescription(PaymentTypeEnum)
        paymentName = iPay88API.PaymentType.GetPaymentTypeNames(PaymentTypeEnum)
        Dim skIpay88MerchantScanRefund = False
        Dim result As DialogResult

        'Change Payment Type to Refund
        If rbRefund.Checked Then
            ShowWaitDialog("This Transaction Paid by " & paymentDescription & ", Please refund using 'Refund Bill (Whole Bill)'")
            skIpay88MerchantScanRefund = False
            Return False
        End If
        ' The flag is always True here, so the confirmation branch below always runs.
        skIpay88MerchantScanRefund = True

        If skIpay88MerchantScanRefund = True Then
            result = ShowConfirmDialog("This Transaction Paid by  " & paymentShortDescription & " e-wallet, do you want Refund to " & paymentDescription & " payment?")

            If result = Windows.Forms.DialogResult.Yes Then

                Dim lDSIpay88MerchantScan As DataTable

                ' The settlement row is matched by the vendor name from GetPaymentTypeNames and by
                ' the receipt number on this form.
                lDSIpay88MerchantScan = OpenSql("Select TransactionNumber,Amount, ApprovalCode, AcPaymentCode, CardNo, Status From AcCSMPaymentSettle where PaymentVendor = '" & paymentName & "' and DocumentNo = " & stQuotedStr(Me.lblCSNo.Text))

                '' ----------------------------------------------------------------------------------------------------------
                ''Get Transaction Number
                '' ----------------------------------------------------------------------------------------------------------

                If lDSIpay88MerchantScan.Rows.Count = 0 Then
                    ShowWaitDialog("Cannot Get " & paymentShortDescription & " Transaction Number." & vbLf & " Refund Abort.")
                    frmMain.UndoNewSales()
                    Return False
                ElseIf lDSIpay88MerchantScan.Rows.Count > 1 Then
                    ShowWaitDialog("Cannot Get  " & paymentShortDescription & " Transaction Number." & vbLf & " Refund Abort.")
                    frmMain.UndoNewSales()
                    Return False
                End If

                Dim lcIpay88Status As String = lDSIpay88MerchantScan.Rows(0)("Status").ToString

                If lcIpay88Status = "MANUAL" Then
                    ShowWaitDialog("E-wallet transanction is manual inserted during transaction error. Transaction can not be refund.")
                    frmMain.UndoNewSales()
                    Return False
                End If

                ' The transaction number and amount are stored on frmMain for the payment flow
                ' started at the end.
                frmMain.TouchNGORefundTransactionNumber = lDSIpay88MerchantScan.Rows(0)("TransactionNumber")

                frmMain.TouchNGORefundAmount = lDSIpay88MerchantScan.Rows(0)("Amount")

                '' -------------------------------------------------------------------------------------------------

                Dim lcIPay88RefundPaymentType As String = lDSIpay88MerchantScan.Rows(0)("AcPaymentCode")
                frmPayment.cboPaymentType.Text = lcIPay88RefundPaymentType
                ' The payment form is pre-filled with the stored payment code and the negated
                ' amount.
                frmPayment.txtPaymentAmount.Text = lDSIpay88MerchantScan.Rows(0)("Amount") * (-1)


                ' The gateway gets the stored amount without negation, formatted with "F" to two
                ' decimals, so 12.5 is sent as "12.50". The approval code is trimmed before the
                ' call.
                Dim ld_RefundAmount As Double = lDSIpay88MerchantScan.Rows(0)("Amount")
                Dim lb_IsRefund As Boolean = False
                Dim lc_Remarks As String = Me.lblCSNo.Text

                frmMain.EwalletCardNo = lDSIpay88MerchantScan.Rows(0)("CardNo")

                lb_IsRefund = frmPayment.DoiPay88PaymentRefund(PaymentTypeEnum, lDSIpay88MerchantScan.Rows(0)("ApprovalCode").Trim, ld_RefundAmount.ToString("F"), lc_Remarks)

                If lb_IsRefund = True Then
                    frmMain.EwalletRefund = True
                    frmMain.EwalletApprovalCode = lDSIpay88MerchantScan.Rows(0)("ApprovalCode")
                    frmMain.EwalletType = lcIPay88RefundPaymentType
                    frmMain.EwalletCardNo = lDSIpay88MerchantScan.Rows(0)("CardNo")
                    frmMain.EwalletRefundAmount = lDSIpay88MerchantScan.Rows(0)("Amount") * (-1)
                    frmMain.btnPayment_Click(Nothing, Nothing)
                Else
                    frmMain.UndoNewSales()
                    Return False
                End If

                Return True


            Else
                Return False
            End If
        End If
    End Function

#Region "SarawakPay"
    ''' <summary>
    ''' Same flow as the gateway e-wallet refund, but with a fixed vendor name and a success flag
    ''' instead of early returns. The flag starts False, so a partial-refund attempt or a declined
    ''' prompt returns False without undoing the sale. No settlement row, several rows, a MANUAL
    ''' status and a failed refund each call UndoNewSales. Only a successful refund followed by the
    ''' payment flow returns True.
    ''' </summary>
    Private Function DoSarawakPayRefund() As Boolean
        Dim bContinue As Boolean
        Dim bSuccess As Boolean

        Dim skSarawakPayRefund = False
        Dim result As DialogResult

        'Change Payment Type to Refund
        If rbRefund.Checked Then
            ShowWaitDialog("This Transaction Paid by SarawakPay, Please refund using 'Refund Bill (Whole Bill)'")
            skSarawakPayRefund = False
            bContinue = False
        Else
            bContinue = True
        End If

        If bContinue = True Then
            result = ShowConfirmDialog("This Transaction Paid by SarawakPay e-wallet, do you want Refund?")

            If result = Windows.Forms.DialogResult.Yes Then

                Dim lDSSarawakPay As DataTable

                Dim paymentName As String = "SARAWAKPAY"
                lDSSarawakPay = OpenSql("Select TransactionNumber,Amount, ApprovalCode, AcPaymentCode, CardNo, Status From AcCSMPaymentSettle where PaymentVendor = '" & paymentName & "' and DocumentNo = " & stQuotedStr(Me.lblCSNo.Text))

                '' ----------------------------------------------------------------------------------------------------------
                ''Get Transaction Number
                '' ----------------------------------------------------------------------------------------------------------

                If lDSSarawakPay.Rows.Count = 0 Then
                    ShowWaitDialog("Cannot Get " & paymentName & " Transaction Number." & vbLf & " Refund Abort.")
                    frmMain.UndoNewSales()
                    bSuccess = False
                ElseIf lDSSarawakPay.Rows.Count > 1 Then
                    ' Several settlement rows get their own message here, unlike the gateway flow,
                    ' which reports both counts with the same text.
                    ShowWaitDialog("There are more than one " & paymentName & " Transaction record." & vbLf & " Refund Abort.")
                    frmMain.UndoNewSales()
                    bSuccess = False
                Else

                    Dim lcSarawakPayStatus = lDSSarawakPay.Rows(0)("Status").ToString

                    If lcSarawakPayStatus = "MANUAL" Then
                        ShowWaitDialog("E-wallet transanction is manual inserted during transaction error. Transaction can not be refund.")
                        frmMain.UndoNewSales()
                        bSuccess = False
                    Else

                        ' The transaction number and amount go into the same frmMain refund fields
                        ' used by the gateway flow.
                        frmMain.TouchNGORefundTransactionNumber = lDSSarawakPay.Rows(0)("TransactionNumber")

                        frmMain.TouchNGORefundAmount = lDSSarawakPay.Rows(0)("Amount")

                        '' -------------------------------------------------------------------------------------------------

                        Dim lcSarawakPayRefundPaymentType As String = lDSSarawakPay.Rows(0)("AcPaymentCode")
                        frmPayment.cboPaymentType.Text = lcSarawakPayRefundPaymentType
                        frmPayment.txtPaymentAmount.Text = lDSSarawakPay.Rows(0)("Amount") * (-1)


                        Dim ld_RefundAmount As Double = lDSSarawakPay.Rows(0)("Amount")
                        Dim lb_IsRefund As Boolean = False
                        Dim lc_Remarks As String = Me.lblCSNo.Text

                        frmMain.EwalletCardNo = lDSSarawakPay.Rows(0)("CardNo")

                        ' Unlike the gateway call, no remarks are passed, only the trimmed
                        ' approval code and the amount formatted to two decimals.
                        lb_IsRefund = frmPayment.DoSarawakPayRefund(lDSSarawakPay.Rows(0)("ApprovalCode").Trim, ld_RefundAmount.ToString("F"))


                        If lb_IsRefund = True Then
                            frmMain.EwalletRefund = True
                            frmMain.EwalletApprovalCode = lDSSarawakPay.Rows(0)("ApprovalCode")
                            frmMain.EwalletType = lcSarawakPayRefundPaymentType
                            frmMain.EwalletCardNo = lDSSarawakPay.Rows(0)("CardNo")
                            frmMain.EwalletRefundAmount = lDSSarawakPay.Rows(0)("Amount") * (-1)
                            ' The e-wallet fields are set before the payment flow starts, so that
                            ' flow sees the completed refund.
                            frmMain.btnPayment_Click(Nothing, Nothing)
                        Else
                            frmMain.UndoNewSales()
                            bSuccess = False
                            Return bSuccess
                        End If

                        bSuccess = True
                    End If
                End If
            End If
        End If
        Return bSuccess
    End Function
#End Region


End Class
