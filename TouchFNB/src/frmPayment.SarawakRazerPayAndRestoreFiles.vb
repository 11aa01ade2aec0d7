' Works out change due, adds payment lines for Razer payment links and SarawakPay scans, runs
' SarawakPay and Razer e-wallet refunds and reversals, guards which payment lines may be deleted,
' and keeps restore files per document. The methods share the payment lines in
' FNBDataSet.AcCSMPayment, the current sales document row from frmMain.BSAccsm.Current, and the
' txtPaymentAmount box. Payment flows put an amount in txtPaymentAmount and call
' btnAdd.PerformClick to add the line. Each successful gateway result is also written as a
' settlement record through FuncLib.InsertPaymentSettle. Restore data lives under
' StartupPath\RestoreFile\<DocumentNo>, as dataset XML files and as per-function text files that
' can be stored, read back and deleted.
Imports DevExpress.XtraEditors
Imports Newtonsoft.Json

Partial Public Class frmPayment
    Inherits System.Windows.Forms.Form

#Region "SRazerPay"

#End Region


#Region "Function"
    ''' <summary>
    ''' Sorts every live payment line into three totals. CASH lines go to cash. Lines whose
    ''' AcPayment setup has IsAllowExceedValue 'Y' go to credit, and those with 'N' go to charge. A
    ''' line matching none of these counts nowhere. The totals then decide whether the change comes
    ''' from the charge lines or from the balance.
    ''' </summary>
    Private Function GetChangeAmount() As Decimal
        Dim pTotalDocAmt As Decimal = CDec(lblTotal.Text)
        Dim pTotalCreditAmt As Decimal = 0
        Dim pTotalChargeAmt As Decimal = 0
        Dim pTotalCashAmt As Decimal = 0

        ' Each non-cash line costs up to two database queries, one for each IsAllowExceedValue
        ' flag, so long payment lists mean many round trips.
        For Each row1 As DataRow In FNBDataSet.AcCSMPayment.Rows
            ' A deleted line's values cannot be read; it pays nothing.
            If row1.RowState = DataRowState.Deleted Then Continue For
            If row1("PaymentType").ToString = "CASH" Then
                pTotalCashAmt += CDec(row1("Amount").ToString)
            ElseIf FuncLib.OpenSql("Select 1 from AcPayment where IsAllowExceedValue='Y' and  AcPaymentCode = " & FuncLib.stQuotedStr(row1("AcPaymentCode")) & " and PaymentType = " & FuncLib.stQuotedStr(row1("PaymentType"))).Rows.Count > 0 Then
                pTotalCreditAmt += CDec(row1("Amount").ToString)
            ElseIf FuncLib.OpenSql("Select 1 from AcPayment where IsAllowExceedValue='N' and  AcPaymentCode = " & FuncLib.stQuotedStr(row1("AcPaymentCode")) & " and PaymentType = " & FuncLib.stQuotedStr(row1("PaymentType"))).Rows.Count > 0 Then
                pTotalChargeAmt += CDec(row1("Amount").ToString)
            End If
        Next

        ' VB's And does not short-circuit, but every operand here is a plain comparison, so that
        ' is harmless. Example: total 50, a credit line of 60 with exceed allowed, a charge line
        ' of -10, no cash and not a refund. That picks the first branch and returns 10.
        If pTotalCreditAmt >= pTotalDocAmt And pTotalCashAmt = 0 And pTotalChargeAmt <> 0 And pTotalCreditAmt <> 0 And Not frmMain.bRefund Then
            ' The charge total is rounded to two places and returned as its magnitude, so -10.00
            ' and 10.00 both give 10.00.
            If FuncLib.stRound(pTotalChargeAmt.ToString("N2"), 2) < 0 Then
                Return FuncLib.stRound(pTotalChargeAmt.ToString("N2"), 2) * -1
            Else
                Return FuncLib.stRound(pTotalChargeAmt.ToString("N2"), 2)
            End If
        Else
            ' Any other mix uses the rounded CalAccsmBalance result minus the document total. For
            ' example, a balance of 100 with a total of 85 returns 15, and a balance below the
            ' total returns a negative value.
            Return FuncLib.stRound(CalAccsmBalance(), 2) - CDec(lblTotal.Text)
        End If

    End Function

    ''' <summary>
    ''' Runs only when the shared RazerDirectPaymentLink container says a link payment is pending.
    ''' It makes the link's payment code selectable and puts the callback amount in as a payment
    ''' line. It leaves the still-unpaid remainder in txtPaymentAmount and replaces the settlement
    ''' record for that code and document.
    ''' </summary>
    Private Sub CheckRazerDirectPaymentLinkPayment()
#Region "RazerDirectPaymentLink"
        Dim R = RazerDirectPaymentLinkContainer_frmPayment.GetInstance
        If Not R.IsCheckRazerDirectPaymentLink Then
            Exit Sub
        End If
        Dim paymentCode As String = R.GetRazerPaymentCode()

        ' The code must exist in AcPayment in the database; otherwise the DataException below
        ' stops the method before the combo or any payment line is touched.
        Dim dt = Me.AcPaymentTableAdapter.GetDataByAcPaymentCode(paymentCode)

        If (dt.Rows.Count > 0) Then
            ' The database row is copied into the lookup AcPayment table when it is not already
            ' there, so the combo and BsAcPayment can find it. A copy failure is logged and
            ' recorded as error 98000, and the method carries on.
            Try
                Dim AcPaymentTable = Me.LookUpDataSet.AcPayment
                Dim isPaymentExistInTable = AcPaymentTable.Select($"AcPaymentCode = '{paymentCode}'").Length > 0
                If Not isPaymentExistInTable Then
                    AcPaymentTable.ImportRow(dt.Rows(0))
                End If
            Catch ex As Exception
                FuncLib.WriteLog("CheckRazerDirectPaymentLinkPayment," + ex.ToString)
                FuncLib.InsertError(98000, "Error insert Razer Invoice Payment code form", ex.ToString)
            End Try

        Else
            Throw New DataException("Missing Razer Payment code with non-approval code")
        End If


        ' R.PaymentCode is set before the blank check, so the container keeps the code even when
        ' the check throws.
        R.PaymentCode = paymentCode
        If String.IsNullOrWhiteSpace(paymentCode) Then
            Throw New DataException("Missing Razer Payment code")
        End If

        Me.cboPaymentType.Text = paymentCode
        Me.cboPaymentType.SelectedItem = paymentCode

        ' The combo index and the BsAcPayment position are both set to the index Find returns,
        ' which keeps the visible selection and the bound current row on the same payment code.
        Dim PaymentTypeIndex As Integer = BsAcPayment.Find("AcPaymentCode", paymentCode)
        Me.cboPaymentType.SelectedIndex = PaymentTypeIndex
        BsAcPayment.Position = PaymentTypeIndex

        Dim callInfo = R.PaymentLinkCallbackInfo
        Dim payAMogambha = callInfo.amount
        Me.txtPaymentAmount.Text = payAMogambha.ToString()
        Dim card_amount_paid As Decimal = 0
        ' TryParse leaves card_amount_paid at 0 when the card box is blank or not a number. The
        ' cash and other boxes go through CDec below and must hold numbers.
        Decimal.TryParse(Me.txtCard.Text, card_amount_paid)

        ' Example: total 100, cash 20, other 0 and card 30 leave 50 to pay.
        Dim TotalToPay As Decimal = CDec(Me.lblTotal.Text) - CDec(Me.txtCash.Text) - CDec(Me.txtOther.Text) - card_amount_paid


        ' A mismatch only warns. The line is still added at the link amount, so an over- or
        ' under-payment goes through once the warning is shown.
        If payAMogambha < TotalToPay Then
            ShowTrxWarningDialog("Payment Link amount is less than sales amount. Please Top up.", True)

        ElseIf payAMogambha > TotalToPay Then
            ShowTrxWarningDialog("Payment Link amount is more than sales amount.", True)
        End If
        Me.btnAdd.PerformClick()
        ' Worked case: a link amount of 40 against 50 to pay leaves 10 in the amount box, while a
        ' link amount of 60 leaves -10.
        Me.txtPaymentAmount.Text = TotalToPay - payAMogambha


        'save into db
        Dim cardNo As String = String.Empty
        Dim settleDate As String = callInfo.domain
        Dim approvalCode As String = String.Empty
        Dim invoiceNo As String = callInfo.tranID
        Dim recRef As String = callInfo.orderid

        ' The gateway transaction id fills the approval code, trace number, transaction number and
        ' vendor reference, and the callback domain fills both MerchantId and MID. CardName is the
        ' form's member, not a local.
        Dim FPXSetting As InsertPaymentSettleParam = New InsertPaymentSettleParam()
        FPXSetting.Amount = CType(payAMogambha, Decimal)
        FPXSetting.ApplID = ""
        FPXSetting.ApplName = ""
        FPXSetting.ApprovalCode = callInfo.tranID
        FPXSetting.CardName = CardName
        FPXSetting.CardNo = cardNo
        FPXSetting.CardType = ""
        FPXSetting.DocNo = R.DocumentNo
        FPXSetting.MerchantId = callInfo.domain
        FPXSetting.MID = callInfo.domain
        FPXSetting.OrderNumber = callInfo.orderid
        FPXSetting.PaymentCode = R.PaymentCode
        FPXSetting.PaymentVendor = "RAZER"
        FPXSetting.PaymentVendorType = "RAZERINV"
        FPXSetting.PrintCustomerCopy = "N"
        FPXSetting.QRHostRetrievalRefNo = ""
        FPXSetting.QRTransactionID = ""
        FPXSetting.SignatureRequired = "N"
        FPXSetting.Status = callInfo.status
        FPXSetting.TID = DefaultSetting.sTerminal
        FPXSetting.TraceNo = callInfo.tranID
        FPXSetting.TransactionNumber = callInfo.tranID
        FPXSetting.TranType = ""
        FPXSetting.VendorReferenceNo = callInfo.tranID

        ' Existing settle records for this code and document are removed before the insert, so
        ' calling this twice for one document depends on that order.
        FuncLib.DeletePaymentSettle(R.PaymentCode, R.DocumentNo)
        FuncLib.InsertPaymentSettle(FPXSetting)


#End Region
    End Sub
#End Region

    ''' <summary>
    ''' Handles both the button's ButtonClick and Click events. It removes the current payment line
    ''' unless the line is a previous deposit or of a type that must not be deleted here.
    ''' </summary>
    Private Sub btnDelete_ButtonClick(sender As Object, e As EventArgs) Handles btnDelete.ButtonClick, btnDelete.Click
        If BSAcCSMPayment.Current Is Nothing Then
            Exit Sub
        End If
        Dim Row As DataRow = CType(BSAcCSMPayment.Current, DataRowView).Row

        ' A DBNull DepositNo converts to an empty string, so only lines that really carry a
        ' deposit number are blocked.
        If Row("DepositNo").ToString <> "" Then
            FuncLib.ShowWaitDialog("Not Allow to Delete Previous Deposit Payment", True, "")
            Exit Sub
        End If

        ' These type checks upper-case the value first, so lower-case codes are blocked too. The
        ' VOUCHER check further down compares case-sensitively.
        If Row("PaymentType").ToString.ToUpper = "INCARD" Then
            FuncLib.ShowWaitDialog("Not Allow to Delete Regular Points Payment.", True, "")
            Exit Sub
        End If

        If Row("PaymentType").ToString.ToUpper = "INCARDCR" Then
            FuncLib.ShowWaitDialog("Not Allow to Delete Credits Payment.", True, "")
            Exit Sub
        End If

        If Row("PaymentType").ToString.ToUpper = "RAZEREWALL" Then
            FuncLib.ShowWaitDialog("Not Allow to Delete Ewallet Payment.", True, "")
            Exit Sub
        End If

        If Row("PaymentType").ToString.ToUpper = "PAYSYS" Then
            FuncLib.ShowWaitDialog("Not Allow to Delete Credit Card(Integrated) Payment.", True, "")
            Exit Sub
        End If

        'Voucher
        If Row("PaymentType").ToString = "VOUCHER" Then
            ' The voucher number is kept in the payment line's CardNo. Every dtVoucher row with
            ' that number is deleted along with the line.
            Dim aryRow As DataRow() = dtVoucher.Select("VoucherNo='" & Row("CardNo").ToString() & "'")
            For Each voucherRow As DataRow In aryRow
                If voucherRow.RowState <> DataRowState.Deleted Then
                    voucherRow.BeginEdit()
                    voucherRow.Delete()
                    voucherRow.EndEdit()
                End If
            Next
        End If

        'Delete temp row
        If Row.RowState <> DataRowState.Deleted Then
            Row.BeginEdit()
            Row.Delete()
            Row.EndEdit()
        End If
    End Sub

    ''' <summary>
    ''' Keeps the payment type label in step with whatever text the combo shows, including text set
    ''' in code.
    ''' </summary>
    Private Sub cboPaymentType_TextChanged(sender As Object, e As EventArgs) Handles cboPaymentType.TextChanged
        lblPaymentType.Text = cboPaymentType.Text
    End Sub

    ''' <summary>
    ''' Acts only when one of the main form's online-order refund-as-prepaid-top-up flags is set. A
    ''' successful top-up credit marks the refund complete and adds a zero-amount payment line; a
    ''' failed one marks it incomplete.
    ''' </summary>
    Private Sub checkOnlineOrderDocument_RefundAsINCardPrepaidTopUp()

        If frmMain.bIsOnlineOrderDocument_RefundAsInCardPrepaidTopUp Or frmMain.bIsOnlineOrderDocument_RefundByItemAsInCardPrepaidTopUp Then

            If RefundAsIncardTopUpCredit() Then
                frmMain.bIsOnlineOrderRefundComplete = True
                Me.txtPaymentAmount.Text = 0
                btnAdd.PerformClick()

            Else
                frmMain.bIsOnlineOrderRefundComplete = False
            End If
        End If
    End Sub

#Region "SarawakPayAPI"


    ''' <summary>
    ''' Shows the SarawakPay form modally with the amount, an invoice number and the terminal id. On
    ''' success it fills the card and approval boxes, stores a settlement record and adds the
    ''' payment line. On failure it moves the combo back to its first item. Any exception becomes
    ''' error 97100.
    ''' </summary>
    Private Sub DoSarawakMerchantScanPayment()
        Try
            Dim SarawakPay = New frmSarawakPay()

            With SarawakPay

                Dim PaymentAmountStr As String = Me.txtPaymentAmount.Text.Trim()
                ' A blank amount box is sent as 0.00. Text that is not a number makes
                ' Convert.ToDecimal throw, and the Catch below handles it.
                If String.IsNullOrWhiteSpace(PaymentAmountStr) Then
                    PaymentAmountStr = "0.00"
                End If

                .ReqTransactionAmount = Convert.ToDecimal(PaymentAmountStr)

                ' Needs a current sales document in frmMain.BSAccsm. With none, the cast yields
                ' Nothing and reading Row throws into the Catch.
                Dim dr As DataRow = CType(frmMain.BSAccsm.Current, DataRowView).Row
                ' With deposits enabled, the invoice number is the last RN document number for
                ' this terminal instead of the current document's number. The settlement record
                ' below makes the same choice.
                If IsEnableDeposit = "Y" Then
                    .ReqInvoiceNumber = GetLastDocNo(DefaultSetting.sTerminal, "RN")
                Else
                    .ReqInvoiceNumber = dr("DocumentNo")
                End If
                .ReqTerminalID = DefaultSetting.sTerminal

                ' ShowDialog blocks until the SarawakPay form closes, so IsTransactionSuccess and
                ' TransactionResponse are read only after the customer's scan has finished or been
                ' abandoned.
                SarawakPay.ShowDialog()

                If .IsTransactionSuccess Then

                    Dim cardNo = .TransactionResponse.ResPaymentType
                    txtCardNo2.Text = cardNo

                    ' approvalCode takes the response payment type, the same value shown as card
                    ' number. The response approval code goes to txtApprovalCode2 and into
                    ' invoiceNo.
                    Dim approvalCode = cardNo

                    txtApprovalCode2.Text = .TransactionResponse.ResApprovalCode

                    Dim PaymentCode As String = "SARAWAKPAY"
                    Dim PaymentVendor As String = "SARAWAKPAY"
                    Dim MerchantId As String = .TransactionResponse.ResMerchantID
                    Dim OrderNumber As String = .TransactionResponse.ResInvoiceNumber
                    Dim invoiceNo As String = .TransactionResponse.ResApprovalCode
                    Dim Status As String = .TransactionResponse.ResStatusCode

                    Dim InCardNo As Object = dr("InCardNo")
                    Dim InCardName As Object = dr("InCardName")

                    ' The response's card holder name is overwritten with the document's
                    ' InCardName, with DBNull becoming an empty string.
                    .TransactionResponse.ResCardHolderName = If(IsDBNull(InCardName), "", InCardName.ToString())
                    Dim CardName As String = .TransactionResponse.ResCardHolderName

                    ' The arguments are positional, so their order must match the
                    ' InsertPaymentSettleParam constructor. invoiceNo and OrderNumber each appear
                    ' twice.
                    Dim SarawakPayPay As InsertPaymentSettleParam = New InsertPaymentSettleParam(MerchantId, If(IsEnableDeposit = "Y", FuncLib.GetLastDocNo(DefaultSetting.sTerminal, "RN"), dr("DocumentNo")), PaymentCode, PaymentCode, PaymentVendor, PaymentCode,
                                                                                                 CType(.ReqTransactionAmount, Decimal), CardName, invoiceNo, OrderNumber, approvalCode, invoiceNo, Status, .ReqTerminalID, OrderNumber, "SALES", MerchantId, "N/A", PaymentCode,
                                                                                                 "False", "N/A", "", "", "")

                    FuncLib.InsertPaymentSettle(SarawakPayPay)

                    Me.btnAdd.PerformClick()

                Else

                    ' Resetting to the first item stops the SarawakPay selection from staying on a
                    ' payment that did not go through.
                    cboPaymentType.SelectedIndex = 0

                End If


            End With

        Catch ex As Exception
            CatchError(97100, "SarawakPay hit an error while doing payment. See error detail for mroe info.",
                       ex.Message & Environment.NewLine & ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Reads the SarawakPay merchant id, RSA keys and API base URL from the database and asks the
    ''' service for a refund of amountString against approvalCode. When the request is accepted, a
    ''' modal confirmation form queries the result. Only a confirmed refund is recorded and returns
    ''' True, and every other path returns False after showing an error.
    ''' </summary>
    Friend Function DoSarawakPayRefund(ByVal approvalCode As String,
                                       ByVal amountString As String) As Boolean
        Try

            Dim iSarawakPaySetting = New SarawakPaySetting(frmLogin.ConnectionString)
            Dim SarawakPaySetting As SarawakPayPaymentSettingPOCO = iSarawakPaySetting.GetRecord()
            Dim merchantRSAPrivateKey As String = SarawakPaySetting.MerchantRSAPrivateKey
            Dim sarawakRSAPublicKey As String = SarawakPaySetting.SarawakPayRSAPublicKey
            Dim BaseAPIUrl As String = SarawakPaySetting.BaseApiUrl

            Dim SarawakPayPaymentService As New SarawakPayPaymentService(SarawakPaySetting.MerchantID,
                                                                         merchantRSAPrivateKey,
                                                                         sarawakRSAPublicKey, BaseAPIUrl)


            Dim refundRespone = SarawakPayPaymentService.DoRefund(approvalCode, amountString)


            ' Only an accepted request goes on to confirmation. Its merOrderNo and tranFlowNo
            ' identify the refund the wait form queries.
            If refundRespone.ResStatus = SarawakPayAPI.SarawakPayStatus.SUCCESS_0 Then
                ' perform query refund status

                Dim waitConfirmForm = New frmSarawakPayRefundWaitConfirmation(refundRespone.merOrderNo,
                                                                              refundRespone.tranFlowNo,
                                                                              SarawakPaySetting)
                waitConfirmForm.ShowDialog()
                If waitConfirmForm.IsTransactionSuccess Then

                    Dim response = waitConfirmForm.TransactionResponse

                    ' Records the settlement before the success message, so the record exists even
                    ' if the message step fails.
                    ProcessSarawakPayRefund(response)

                    ShowWaitDialog("Refund successful.", True, "")
                    Return True
                Else
                    ErrorMessageHandling("Query Refund Transaction failed.", "Refund Failed.")
                    Return False
                End If

            Else
                Dim errorMessage As String = refundRespone.ResMsg
                ErrorMessageHandling(errorMessage, "Refund Failed.")
                Return False
            End If


        Catch ex As Exception
            ' An exception is logged twice: once through SarawakPayLogging and once as error 97100
            ' through CatchError.
            Dim processErrorLogging As New SarawakPayLogging
            processErrorLogging.LogSarawakPayErrorHandling(ex, "SPay Refund Failed")
            CatchError(97100, "Failed to refund SarawakPay", ex.ToString())
            Return False
        End Try
    End Function


    ''' <summary>
    ''' Writes the confirmed SarawakPay refund as a negative settlement against the current sales
    ''' document. The document number comes from frmMain.BSAccsm.Current, and the payment code shown
    ''' in the combo is passed alongside the fixed "SARAWAKPAY" values.
    ''' </summary>
    Private Sub ProcessSarawakPayRefund(response As SarawakPayQueryRefundResponse)
        Dim dr As DataRow = CType(frmMain.BSAccsm.Current, DataRowView).Row
        Dim resMerchantID As String = response.ResMerchantID
        Dim Docno As String = dr("DocumentNo")
        Dim parsedRefundAmount As Decimal = 0D
        Dim ret As Boolean = Decimal.TryParse(response.ResRefundAmount, parsedRefundAmount)
        Dim refundAmount As Decimal = 0D
        If ret Then
            ' The stored amount is always negative whatever sign the gateway sends: "12.50" and
            ' "-12.50" both give -12.50, and text that will not parse gives 0.
            refundAmount = Decimal.Multiply(Math.Abs(parsedRefundAmount), -1) 'make it negative
        End If

        Dim TransactionNumber As String = response.ResTranFlowNo
        Dim sDocNo As String = response.ResMerOrderNo
        Dim Status As String = response.ResStatusCode
        Dim CreateUserID As String = DefaultSetting.sTerminal
        Dim InvoiceNo As String = response.ResMerOrderNo
        Dim ApprovalCode As String = ""

        Dim PaymentCode As String = "SARAWAKPAY"

        ' The main form's e-wallet card number is reused as the settle date, the merchant code and
        ' the second invoice reference.
        Dim CardNo As String = frmMain.EwalletCardNo
        Dim settleDate As String = CardNo
        Dim MerchantCode As String = CardNo
        Dim invRef2 As String = CardNo

        ' This InsertPaymentSettle overload takes positional arguments. Docno is passed both as
        ' the document and as a later reference, so keep the order in step with the callee.
        FuncLib.InsertPaymentSettle(resMerchantID,
                               Docno,
                               Me.cboPaymentType.Text,
                               settleDate,
                               "SARAWAKPAY",
                               "SARAWAKPAY",
                               refundAmount,
                               invRef2,
                               TransactionNumber,
                               sDocNo,
                               MerchantCode,
                               Docno,
                               Status,
                               CreateUserID,
                               InvoiceNo,
                               "SALES",
                               resMerchantID,
                               "",
                               PaymentCode,
                               "False",
                               ApprovalCode,
                               "N",
                               "",
                               "")
    End Sub

#End Region


#Region "Razer Pay"

    ''' <summary>
    ''' Asks Razer to reverse VendorTransactionNo under a fresh customer reference and logs the raw
    ''' reply. A reply with statusCode "00" is stored as a negative "Refund" settlement under the
    ''' active RAZEREWALL payment code and returns True. An empty reply returns False at once, and
    ''' any other status opens frmRazerPayProcess to show the error and returns False.
    ''' </summary>
    Friend Function DoRazerPayReversal(ByVal Docno As String,
                                       ByVal CardName As String,
                                       ByVal VendorTransactionNo As String,
                                       ByVal authorizationCodeType As String,
                                       ByVal amountString As String,
                                       ByVal documentDate As String) As Boolean

        Try
            Dim rManager As New RazerPayManager
            Dim dr As DataRow = CType(frmMain.BSAccsm.Current, DataRowView).Row

            Dim smartRP As New SmartRazerPay
            ' The customer reference is Docno, a dash and a number from GetRandom(1, 9990). For
            ' example, Docno A100 with 57 gives A100-57, so repeated attempts for one document get
            ' different references.
            Dim randomNo As Integer = smartRP.GetRandom(1, 9999 - 9)

            Dim Json As String
            Dim customerReference As String = Docno & "-" & randomNo
            Json = rManager.DoReversal(customerReference, VendorTransactionNo)
            If Json = "" Then
                Return False
            End If

            InsertTouchNGoTerminalLog("RESULT", customerReference, Json, "RAZER_EWALLET_REVERSAL")

            ' Deserializing without a target type yields a Json.NET object, read by key through
            ' late binding. A missing key gives Nothing.
            Dim result As Object = Newtonsoft.Json.JsonConvert.DeserializeObject(Json)

            If result("statusCode") = "00" Then
                ' If no active RAZEREWALL payment exists, Rows(0) throws. The Catch then returns
                ' False even though the gateway has already replied "00".
                Dim AcPaymentRow = FuncLib.OpenSql("Select top 1 * from AcPayment where PaymentType = 'RAZEREWALL' and Active = 'Y'").Rows(0)

                Dim MerchantID = smartRP.MerChantID
                Dim PayChannel = SmartRazerPay.GetPayChannelDescription(result("channelId"))
                Dim authCodeType As String = authorizationCodeType
                ' The amount is flipped in sign, so amountString "15.00" becomes -15 and is then
                ' converted back to Decimal for the record.
                Dim Amount As String = CDbl(amountString) * -1
                Dim CardHolderName As String = CardName
                Dim PayerId As String = result("molTransactionId")
                Dim razerCardNo As String = result("paymentReferenceId")
                Dim ApprovalCode As String = result("channelId")
                Dim Status As String = result("statusCode")
                Dim TerminalID = smartRP.TerminalId
                ' The channel id is also kept in the form's SRazerPayChannelID, where later code
                ' on this form can read it.
                SRazerPayChannelID = result("channelId")
                Dim AddPaymentSetting As InsertPaymentSettleParam =
                    New InsertPaymentSettleParam(MerchantID,
                                                 Docno,
                                                 AcPaymentRow("AcPaymentCode").ToString,
                                                 SmartRazerPay.GetPayChannelDescription(result("channelId")),
                                                 PayChannel,
                                                 authCodeType,
                                                 CType(Amount, Decimal),
                                                 CardHolderName,
                                                 PayerId,
                                                 razerCardNo,
                                                 ApprovalCode,
                                                 customerReference,
                                                 Status,
                                                 TerminalID,
                                                 customerReference,
                                                 "Refund",
                                                 MerchantID,
                                                 "N/A",
                                                 "N/A",
                                                 "False", "N/A", "", "", "")

                FuncLib.InsertPaymentSettle(AddPaymentSetting)
                ShowWaitDialog("Refund successful.", True, "")
                Return True
            Else
                ' DoEvents lets the just-shown process form paint the error before control returns
                ' to the caller.
                frmRazerPayProcess.Show()
                frmRazerPayProcess.lblfunction.Text = "RazerPay Payment Error"
                frmRazerPayProcess.ProcessJsonResult(Json)
                Application.DoEvents()

                Return False
            End If

        Catch ex As Exception
            CatchError(70001, "E-Wallet Process Error.", "DoRazerPayRefund() - " & ex.Message)
            Return False
        End Try

    End Function

    ''' <summary>
    ''' Works like DoRazerPayReversal, but refunds amountString in MYR against VendorTransactionNo
    ''' for the current sales document. It takes the authorization code type, amount and payer id
    ''' from the gateway reply instead of from the caller.
    ''' </summary>
    Friend Function DoRazerPayRefund(ByVal VendorTransactionNo As String,
                                     ByVal amountString As String,
                                     ByVal documentDate As String) As Boolean
        Try
            Dim rManager As New RazerPayManager
            Dim dr As DataRow = CType(frmMain.BSAccsm.Current, DataRowView).Row

            Dim smartRP As New SmartRazerPay
            Dim randomNo As Integer = smartRP.GetRandom(1, 9999 - 9)

            Dim Json As String
            ' The reference joins the current document number, a dash and a random number, and the
            ' same text is sent again in the refund description.
            Dim customerReference As String = dr("DocumentNo") + "-" + CStr(randomNo)
            Json = rManager.DoRefund(customerReference, VendorTransactionNo, amountString, "MYR", "Refund - " & dr("DocumentNo"))
            If Json = "" Then
                Return False
            End If

            InsertTouchNGoTerminalLog("RESULT", customerReference, Json, "RAZER_EWALLET_REFUND")

            Dim result As Object = Newtonsoft.Json.JsonConvert.DeserializeObject(Json)

            If result("statusCode") = "00" Then
                Dim AcPaymentRow = FuncLib.OpenSql("Select top 1 * from AcPayment where PaymentType = 'RAZEREWALL' and Active = 'Y'").Rows(0)

                Dim MerchantID = smartRP.MerChantID
                Dim PayChannel = SmartRazerPay.GetPayChannelDescription(result("channelId"))
                Dim AuthorizationCodeType As String = result("authorizationCodeType")
                ' The amount is stored exactly as the gateway returns it, with no sign change,
                ' unlike the reversal, which negates the caller's amount.
                Dim Amount As String = result("amount")
                Dim CardHolderName As String = result("payerId")
                Dim PayerId As String = result("molTransactionId")
                Dim razerCardNo As String = result("paymentReferenceId")
                Dim ApprovalCode As String = result("channelId")
                Dim Status As String = result("statusCode")
                Dim TerminalID = smartRP.TerminalId

                Dim AddPaymentSetting As InsertPaymentSettleParam =
                    New InsertPaymentSettleParam(MerchantID,
                                                 dr("DocumentNo"),
                                                 AcPaymentRow("AcPaymentCode").ToString,
                                                 SmartRazerPay.GetPayChannelDescription(result("channelId")),
                                                 PayChannel,
                                                 AuthorizationCodeType,
                                                 CType(Amount, Decimal),
                                                 CardHolderName,
                                                 PayerId,
                                                 razerCardNo,
                                                 ApprovalCode,
                                                 customerReference,
                                                 Status,
                                                 TerminalID,
                                                 customerReference,
                                                 "Refund",
                                                 MerchantID,
                                                 "N/A",
                                                 "N/A",
                                                 "False", "N/A", "", "", "")

                FuncLib.InsertPaymentSettle(AddPaymentSetting)
                ShowWaitDialog("Refund successful.", True, "")
                Return True
            Else
                frmRazerPayProcess.Show()
                frmRazerPayProcess.lblfunction.Text = "RazerPay Payment Error"
                frmRazerPayProcess.ProcessJsonResult(Json)
                Application.DoEvents()
                Return False
            End If

        Catch ex As Exception
            CatchError(70001, "E-Wallet Process Error.", "DoRazerPayRefund() - " & ex.Message)
            Return False
        End Try
    End Function


#End Region


    ''' <summary>
    ''' Turns off credit sales, cancel and OK on the payment screen.
    ''' </summary>
    Public Sub disable_buttons()
        btnCreditSales.Enabled = False
        btnCancel2.Enabled = False
        btnPaymentOK2.Enabled = False
    End Sub


    ''' <summary>
    ''' Saves a dataset as XML under RestoreFile\&lt;DocumentNo&gt;: type 0 goes to FNBds-Main.xml
    ''' and type 1 to FNBds-Payment.xml. Any other type leaves the file name empty. All errors are
    ''' swallowed, so a failed save is silent.
    ''' </summary>
    Public Sub CreateRestoreFile(DocumentNo As String, RestoreDataset As DataSet, DatasetType As Integer)
        Try
            Dim RestoreFolderPath As String = Application.StartupPath & "\RestoreFile\"
            Dim FileFolderPath As String = RestoreFolderPath & "\" & DocumentNo
            Dim FileName As String = ""
            If DatasetType = 0 Then
                FileName = "\FNBds-Main.xml"
            ElseIf DatasetType = 1 Then
                FileName = "\FNBds-Payment.xml"
            End If


            ' Dir without vbDirectory does not report folders by name, so these tests can come
            ' back empty for a folder that exists. CreateDirectory does nothing for an existing
            ' folder, so the outcome is the same.
            If Dir(RestoreFolderPath) = "" Then
                IO.Directory.CreateDirectory(RestoreFolderPath)
            End If
            If Dir(FileFolderPath) = "" Then
                IO.Directory.CreateDirectory(FileFolderPath)
            End If

            ' WriteXml with only a path writes the data without a schema, so reading it back
            ' relies on the target dataset already having matching tables.
            RestoreDataset.WriteXml(FileFolderPath + FileName)

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Reads a saved restore file back: type 0 goes into the main form's FNBDataSet and type 1 into
    ''' this form's. A missing file or bad XML is swallowed, and the dataset keeps whatever it held
    ''' before.
    ''' </summary>
    Public Sub LoadRestoreFile(DocumentNo As String, DatasetType As Integer)
        Try
            Dim RestoreFolderPath As String = Application.StartupPath & "\RestoreFile\"
            Dim FileFolderPath As String = RestoreFolderPath & DocumentNo
            Dim FileName As String = ""
            If DatasetType = 0 Then
                FileName = "\FNBds-Main.xml"
                frmMain.FNBDataSet.ReadXml(FileFolderPath + FileName)
            ElseIf DatasetType = 1 Then
                FileName = "\FNBds-Payment.xml"
                Me.FNBDataSet.ReadXml(FileFolderPath + FileName)
            End If
        Catch ex As Exception

        End Try
    End Sub

#Region "Store Success Query Status Result"

    ''' <summary>
    ''' Saves a gateway query result as &lt;FunctionName&gt;.txt in the document's restore folder,
    ''' creating the folder first. WriteAllText replaces any earlier result, and errors reach the
    ''' caller because there is no Try here.
    ''' </summary>
    Public Sub StoreSuccessResult(ByVal DocumentNo As String,
                                  ByVal ReturnString As String,
                                  ByVal FunctionName As String)
        Dim RestoreFolderPath As String = Application.StartupPath & "\RestoreFile\"
        Dim FileFolderPath As String = RestoreFolderPath & "\" & DocumentNo & "\"
        If Not System.IO.Directory.Exists(FileFolderPath) Then
            System.IO.Directory.CreateDirectory(FileFolderPath)
        End If
        Dim FileName As String = FileFolderPath & FunctionName & ".txt"
        IO.File.WriteAllText(FileName, ReturnString)
    End Sub

    ''' <summary>
    ''' Returns the text saved by StoreSuccessResult, or the literal "NotFound" on any read error. A
    ''' stored result whose text is "NotFound" therefore cannot be told apart from a missing file.
    ''' </summary>
    Public Function LoadSuccessResult(ByVal DocumentNo As String,
                                      ByVal FunctionName As String) As String
        Dim RestoreFolderPath As String = Application.StartupPath & "\RestoreFile\"
        Dim FileFolderPath As String = RestoreFolderPath & "\" & DocumentNo & "\"
        Dim FileName As String = FileFolderPath & FunctionName & ".txt"
        Try
            Return System.IO.File.ReadAllText(FileName)
        Catch ex As Exception
            Return "NotFound"
        End Try
    End Function

    ''' <summary>
    ''' File.Delete does not throw for a file that does not exist, so this returns "Deleted" even
    ''' when nothing was stored. "NotFound" comes back only on errors such as the document folder
    ''' not existing.
    ''' </summary>
    Public Function DeleteSuccessResult(ByVal DocumentNo As String,
                                        ByVal FunctionName As String) As String
        Dim RestoreFolderPath As String = Application.StartupPath & "\RestoreFile\"
        Dim FileFolderPath As String = RestoreFolderPath & "\" & DocumentNo & "\"
        Dim FileName As String = FileFolderPath & FunctionName & ".txt"

        Try
            System.IO.File.Delete(FileName)
            Return "Deleted"
        Catch ex As Exception
            Return "NotFound"
        End Try
    End Function


#End Region


End Class
