' Runs the payment form's e-wallet and card-terminal flows. Each flow takes the amount from
' txtPaymentAmount and the DocumentNo from frmMain.BSAccsm's current row, then opens the matching
' modal dialog: FassPay, the COM-port revenue terminal, iPay88 merchant scan, or the unified
' wallet dialog. After a successful sale, the result goes to FuncLib.InsertPaymentSettle and
' btnAdd is clicked to add the payment line; a failed iPay88 or unified sale resets the payment
' combo to index 0. Refunds go either through a signed iPay88 void request or through the same
' dialogs in refund or void mode. CheckIsAllowExceedPayment and IsonlyCashPayment inspect the
' payment lines already added.
Imports TouchFNB.DataHandler
Imports BoostApiSDK
Imports iPay88API
Imports iPay88API.PaymentType
Imports System.Math
Partial Public Class frmPayment
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Records a Boost refund through InsertPaymentSettle, taking the reference numbers and status
    ''' from the API result and the document number from the current row. The amount is stored as
    ''' parsed, without a sign change, unlike iPay88ProcessRefund.
    ''' </summary>
    Private Sub BoostProcessRefund(ByVal postRefundResult As ApiRefundTransactionResult, ByVal MerchantID As String, ByVal PosRefId As String)
        Dim row As DataRow = CType(frmMain.BSAccsm.Current, DataRowView).Row
        Dim merchantCode As String = MerchantID
        Dim orgDocNo As String = CType(row("DocumentNo"), String)
        Dim boostPaymentType As String = "BOOST"
        Dim approvalCode As String = ""
        Dim parsedAmount As Decimal
        Dim convertStatus As Boolean = Decimal.TryParse(postRefundResult.amount, parsedAmount)
        ' An unparsable amount string gives 0 instead of throwing. For example, "12.50" gives
        ' 12.50 and "abc" gives 0.
        Dim amount As Decimal = If(convertStatus, Convert.ToDouble(parsedAmount), 0)
        Dim ewalletTransactionID As String = postRefundResult.boostRefNum
        Dim ewalletFullOrderN0 As String = PosRefId
        Dim resStatusCode As String = postRefundResult.transactionStatus
        Dim TerminalID As String = DefaultSetting.sTerminal
        Dim ewalletStan As String = postRefundResult.posRefNum
        Dim ewalletPayRef As String = "N/A"
        FuncLib.InsertPaymentSettle(merchantCode, orgDocNo, Me.cboPaymentType.Text, boostPaymentType, "BOOST", "BOOST", amount, approvalCode, ewalletTransactionID, ewalletFullOrderN0, "BOOST", orgDocNo, resStatusCode, TerminalID, ewalletStan, "SALES", merchantCode, "N/A", "BOOST", False, ewalletPayRef, "N", "", "")
    End Sub
    ''' <summary>
    ''' Starts a FassPay sale for the current document. No result is read back from the dialog here.
    ''' An empty or non-numeric amount makes Convert.ToDecimal throw inside the Try, and the
    ''' exception text is shown in the wait dialog.
    ''' </summary>
    Private Sub FASSPAYPayment(ByVal sPaymentCode As String)
        Dim row As DataRow = CType(frmMain.BSAccsm.Current, DataRowView).Row
        Using f As New frmFassPay
            Try
                With f
                    .ReqCommandID = "SALES"
                    .ReqTransactionAmount = Convert.ToDecimal(txtPaymentAmount.Text.Trim)
                    .ReqInvoiceNumber = CType(row("DocumentNo"), String)
                    .ReqTerminalID = DefaultSetting.sTerminal
                    .ReqPaymentCode = sPaymentCode
                    .ShowDialog()
                End With
            Catch ex As Exception
                FuncLib.ShowWaitDialog(ex.ToString, True, "")
            End Try
        End Using
    End Sub
    ''' <summary>
    ''' Sends a FassPay REFUND for a given invoice and transaction ID. Unlike the sale, it uses the
    ''' caller's amount rather than the text box.
    ''' </summary>
    Public Sub FASSPAYRefundPayment(ByVal sReqInvoiceNumber As String, ByVal sReqTransactionId As String, ByVal RefundAmount As Decimal)
        Dim row As DataRow = CType(frmMain.BSAccsm.Current, DataRowView).Row
        Using f As New frmFassPay
            Try
                With f
                    .ReqCommandID = "REFUND"
                    .ReqTransactionAmount = RefundAmount
                    .ReqInvoiceNumber = sReqInvoiceNumber
                    .ReqTerminalID = DefaultSetting.sTerminal
                    .ReqTransactionID = sReqTransactionId
                    .ShowDialog()
                End With
            Catch ex As Exception
                FuncLib.ShowWaitDialog(ex.ToString, True, "")
            End Try
        End Using
        ' These steps run after the Using block whether the dialog succeeded or an exception was
        ' shown. The form is closed and disposed, then frmMain undoes the pending new sale, so
        ' nothing further on this form should be touched after the call.
        Me.Close()
        Me.Dispose()
        frmMain.UndoNewSales()
    End Sub
    ''' <summary>
    ''' Puts the form into FassPay refund mode by storing the original document and FassPay
    ''' identifiers in the form's fields. It then shows the form modally, so the fields must be set
    ''' before ShowDialog, which blocks until the form closes.
    ''' </summary>
    Public Sub FASSPAYShowRefund(ByVal sRefundOrignalDocumentNo As String, ByVal sFassPayTransactionNumber As String, ByVal sFassPayTransactionId As String, ByVal sFassPayPaymentCode As String)
        IsRefundfassPay = True
        RefundOrignalDocumentNo = sRefundOrignalDocumentNo
        FassPayTransactionID = sFassPayTransactionId
        FassPayTransactionNumber = sFassPayTransactionNumber
        FassPayPaymentCode = sFassPayPaymentCode
        Me.ShowDialog()
    End Sub
    ''' <summary>
    ''' Drives a revenue-terminal sale over the configured COM port, with bIsVoidSales False.
    ''' </summary>
    Private Sub RevenueTerminalPayment(ByVal sPaymentCode As String, ByVal sTransactionCode As String)
        Dim row As DataRow = CType(frmMain.BSAccsm.Current, DataRowView).Row
        Using FRM As New frmRevenueTerminal
            With FRM
                .COMPort = DefaultSetting.sRevenueTerminalComPort
                .bIsVoidSales = False
                .POSPaymentCode = sPaymentCode
                .TransactionCode = sTransactionCode
                .AmountTransaction = Convert.ToDecimal(txtPaymentAmount.Text.Trim)
                .TransactionID = CType(row("DocumentNo"), String)
                .ShowDialog()
            End With
        End Using

        ' The success flag is cleared before btnAdd is clicked. Otherwise a later terminal call
        ' whose dialog fails would still see True and add a payment line.
        If bIsRevenueRequestSuccess = True Then
            bIsRevenueRequestSuccess = False
            btnAdd.PerformClick()
        End If
    End Sub
    ''' <summary>
    ''' Voids a revenue-terminal transaction identified by its STAN. The amount comes from
    ''' frmMain.RevenuePaymentAmount and is written to txtPaymentAmount first, so the same
    ''' text-to-decimal conversion as the sale path applies.
    ''' </summary>
    Public Sub RevenueTerminalPaymentRefund(ByVal sPaymentCode As String, ByVal sTransactionCode As String, ByVal sSTAN As String)
        Dim row As DataRow = CType(frmMain.BSAccsm.Current, DataRowView).Row
        txtPaymentAmount.Text = frmMain.RevenuePaymentAmount

        Using FRM As New frmRevenueTerminal
            With FRM
                .COMPort = DefaultSetting.sRevenueTerminalComPort
                .bIsVoidSales = True
                .POSPaymentCode = sPaymentCode
                .TransactionCode = sTransactionCode
                .AmountTransaction = Convert.ToDecimal(txtPaymentAmount.Text.Trim)
                .TransactionID = CType(row("DocumentNo"), String)
                .STAN = sSTAN
                .ShowDialog()
            End With
        End Using

        If bIsRevenueRequestSuccess = True Then
            bIsRevenueRequestSuccess = False
            btnAdd.PerformClick()
        End If
    End Sub
    ''' <summary>
    ''' Performs an iPay88 merchant-scan sale for the given wallet type. btncard1 is clicked before
    ''' the dialog opens. On success, the card type and approval code are copied into the card
    ''' fields and three descriptions are resolved, each with its own fallback. The settlement is
    ''' then recorded and btnAdd adds the line. On failure, the payment combo goes back to index 0.
    ''' </summary>
    Private Sub DoiPay88MerchantScanPayment(ByVal paymentTypeEnum As PaymentType.PaymentTypesEnum)
        Dim row As DataRow = CType(frmMain.BSAccsm.Current, DataRowView).Row
        btncard1.PerformClick()
        Using f As New frmiPay88Pay(paymentTypeEnum)
            Try
                With f
                    .ReqCommandID = "SALES"
                    Dim sTransactionAmount As String = txtPaymentAmount.Text.Trim
                    ' A blank amount is sent as 0.00 instead of letting Convert.ToDecimal throw.
                    If String.IsNullOrWhiteSpace(sTransactionAmount) Then sTransactionAmount = "0.00"
                    .ReqTransactionAmount = Convert.ToDouble(Convert.ToDecimal(sTransactionAmount))
                    .ReqInvoiceNumber = CType(row("DocumentNo"), String)
                    .ReqTerminalID = DefaultSetting.sTerminal

                    .ResTerminalID = DefaultSetting.sTerminal
                    Dim ResInCardNo = row("InCardNo")
                    Dim ResInPaymentType = GetPaymentTypeShortDescription(paymentTypeEnum)
                    ' The dialog's card PAN field is pre-filled with the wallet type's short
                    ' description, not a card number.
                    .ResCardPan = ResInPaymentType

                    Dim ResInCardName = row("InCardName")
                    ' A DBNull card holder name becomes an empty string, so the dialog never
                    ' receives DBNull.
                    .ResCardHolderName = If(IsDBNull(ResInCardName), "", ResInCardName.ToString)
                    .ShowDialog()

                    If f.TransactionSuccess = True Then
                        Dim cardType As String = f.ResCardType
                        txtCardNo2.Text = cardType
                        txtApprovalCode2.Text = f.ResApprovalCode

                        Dim ewalletPaymentTypeName As String = GetPaymentTypeNames(paymentTypeEnum)

                        Dim paymentCode As String = String.Empty
                        ' If no AcPayment row matches the wallet's type name, the error is logged
                        ' as 97100. The type name itself is then used as the payment code, so the
                        ' sale is still recorded.
                        Try
                            paymentCode = GetPaymentCodeByPaymentType(ewalletPaymentTypeName)
                        Catch ex As Exception
                            FuncLib.CatchError(97100, "Error when getting Payment Code. See error detail.", ex.Message)
                            paymentCode = ewalletPaymentTypeName
                        End Try

                        Dim ewalletPaymentTypeDescription As String = ""
                        ' A wallet type missing from the name dictionary falls back to the UNIFIED
                        ' description.
                        Try
                            ewalletPaymentTypeDescription = PaymentType.GetPaymentTypeNames(paymentTypeEnum)
                        Catch ex As Collections.Generic.KeyNotFoundException
                            ewalletPaymentTypeDescription = PaymentType.GetPaymentTypeNames(PaymentType.PaymentTypesEnum.UNIFIED)
                        End Try

                        ' The wallet type is the one the gateway reports back, which can differ
                        ' from the one requested. An unknown value is logged, and the UNKNOWN
                        ' description is used.
                        Dim ewalletPaymentType As PaymentType.PaymentTypesEnum = f.ResiPay88ReturnPaymentType
                        Dim ewalletPayDescription As String = ""
                        Try
                            ewalletPayDescription = PaymentType.GetPaymentTypeNames(ewalletPaymentType)

                        Catch ex As Collections.Generic.KeyNotFoundException
                            'Invalid PaymentType. Possible New eWallet added. 
                            ewalletPayDescription = PaymentType.GetPaymentTypeNames(PaymentType.PaymentTypesEnum.UNKNOWN)
                            FuncLib.CatchError(97100, "Return eWallet PaymentType do not exist in PaymentTypeName Dictionary", ex.Message)
                        End Try

                        ' The requested amount, not an amount returned by the gateway, is what
                        ' gets settled. The invoice number fills both the invoice and STAN
                        ' positions, and the trace number is passed as the payment reference.
                        FuncLib.InsertPaymentSettle(f.ResMerchantID, CType(row("DocumentNo"), String), paymentCode, cardType, _
                                                    ewalletPaymentTypeDescription, ewalletPayDescription, Convert.ToDecimal(f.ReqTransactionAmount),
                                                    f.ResCardHolderName, f.ResApprovalCode, f.ResBatchNumber, _
                                                    cardType, f.ReqInvoiceNumber, _
                                                    f.ResStatusCode, f.ResTerminalID, f.ReqInvoiceNumber, "SALES", f.ResMerchantID, "N/A",
                                                    ewalletPaymentTypeName, False, f.ResTraceNo, "N", "", "")
                        btnAdd.PerformClick()
                    Else
                        cboPaymentType.SelectedIndex = 0
                    End If
                End With
            Catch ex As Exception
                FuncLib.ShowWaitDialog(ex.ToString, True, "")
            End Try
        End Using
    End Sub

    ''' <summary>
    ''' Re-reads AcPayment through the table adapter on every call and returns the code of the first
    ''' non-deleted row whose PaymentType equals the given name. When nothing matches, it throws
    ''' KeyNotFoundException rather than returning blank; DoiPay88MerchantScanPayment catches this
    ''' and falls back to the name.
    ''' </summary>
    Private Function GetPaymentCodeByPaymentType(paymentTypeName As String) As String
        Dim paymentCode As String = String.Empty

        Dim dt As TouchFNB.LookUpDataSet.AcPaymentDataTable = AcPaymentTableAdapter.GetData()
        For Each rowPayment As DataRow In dt.Rows
            If rowPayment.RowState <> DataRowState.Deleted Then
                If rowPayment("PaymentType") = paymentTypeName Then
                    paymentCode = rowPayment("AcPaymentCode")
                    Exit For
                End If
            End If
        Next

        ' A matching row with a blank code is treated the same as no match.
        If String.IsNullOrWhiteSpace(paymentCode) Then
            Dim ErrorMsg As String = String.Format("{0}, Payment Code not found in AcPayment Table.", paymentTypeName)
            Throw New Collections.Generic.KeyNotFoundException(ErrorMsg)

        End If

        Return paymentCode
    End Function

    ''' <summary>
    ''' Voids an earlier iPay88 payment and returns True only when the void response code is 0. On
    ''' success, the refund is recorded with iPay88ProcessRefund and a success message is shown. A
    ''' non-zero code, a failed post or an exception shows or logs an error and returns False. A
    ''' response that is not an integer also returns False, with no message.
    ''' </summary>
    Public Function DoiPay88PaymentRefund(ByVal paymentTypeEnum As PaymentType.PaymentTypesEnum, ByVal paymentTransId As String, ByVal amount As String, ByVal DocumentNo As String) As Boolean
        Try
            Dim client As New iPay88SQLClientSetting()
            ' The manager is created in sandbox or live mode according to the stored client
            ' setting.
            Dim iPay88Manager As New iPay88Manager(client.clientSettingValue.sandboxMode)
            Dim clientSettingValue As iPay88SettingPOCO = client.clientSettingValue

            Dim request As ApiVoidPaymentData.Envelope = CreateVoidPaymentRequestEnvelope(clientSettingValue, amount, paymentTransId)
            Dim result As New ApiVoidPaymentResult.Envelope
            Dim returnMsg = String.Empty

            ' PostVoidPayment reports success as its return value and fills returnMsg and result
            ' through its by-reference arguments.
            If iPay88Manager.PostVoidPayment(request, returnMsg, result) Then
                Dim voidResultResponse = result.Body.VoidTransactionResponse
                Dim voidResResponseCode As ApiVoidPaymentResultEnum.VoidResultResponseCodes = Nothing
                Dim voidGrp1ResultCode As Integer = Nothing
                Dim enumDesc As String = ""
                If Int32.TryParse(voidResultResponse.VoidTransactionResult, voidGrp1ResultCode) Then
                    voidResResponseCode = voidGrp1ResultCode

                    If voidResResponseCode.Equals(ApiVoidPaymentResultEnum.VoidResultResponseCodes._0) Then
                        Dim refundProcessArgs As New iPay88RefundProcessArgs(request.Body.VoidTransaction, voidResultResponse.VoidTransactionResult, DocumentNo, paymentTypeEnum)
                        iPay88ProcessRefund(refundProcessArgs)

                        FuncLib.ShowWaitDialog("Refund successful.", True, "")
                        Return True
                    Else
                        enumDesc = ApiVoidPaymentResultEnum.GetEnumDescription(voidResResponseCode)
                        ' Placeholder {2} is a newline, so the text reads "Transaction Void
                        ' Status: 3", then "Status description: …" on the next line.
                        Dim errormsg As String = String.Format("Transaction Void Status: {0}{2}Status description: {1}", voidGrp1ResultCode.ToString, enumDesc, System.Environment.NewLine)
                        ErrorMessageHandling(errormsg, "Refund failed.")
                    End If
                End If
            Else
                Dim errorMsg As String = "Void Payment Request Failed." & System.Environment.NewLine & System.Environment.NewLine
                errorMsg += "Returned Message: " & System.Environment.NewLine & returnMsg
                ErrorMessageHandling(errorMsg, "Refund Request Error.")
            End If
        Catch ex As Exception
            ' Any exception in the void flow, including configuration or parsing errors, is logged
            ' under 97100 with the payment type's description added.
            Dim paymentTypeDescription = PaymentType.GetPaymentTypeDescription(paymentTypeEnum)
            Dim errorMsg As String = "Error occurred when requesting " & paymentTypeDescription & " payment service. Detail Error below:" & System.Environment.NewLine & System.Environment.NewLine &
                ex.Message

            FuncLib.CatchError(97100, "IPay88 Refund Failed.", errorMsg)
        End Try
        Return False
    End Function

    ''' <summary>The void request for an earlier iPay88 payment, signed with the merchant key.</summary>
    Private Function CreateVoidPaymentRequestEnvelope(ByVal setting As iPay88SettingPOCO, ByVal amount As String, ByVal paymentTransId As String) As ApiVoidPaymentData.Envelope
        Dim envelope As New ApiVoidPaymentData.Envelope
        With envelope.Body.VoidTransaction
            .merchantcode = setting.MerchantId
            .cctransid = paymentTransId
            .amount = amount
            .currency = "MYR"
            ' The signature covers the merchant code, transaction ID, amount with separators
            ' stripped, and currency, signed with the merchant key. For example, amount "1,234.50"
            ' is signed as "123450", while the envelope still carries "1,234.50". The currency is
            ' fixed to MYR.
            .signature = iPay88Manager.Sign(setting.MerchantKey, .merchantcode, .cctransid, .amount.Replace(".", "").Replace(",", ""), .currency)
        End With
        Return envelope
    End Function

    ''' <summary>
    ''' Records a completed iPay88 void as a negative settlement. The merchant code, transaction ID
    ''' and amount come from the signed request, and the status code from the void response.
    ''' </summary>
    Private Sub iPay88ProcessRefund(ByVal iPay88RefundArgs As iPay88RefundProcessArgs)
        Dim row As DataRow = CType(frmMain.BSAccsm.Current, DataRowView).Row

        Dim resultClass As ApiVoidPaymentData.VoidTransaction = iPay88RefundArgs.resultClass
        Dim VoidTransactionResult = iPay88RefundArgs.VoidTransactionResult
        Dim OrginalDocumentNo = iPay88RefundArgs.OrginalDocumentNo
        Dim paymentTypeEnum = iPay88RefundArgs.paymentTypeEnum

        Dim merchantCode As String = resultClass.merchantcode
        ' orgDocNo is the current row's document, while the order number and STAN fields receive
        ' the original document number from the arguments.
        Dim orgDocNo As String = CType(row("DocumentNo"), String)
        Dim amount As Decimal = 0
        Dim convertStatus As Boolean = Decimal.TryParse(resultClass.amount, amount)
        Dim negativeAmount As Decimal = 0
        ' Abs then times -1 makes the recorded amount negative whatever sign was sent. Both
        ' "12.50" and "-12.50" give -12.50, and an unparsable amount stays 0.
        If convertStatus Then
            negativeAmount = Decimal.Multiply(Math.Abs(amount), -1)
        End If
        Dim eWalletTransactionNo As String = resultClass.cctransid
        Dim ewalletFullOrderNo As String = iPay88RefundArgs.OrginalDocumentNo
        Dim resStatusCode As String = VoidTransactionResult.ToString
        Dim TerminalID As String = DefaultSetting.sTerminal
        Dim ewalletStan As String = OrginalDocumentNo
        Dim ewalletPayRef As String = ""
        Dim shortPaymentType As String = GetPaymentTypeShortDescription(paymentTypeEnum)
        ' frmMain.EwalletCardNo fills the card number, card holder and card type positions of the
        ' settlement.
        Dim iPay88CardNumber As String = frmMain.EwalletCardNo
        FuncLib.InsertPaymentSettle(merchantCode, orgDocNo, cboPaymentType.Text, iPay88CardNumber, shortPaymentType, "iPay88", negativeAmount, iPay88CardNumber, eWalletTransactionNo, ewalletFullOrderNo, iPay88CardNumber, orgDocNo, resStatusCode, TerminalID,
                                    ewalletStan, "SALES", merchantCode, "", "iPay88", False, ewalletPayRef, "N", "", "")
    End Sub

    ''' <summary>
    ''' Performs a sale through the unified wallet dialog, where the customer's wallet decides which
    ''' service, Boost or iPay88, handled it. On success, the payment code is derived from the
    ''' returned service and selected in cboPaymentType before btnAdd is clicked. An unsupported
    ''' service or a missing code throws inside the Try and is shown in the wait dialog.
    ''' </summary>
    Private Sub DoAllEWalletUnifiedPayment()
        Dim row As DataRow = CType(frmMain.BSAccsm.Current, DataRowView).Row
        btncard1.PerformClick()
        Using frmAllPayment As New frmUnifiedAllPayment
            Try
                With frmAllPayment
                    .ReqCommandID = "SALES"
                    Dim sTransactionAmount As String = txtPaymentAmount.Text.Trim
                    ' A blank amount is sent as 0.00, as in the iPay88 merchant-scan flow.
                    If String.IsNullOrWhiteSpace(sTransactionAmount) Then sTransactionAmount = "0.00"
                    .ReqTransactionAmount = Convert.ToDouble(Convert.ToDecimal(sTransactionAmount))
                    .ReqInvoiceNumber = CType(row("DocumentNo"), String)
                    .ReqTerminalID = DefaultSetting.sTerminal
                    .ShowDialog()

                    If .IsTransactionSuccess Then

                        Dim ResInCardNo = row("InCardNo")
                        Dim ResInCardName = row("InCardName")
                        ' The card holder name is taken from the current row and written back into
                        ' the dialog, so the settlement below uses it.
                        .ResCardHolderName = If(IsDBNull(ResInCardName), "", ResInCardName.ToString)

                        Dim paymentTypeName As String = .ResCardType
                        Dim cardPan As String = .ResCardPan
                        txtCardNo2.Text = cardPan
                        txtApprovalCode2.Text = .ResApprovalCode

                        Dim paymentServiceEnum As PaymentServiceFactory.PaymentServiceFactoryEnum = .ResPaymentServiceEnum
                        Dim paymentCode As String = GetPaymentCodeForAllPaymentUnified(paymentServiceEnum)
                        Dim paymentServiceFactory As PaymentServiceFactory = PaymentServiceFactory.GetFactoryInstance
                        Dim paymentServiceVendorName As String = paymentServiceFactory.GetPaymentServicePaymentVendorName(paymentServiceEnum)

                        ' The combo must show the resolved code before btnAdd runs.
                        cboPaymentType.SelectedValue = paymentCode

                        FuncLib.InsertPaymentSettle(.ResMerchantID, CType(row("DocumentNo"), String), paymentCode, cardPan, paymentServiceVendorName, paymentTypeName, Convert.ToDecimal(.ReqTransactionAmount),
                               .ResCardHolderName, .ResApprovalCode, .ResBatchNumber,
                               paymentTypeName, .ReqInvoiceNumber, .ResStatusCode,
                               .ResTerminalID, .ReqInvoiceNumber, "SALES", .ResMerchantID, "N/A", paymentTypeName, False, .ResTraceNo, "N", "", "")
                        btnAdd.PerformClick()

                    Else
                        'Reset ComboBox
                        Me.cboPaymentType.SelectedIndex = 0
                    End If
                End With
            Catch ex As Exception
                FuncLib.ShowWaitDialog(ex.ToString, True, "")
            End Try
        End Using
    End Sub

    ''' <summary>
    ''' Maps the service that handled a unified payment to an AcPayment code: Boost uses the row
    ''' with PaymentType "BOOST", and iPay88 uses the row with "88UNIFIED". Any other service throws
    ''' ArgumentException, and a lookup with no result throws InvalidOperationException, so callers
    ''' never get a blank code.
    ''' </summary>
    Private Function GetPaymentCodeForAllPaymentUnified(ByVal resPaymentServiceEnum As PaymentServiceFactory.PaymentServiceFactoryEnum) As String
        Dim paymentCode As String = ""
        Select Case resPaymentServiceEnum
            Case PaymentServiceFactory.PaymentServiceFactoryEnum.Boost
                paymentCode = GetPaymentCodeFromDB("BOOST")
            Case PaymentServiceFactory.PaymentServiceFactoryEnum.iPay88
                Dim unifiedPaymentTypeName As String = PaymentType.GetPaymentTypeNames(PaymentType.PaymentTypesEnum.UNIFIED)
                paymentCode = GetPaymentCodeFromDB("88UNIFIED")
            Case Else
                Throw New ArgumentException("Invalid Service. Uanble to convert All Payment Service into Payment Type. E97101")
        End Select
        If String.IsNullOrWhiteSpace(paymentCode) Then
            Throw New InvalidOperationException("PaymentCode Result is Null/Empty, GetPaymentCodeFromDB fetched no result.")
        End If
        Return paymentCode
    End Function

    ''' <summary>
    ''' Searches the form's already loaded LookUpDataSet.AcPayment, without re-querying the
    ''' database, and returns the first non-deleted match's code, or "" when none matches.
    ''' </summary>
    Private Function GetPaymentCodeFromDB(ByVal PaymentType As String) As String
        Dim strResult As String = ""
        Dim dt As DataTable = Me.LookUpDataSet.AcPayment
        For Each row1 As DataRow In dt.Rows
            If row1.RowState <> DataRowState.Deleted Then
                If row1("PaymentType").ToString = PaymentType Then
                    strResult = row1("AcPaymentCode").ToString
                    Exit For
                End If
            End If
        Next
        Return strResult
    End Function

    ''' <summary>
    ''' Shows the refund error messages through the wait dialog.
    ''' </summary>
    Private Sub ErrorMessageHandling(ByVal Message As String, Optional ByVal caption As String = "Error")
        FuncLib.ShowWaitDialog(Message, True, "")
    End Sub

    ''' <summary>
    ''' Applies a pending e-wallet refund handed over by frmMain. It fills the payment type,
    ''' approval code, card fields and amount, then adds the line. The flag is cleared afterwards so
    ''' the refund line is added only once.
    ''' </summary>
    Private Sub CheckEwalletRefund()
        If (frmMain.EwalletRefund = True) Then
            cboPaymentType.SelectedValue = frmMain.EwalletType
            txtApprovalCode2.Text = frmMain.EwalletApprovalCode
            txtCardNo2.Text = frmMain.EwalletCardNo
            txtBankName.Text = frmMain.EwalletCardNo
            txtPaymentAmount.Text = frmMain.EwalletRefundAmount
            btnAdd.PerformClick()
            frmMain.EwalletRefund = False
        End If
    End Sub
    ''' <summary>
    ''' Decides whether the current payment lines may be accepted when they do not simply sum to the
    ''' bill. Non-deleted lines are split into cash, allow-exceed types (IsAllowExceedValue 'Y') and
    ''' normal types ('N'); lines matching none of these are not counted. Any case not matched below
    ''' returns False.
    ''' </summary>
    Private Function CheckIsAllowExceedPayment() As Boolean
        CheckIsAllowExceedPayment = False
        Dim TotalAmount As Decimal = CType(lblTotal.Text, Decimal)

        Dim ExceedPayAmount As Decimal = 0
        Dim NormalPayAmount As Decimal = 0
        Dim CashPayAmount As Decimal = 0

        Dim DifferenceAmount As Decimal = 0
        Dim HasAllowExceedPayment As Boolean = False
        ' HasAllowExceedPayment is set by a line that has a DepositNo and is either cash or an
        ' allow-exceed type.
        For Each rowCSM As DataRow In FNBDataSet.AcCSMPayment.Rows
            ' A deleted line's values cannot be read; it pays nothing.
            If rowCSM.RowState = DataRowState.Deleted Then Continue For
            If rowCSM("DepositNo").ToString <> "" And (rowCSM("PaymentType").ToString = "CASH" Or FuncLib.OpenSql("Select 1 from AcPayment where IsAllowExceedValue='Y' and  AcPaymentCode = " & FuncLib.stQuotedStr(rowCSM("AcPaymentCode")) & " and PaymentType = " & FuncLib.stQuotedStr(rowCSM("PaymentType"))).Rows.Count > 0) Then
                'Has Allow Exceed Payment
                HasAllowExceedPayment = True
            End If
            If rowCSM("PaymentType").ToString = "CASH" Then
                CashPayAmount += CDec(rowCSM("Amount").ToString)
            ElseIf FuncLib.OpenSql("Select 1 from AcPayment where IsAllowExceedValue='Y' and  AcPaymentCode = " & FuncLib.stQuotedStr(rowCSM("AcPaymentCode")) & " and PaymentType = " & FuncLib.stQuotedStr(rowCSM("PaymentType"))).Rows.Count > 0 Then
                ExceedPayAmount += CDec(rowCSM("Amount").ToString)
            ElseIf FuncLib.OpenSql("Select 1 from AcPayment where IsAllowExceedValue='N' and  AcPaymentCode = " & FuncLib.stQuotedStr(rowCSM("AcPaymentCode")) & " and PaymentType = " & FuncLib.stQuotedStr(rowCSM("PaymentType"))).Rows.Count > 0 Then
                NormalPayAmount += CDec(rowCSM("Amount").ToString)
            End If

        Next

        ' DifferenceAmount is the overpayment. For example, a total of 100 with 80 normal and 30
        ' cash gives 10.
        DifferenceAmount = (CashPayAmount + ExceedPayAmount + NormalPayAmount) - (TotalAmount)
        ' With no normal-type line, any positive cash or allow-exceed amount is accepted.
        If CashPayAmount + ExceedPayAmount > 0 And NormalPayAmount = 0 Then
            Return True
        End If
        ' An allow-exceed amount alone that covers the total is accepted.
        If ExceedPayAmount >= TotalAmount And CashPayAmount + NormalPayAmount = 0 Then
            Return True
        End If
        ' Cash and allow-exceed together are more than what normal types leave unpaid. Example:
        ' total 100, normal 80, cash 30 gives 20 < 30, so this branch is taken.
        If (TotalAmount - NormalPayAmount) < (CashPayAmount + ExceedPayAmount) And CashPayAmount + ExceedPayAmount <> 0 Then

            'IsAllowExceed cannot pay > total amount
            If HasAllowExceedPayment = True And (CashPayAmount + ExceedPayAmount + NormalPayAmount) = TotalAmount Then
                Return True
            End If
            ' Without one, the cash part must absorb the overpayment. In the example, cash 30
            ' covers 10, so it returns True; with 30 allow-exceed and no cash, 0 < 10 falls
            ' through to False.
            If HasAllowExceedPayment = False Then
                If CashPayAmount >= DifferenceAmount Then
                    Return True
                End If
            End If
        End If
    End Function
    ''' <summary>
    ''' Returns False as soon as any payment line's type is not CASH, and True when there are no
    ''' lines.
    ''' </summary>
    Private Function IsonlyCashPayment() As Boolean
        IsonlyCashPayment = True
        For Each rowCSM As DataRow In FNBDataSet.AcCSMPayment.Rows
            If rowCSM("PaymentType") <> "CASH" Then
                IsonlyCashPayment = False
            End If
        Next
    End Function

End Class
