' Covers the e-wallet work of the payment form: WeChat and Boost sales through modal dialogs,
' refunds for Razer, FassPay, WeChat (through the RevenueMonster SDK) and Boost, an InCard
' member-level update driven by package stock in the sale, and a mirror of the payment rows into
' the AcCSMPaymentLog table. Nearly every method reads the current sale from
' frmMain.BSAccsm.Current, so a document must be current before any of them runs. A successful
' sale dialog fills the card and approval boxes, records a settlement through InsertPaymentSettle
' and then clicks btnAdd; a failed one resets the payment type to the first entry. Each change in
' the payment grid's row count rewrites the log rows for the document and, outside a restore,
' writes two restore files.
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraLayout
Imports DevExpress.Utils
Imports DevExpress.XtraPrinting
Imports System.Runtime.InteropServices
Imports PrintDriverLibrary
Imports SmartIMSConnectionLib
Imports System.Linq
Imports System.Net.Http
Imports System.Net.Http.Headers
Imports System.Text
Imports Newtonsoft.Json
Imports System.Web.UI.WebControls.ListItem
Imports System.Drawing.Drawing2D
Imports DevExpress.XtraEditors
Imports DevExpress.Data
Imports FingerPrintClass
Imports SmartAccLibrary
Imports BoostApiSDK
Imports System.ComponentModel

Partial Public Class frmPayment
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shows the negated refund amount in the amount box (a stored 12.50 displays as -12.5) but
    ''' passes the stored, un-negated value to ProcessTouchNGO, together with the saved transaction
    ''' number and the REFUND mode.
    ''' </summary>
    Private Sub ShowRazerPayRefund()
        Dim dr As DataRow = CType(frmMain.BSAccsm.Current, DataRowView).Row
        cboPaymentType.SelectedValue = "RAZEREWALL"
        txtPaymentAmount.Text = frmMain.RazerPayRefundAmount * -1
        ProcessTouchNGO(dr.Item("DocumentNO"), "RAZEREWALL", frmMain.RazerPayRefundAmount, frmMain.RazerPayRefundTransactionNumber, "REFUND")
        ' Lets the form repaint the new payment type and amount before control returns.
        Application.DoEvents()
    End Sub

    Private Sub ShowFassPayRefund()
        ' The flag is used only once: it is cleared straight away, so later calls do nothing until
        ' something sets it again.
        If IsRefundfassPay = True Then
            IsRefundfassPay = False
            gbCreditCard.Visible = True
            ' Find returns the position of the FassPay code in BsAcPayment, and that position is
            ' used as the combo index, so the combo items must be in the same order as
            ' BsAcPayment; a code that is not found gives -1, which clears the selection.
            cboPaymentType.SelectedIndex = BsAcPayment.Find("AcPaymentCode", FassPayPaymentCode)
            txtApprovalCode2.Text = frmMain.EwalletApprovalCode
            txtCardNo2.Text = frmMain.EwalletCardNo
            txtPaymentAmount.Text = frmMain.EwalletRefundAmount * -1
            Application.DoEvents()
        End If
    End Sub

    ''' <summary>
    ''' Returns True when the sale needs no member-level change or the InCard service accepts the
    ''' change, and False when the service rejects it or an exception occurs. If the login leaves
    ''' SesCode empty, no branch returns and the function ends with the default False.
    ''' </summary>
    Private Function DOIncardPackage() As Boolean
        Try
            Dim dtPackage As DataTable
            Dim drs() As DataRow
            Dim dr As DataRow
            Dim drPackage As DataRow
            Dim bProcessCardPackage As Boolean = False

            Dim smartAPIManager As SmartIncardManager
            Dim smartCard As SmartIncard
            Dim result As String

            ' Only sale detail lines that have both a stock ID and a UOM can map to a card
            ' package.
            drs = frmMain.FNBDataSet.AcCSD.Select("IsNull(Stockid,'') <> '' and IsNull(UOM,'') <> ''")
            For Each dr In drs
                ' Deleted rows are skipped because reading their current values would throw.
                If dr.RowState <> DataRowState.Deleted Then
                    With New SmartPOSCommand("Select a.AcINCardPackageID from AcINCardPackageStockAs a, AcINCardPackage b where a.AcINCardPackageID = b. AcINCardPackageID and a.AcStockId = @AcStockID#s and a.AcStockUOMID = @AcStockUOMID#s")
                        .SetParameter("AcStockID", dr.Item("StockID"))
                        .SetParameter("AcStockUOMID", dr.Item("UOM"))
                        dtPackage = .ExecuteDataTable
                    End With
                    ' Lines with no linked package are passed over. The first line that has a
                    ' package decides the outcome: if it matches the card's current package the
                    ' function returns True, otherwise the loop stops and drPackage keeps that
                    ' package.
                    If dtPackage.Rows.Count > 0 Then
                        drPackage = dtPackage.Rows(0)
                        If drPackage.Item("AcINCardPackageID") = frmMain.NewSmartInCard.CardPackage Then
                            bProcessCardPackage = False
                            Return True
                        Else
                            bProcessCardPackage = True
                            Exit For
                        End If
                    End If
                End If
            Next

            ' Reached when no line maps to a package, so no member-level change is sent.
            If bProcessCardPackage = False Then
                Return True
            End If

            smartAPIManager = New SmartIncardManager
            smartCard = New SmartIncard

            ' The current sale supplies the InCard number and the document number for the
            ' level-change request.
            Dim rw As DataRow = CType(frmMain.BSAccsm.Current, DataRowView).Row

            ' Logs in only when no session code is held; the check below runs again because the
            ' login may still leave the session code empty.
            If frmMain.NewSmartInCard.SesCode = "" Then
                smartAPIManager.DoLogin(frmMain.NewSmartInCard)
            End If

            If Not frmMain.NewSmartInCard.SesCode = "" Then
                frmMain.NewSmartInCard.CardNo = rw.Item("InCardNo")
                ' drPackage is the package row kept by the loop when it set bProcessCardPackage,
                ' so it is always assigned at this point.
                result = smartAPIManager.MemberLevelChange(frmMain.NewSmartInCard, rw.Item("documentNO"), drPackage("AcINCardPackageID"))
                ' Deserialised without a type, so the fields below are read late-bound by name.
                Dim dresult As Object = JsonConvert.DeserializeObject(result)

                'If sucess done
                If dresult("Status") = "BALANCE" Or dresult("Status") = "COMPLETE" Then
                    ' BALANCE and COMPLETE are the only statuses treated as success; the service's
                    ' own status message is shown to the user.
                    ShowWaitDialog(dresult("statusMsg"), True)
                    Return True
                Else
                    ' Any other status opens the process form with the raw JSON for the user to
                    ' review, and the payment step is refused.
                    frmIncardProcess.Show()
                    frmIncardProcess.lblfunction.Text = "INCard Member Level Update"
                    frmIncardProcess.ProcessJsonResult(result)
                    Application.DoEvents()
                    Return False
                End If
            End If
        Catch ex As Exception
            ' CatchError receives error code 99004, the same code the log methods below pass to
            ' InsertError.
            CatchError(99004, "InCard Process Error", "DOIncardPackage() - " & ex.Message)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Each add or removal of a payment row rebuilds the log from scratch, so the database log
    ''' follows the grid after every change.
    ''' </summary>
    Private Sub GridView1_RowCountChanged(sender As System.Object, e As System.EventArgs) Handles GridView1.RowCountChanged
        UpdateAcCSMPaymentLog()

        ' While frmMain is restoring an incomplete transaction, no restore files are written.
        If frmMain.bIsRestoreUncompleteTrx = False Then
            Dim drPos As DataRow = CType(frmMain.BSAccsm.Current, DataRowView).Row
            CreateRestoreFile(drPos("DocumentNo").ToString, frmMain.FNBDataSet, 0) 'For frmMain LastTransaction() Function
            CreateRestoreFile(drPos("DocumentNo").ToString, Me.FNBDataSet, 1) 'For Payment LastTransaction() Function
        End If
    End Sub

    ''' <summary>
    ''' Rebuilds the log for the current document: it deletes the existing rows, then builds one
    ''' insert script per live payment row and runs all of them as one batch. The Not Exists guard
    ''' on DocumentNo plus ItemNo keeps only the first of any duplicate item numbers; for example,
    ''' two rows with ItemNo 1 give a single log row.
    ''' </summary>
    Private Sub UpdateAcCSMPaymentLog()
        Dim dr As DataRow
        Try
            Dim sSQL As New StringBuilder
            Dim sbLog As New StringBuilder

            ' The delete runs as its own statement before the insert batch, so if the batch fails
            ' the document is left with no log rows.
            DeleteAcCSMPaymentLog()

            For Each dr In Me.FNBDataSet.AcCSMPayment.Rows
                ' Deleted and Detached rows are no longer part of the payment and must not be
                ' logged.
                If dr.RowState = DataRowState.Deleted Or dr.RowState = DataRowState.Detached Then Continue For
                sSQL.Clear()
                sSQL.AppendLine("Insert Into AcCSMPaymentLog(DocumentNo,ItemNo,AcPaymentCode,Amount,CardNo,ApprovalCode,BankCharges,BankName,CardName,PaymentType,AcPaymentDesc,DepositNo,DepositTime,DepositDate,Createby,EwalletPaymentType,AcStockIDVoucher,AcStockUOMIDVoucher,PaymentInfoDesc,Terminal) ")
                sSQL.AppendLine("Select @DocumentNo#s,@ItemNo#n,@AcPaymentCode#s,@Amount#n,@CardNo#s,@ApprovalCode#s,@BankCharges#n,@BankName#s,@CardName#s,@PaymentType#s,@AcPaymentDesc#s,@DepositNo#s,@DepositTime#t,@DepositDate#d,@Createby#s,@EwalletPaymentType#s,@AcStockIDVoucher#s,@AcStockUOMIDVoucher#s,@PaymentInfoDesc#s,@Terminal#s ")
                sSQL.AppendLine("Where Not Exists(Select 1 from AcCSMPaymentLog where DocumentNo=@DocumentNo#s and ItemNo=@ItemNo#n)")

                Dim AcSDID As String = String.Empty

                With New SmartPOSCommand(sSQL.ToString)
                    .SetParameter("DocumentNo", dr.Item("DocumentNo").ToString, True)
                    .SetParameter("ItemNo", dr("ItemNo"))
                    .SetParameter("AcPaymentCode", dr.Item("AcPaymentCode").ToString, True)
                    .SetParameter("Amount", dr("Amount"))
                    .SetParameter("CardNo", dr.Item("CardNo").ToString, True)
                    .SetParameter("ApprovalCode", dr.Item("ApprovalCode").ToString, True)
                    .SetParameter("BankCharges", dr("BankCharges"))
                    .SetParameter("BankName", dr.Item("BankName").ToString, True)
                    .SetParameter("CardName", dr.Item("CardName").ToString, True)
                    .SetParameter("PaymentType", dr.Item("PaymentType").ToString, True)
                    .SetParameter("AcPaymentDesc", dr.Item("AcPaymentDesc").ToString, True)
                    .SetParameter("DepositNo", dr.Item("DepositNo").ToString, True)
                    ' A DBNull deposit time or date becomes an empty string through ToString and
                    ' falls back to the current time.
                    If dr.Item("DepositTime").ToString <> "" Then
                        .SetParameter("DepositTime", dr("DepositTime"))
                    Else
                        .SetParameter("DepositTime", Now)
                    End If
                    If dr.Item("DepositDate").ToString <> "" Then
                        .SetParameter("DepositDate", dr("DepositDate"))
                    Else
                        .SetParameter("DepositDate", Now)
                    End If
                    .SetParameter("CreateBy", dr.Item("CreateBy").ToString, True)
                    .SetParameter("EwalletPaymentType", dr.Item("EwalletPaymentType").ToString, True)
                    .SetParameter("AcStockIDVoucher", dr.Item("AcStockIDVoucher").ToString, True)
                    .SetParameter("AcStockUOMIDVoucher", dr.Item("AcStockUOMIDVoucher").ToString, True)
                    .SetParameter("PaymentInfoDesc", dr.Item("PaymentInfoDesc").ToString, True)
                    .SetParameter("Terminal", dr.Item("Terminal").ToString, True)
                    ' Nothing runs for each row here; the command is turned into script text and
                    ' gathered so that a single ExecSQLNonQuery call runs all the inserts.
                    sbLog.AppendLine(.GenerateScript(.SQL))
                End With

            Next

            ' With no live payment rows the script is empty, and only the earlier delete takes
            ' effect.
            If sbLog.ToString <> "" Then
                ExecSQLNonQuery(sbLog.ToString)
            End If
        Catch ex As Exception
            ' Errors are written through InsertError rather than shown, so a failed log update
            ' does not stop the payment screen.
            InsertError(99004, "Insert AcCSMPaymentLog Process Error", ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Removes every log row for the current document number, whatever its item number, to clear
    ''' the way for the reinsert.
    ''' </summary>
    Private Sub DeleteAcCSMPaymentLog()
        Try
            Dim sSQL As New StringBuilder
            Dim sbLog As New StringBuilder
            Dim rw As DataRow
            rw = CType(frmMain.BSAccsm.Current, DataRowView).Row

            sSQL.Clear()
            sSQL.AppendLine("Delete AcCSMPaymentLog Where DocumentNo=@DocumentNo#s")

            With New SmartPOSCommand(sSQL.ToString)
                .SetParameter("DocumentNo", rw.Item("DocumentNo").ToString, True)
                sbLog.AppendLine(.GenerateScript(.SQL))
            End With

            If sbLog.ToString <> "" Then
                ExecSQLNonQuery(sbLog.ToString)
            End If
        Catch ex As Exception
            InsertError(99004, "DeleteAcCSMPaymentLog Process Error", ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Runs a WeChat sale through frmWeChatPay using the amount typed in the form. A blank amount
    ''' is sent as 0.00, while text that is not numeric makes Convert.ToDecimal throw, and the Catch
    ''' shows the full exception.
    ''' </summary>
    Private Sub WeChatPayment()
        Dim dr As DataRow = CType(frmMain.BSAccsm.Current, DataRowView).Row
        btncard1.PerformClick()

        Using wechatPayFrm As New frmWeChatPay
            Try
                With wechatPayFrm
                    .ReqCommandID = "SALES"

                    Dim dclPaymentamount As String = txtPaymentAmount.Text.Trim()
                    If String.IsNullOrWhiteSpace(dclPaymentamount) = True Then
                        dclPaymentamount = "0.00"
                    End If
                    ' Convert.ToDecimal reads the text using the current culture's number format.
                    .ReqTransactionAmount = Convert.ToDecimal(dclPaymentamount)

                    .ReqInvoiceNumber = dr.Item("DocumentNo")
                    ' The card PAN is preset to "WeChatPay" so the dialog starts with that label
                    ' and hands it back as ResCardPan.
                    .ResCardPan = "WeChatPay"
                    .ReqTerminalID = DefaultSetting.sTerminal
                    .ResTerminalID = DefaultSetting.sTerminal

                    .ShowDialog()

                    ' On success the card and approval boxes are filled first, then the settlement
                    ' is recorded, then btnAdd adds the payment line, in that order.
                    If .TransactionSuccess = True Then
                        txtCardNo2.Text = .ResCardPan
                        txtApprovalCode2.Text = .ResApprovalCode
                        InsertPaymentSettle(.ResMerchantID, dr.Item("DocumentNo"), cboPaymentType.SelectedValue.ToString, .ResCardPan, "WECHAT", "WECHAT", .ReqTransactionAmount, .ResCardHolderName, .ResApprovalCode, .ResBatchNumber, "WECHAT", .ReqInvoiceNumber, .ResStatusCode, .ResTerminalID, .ReqInvoiceNumber, "SALES", .ResMerchantID, "", "WECHAT", "False", .ResTraceNo, "N")
                        btnAdd.PerformClick()
                    Else
                        ' A cancelled or failed payment puts the payment type back to the first
                        ' entry so the WeChat choice does not stay selected.
                        cboPaymentType.SelectedIndex = 0
                    End If
                End With
            Catch ex As Exception
                ShowWaitDialog(ex.ToString, True)
            End Try
        End Using
    End Sub

    ''' <summary>
    ''' Method to process WeChatpay Refund
    ''' </summary>
    ''' <param name="TransactionId">Wechatpay Transaction ID</param>
    '''  <param name="amountInCents">Original Amount in cents eg. 89.90 = 8990 in cents </param>
    ''' <returns>Boolean (Refund success = True, Refund false/ failed to refund = False)</returns>
    ''' <remarks></remarks>
    Public Function WeChatPaymentRefund(ByVal TransactionId As String, ByVal amountInCents As String) As Boolean
        ' Sends a FULL refund in MYR for the given transaction and returns True only when the SDK
        ' call succeeds and the response code is SUCCESS. In that case the refund is also written
        ' to the settlement table.
        Try
            Dim clientSetting As New WeChatPaySetting
            Dim settingValue As ClientSettingPOCO = clientSetting.GetClientSettingValue()

            Dim ClientId = settingValue.ClientID
            Dim AccessToken = settingValue.AccessToken
            Dim ClientSecret = settingValue.ClientSecret
            Dim PrivateRSAKey = settingValue.PrivateRSAKey

            '0. Build values  
            Dim reqToServer As New RevenueMonsterSDK.PostRefundData
            reqToServer.transactionId = TransactionId
            reqToServer.refund = New RevenueMonsterSDK.PostRefundData.RefundInfo
            reqToServer.refund.type = "FULL" ' meaning Full Refund (Curreintly only full refund is supported)
            reqToServer.refund.currencyType = "MYR"
            reqToServer.refund.amount = amountInCents
            reqToServer.reason = "Refund by cashier"

            Dim apiResult As New RevenueMonsterSDK.APIPostRefundResult
            Dim errorMsg As String = ""

            Dim rmMngr = New RevenueMonsterSDK.RMManager(settingValue.SandBoxMode)
            Dim refundSuccess As Boolean = False
            Try
                ' If the SDK throws, the exception is logged here, refundSuccess stays False, and
                ' the error-parsing branch below runs with whatever errorMsg holds.
                refundSuccess = rmMngr.DoPostRefund(AccessToken, ClientId, ClientSecret, PrivateRSAKey, reqToServer, apiResult, errorMsg)
            Catch ex As Exception
                CatchError(97100, "Perform Refund service Error. See error detail for more info.", ex.Message)
            End Try

            'if success and true, update DB 
            If refundSuccess = True Then
                ' A call that succeeds but returns any code other than SUCCESS shows no message
                ' and falls through to Return False.
                If apiResult.code.Trim.Equals("SUCCESS") Then
                    'Inject refund information into the PaymentSettle Table IF Needed

                    ProcessWeChatRefundIntoPaymentSettle(apiResult, amountInCents) 'This will insert new refund info into PaymentSettle

                    ShowWaitDialog("Refund successful.", True)
                    Return True
                End If
            Else
                'Error message shown if refund failure on our software end (request cannot go through / error in our software / whole class's or api module or business logic)
                'Or error message returned/ raised form Wechatpay

                Dim split() As String = errorMsg.Split(New String() {Environment.NewLine}, StringSplitOptions.None)
                ' The JSON body is read from the third line of errorMsg. When errorMsg has fewer
                ' than three lines, for example when it stayed empty after an exception, split(2)
                ' throws and the outer Catch shows its general message instead.
                Dim jsonResponse As String = split(2).Trim()
                Dim dataContract = Newtonsoft.Json.JsonConvert.DeserializeObject(Of RevenueMonsterSDK.ErrorMessageAPI)(jsonResponse, RevenueMonsterSDK.SignatureModule.GetJsonSerializerSetting)

                Dim errorMsgOutput As String = "Fail to refund." & Environment.NewLine & errorMsg

                ' The provider's own error message is preferred; when it cannot be parsed, the
                ' whole errorMsg text is shown instead.
                Dim jsonError = If(dataContract IsNot Nothing AndAlso dataContract.Error IsNot Nothing, dataContract.Error.message, errorMsgOutput)
                CatchError(97000, "Refund Error. See error details.", "Error Details: " & Environment.NewLine & jsonError)
            End If
        Catch ex As Exception
            Dim msgTxt = "Error occurred when requesting WeChatPayment service. Detail Error below:" & Environment.NewLine & Environment.NewLine + ex.Message
            ShowWaitDialog(msgTxt, True)
        Finally
        End Try

        Return False
    End Function

    ''' <summary>
    ''' Records a WeChat refund in the settlement table as a negative amount. The cents text "8990"
    ''' becomes 89.90 and then -89.90; Abs followed by negation gives a negative value whatever the
    ''' sign of the input. Text that cannot be parsed records 0.
    ''' </summary>
    Private Sub ProcessWeChatRefundIntoPaymentSettle(ByVal postRefundResult As RevenueMonsterSDK.APIPostRefundResult, ByVal amountInCentStr As String)
        Dim dr As DataRow = CType(frmMain.BSAccsm.Current, DataRowView).Row

        ' from product_id, get the merchantId (used for outlet data and reporting)
        ' from StoreId, assign to merchantId value
        Dim merchantId = postRefundResult.item.store.id

        Dim invoiceNumber = postRefundResult.item.order.id 'Store does not have invoice. So take Order.ID as invoice number

        Dim acPaymentCode As String = ""
        Dim AcPaymentType As String = postRefundResult.item.method 'AcPaymentType to input in PaymentSettle

        ' the amount value will be in cents, need to divide by 100
        Dim decTotalAmount As New Decimal
        Dim sucessConvert = Decimal.TryParse(amountInCentStr, decTotalAmount)

        If sucessConvert = True Then
            ' The conversion goes through Double before returning to Decimal.
            decTotalAmount = (Convert.ToDouble(decTotalAmount) * 0.01)
            decTotalAmount = Math.Abs(decTotalAmount) * -1
        End If
        Dim Amount As Decimal = If(sucessConvert = True, Convert.ToDecimal(decTotalAmount), 0.0)

        Dim approvalCode = postRefundResult.item.transactionId
        ' SubStringFromEndString is called on the frmWeChatPay type, not on an open dialog
        ' instance.
        Dim TranRefNum = frmWeChatPay.SubStringFromEndString(postRefundResult.item.referenceId, 20) 'Take the last 20 characters out of Refund ID
        Dim StatusCode = postRefundResult.item.status
        Dim terminalid = DefaultSetting.sTerminal
        Dim originInvoiceNumber = postRefundResult.item.order.id
        Dim merchantIDResprod = postRefundResult.item.store.id

        ' the status : completed = transaction completed successfully & full refund is made. Only this will return after full refund.
        InsertPaymentSettle(merchantId, dr.Item("DocumentNo"), cboPaymentType.Text, acPaymentCode,
                            "WECHAT", "WECHAT", Amount, "", approvalCode, TranRefNum, "WECHAT",
                            invoiceNumber, StatusCode, terminalid,
                            originInvoiceNumber, "SALES",
                            merchantId, "", "WECHAT", "False", merchantIDResprod, "N")
    End Sub

    ''' <summary>
    ''' Same flow as WeChatPayment but through frmBoostPay. The cardholder name comes from the
    ''' sale's InCardName, with DBNull becoming an empty string, and the settlement is recorded with
    ''' payment type E-Wallet.
    ''' </summary>
    Private Sub BoostPayment()
        Dim dr As DataRow = CType(frmMain.BSAccsm.Current, DataRowView).Row
        btncard1.PerformClick()

        Using paymentFrm As New frmBoostPay
            Try
                With paymentFrm
                    .ReqCommandID = "SALES"

                    Dim dclPaymentamount As String = txtPaymentAmount.Text.Trim()
                    If String.IsNullOrWhiteSpace(dclPaymentamount) = True Then
                        dclPaymentamount = "0.00"
                    End If
                    ' A blank amount becomes 0.00; text that is not numeric throws, and the Catch
                    ' below shows it.
                    .ReqTransactionAmount = Convert.ToDecimal(dclPaymentamount)

                    .ReqInvoiceNumber = dr.Item("DocumentNo")
                    .ReqTerminalID = DefaultSetting.sTerminal
                    .ResTerminalID = DefaultSetting.sTerminal

                    Dim inCardNo = dr.Item("InCardNo")
                    .ResCardPan = "BOOST"

                    Dim inCardName = dr.Item("InCardName")
                    .ResCardHolderName = If(IsDBNull(inCardName) = True, "", inCardName)

                    .ShowDialog()

                    ' On success the card box is set to BOOST and the settlement is recorded
                    ' before btnAdd adds the payment line.
                    If .TransactionSuccess = True Then
                        txtCardNo2.Text = "BOOST"
                        txtApprovalCode2.Text = .ResApprovalCode
                        InsertPaymentSettle(.ResMerchantID, dr.Item("DocumentNo"), cboPaymentType.SelectedItem.ToString, .ResCardPan, "BOOST", "E-Wallet", .ReqTransactionAmount, .ResCardHolderName, .ResApprovalCode, .ResBatchNumber, "BOOST", .ReqInvoiceNumber, .ResStatusCode, .ResTerminalID, .ReqInvoiceNumber, "SALES", .ResMerchantID, "", "BOOST", "False", .ResTraceNo, "N")
                        btnAdd.PerformClick()
                    Else
                        ' Failure or cancel resets the payment type to the first entry.
                        cboPaymentType.SelectedIndex = 0
                    End If
                End With
            Catch ex As Exception
                ShowWaitDialog(ex.ToString, True)
            End Try
        End Using
    End Sub

    ''' <summary>
    ''' Method to process Boost Refund
    ''' </summary>
    ''' <remarks></remarks>
    Public Function BoostPaymentRefund(ByVal BoostTransactionId As String, ByVal PosRefId As String, ByVal amount As String) As Boolean
        ' Asks Boost to reverse the transaction named by the Boost reference and the POS
        ' reference. Returns True only when Boost reports the status completed and the type void,
        ' both checked after trimming and lower-casing; that pair is how a completed refund is
        ' reported.
        Try
            Dim settingClient = New BoostApiSetting
            Dim settingValue As BoostClientSettingPOCO = settingClient.clientSettingValue

            Dim apiToken = settingValue.APIToken
            Dim merchantId = settingValue.MerchantId
            Dim SandBoxMode = settingValue.SandBoxMode

            '0. Build values   
            Dim reqToServer As New ApiRefundTransactionData
            reqToServer.merchantId = merchantId
            reqToServer.posRefNum = PosRefId.Trim
            reqToServer.boostPaymentRefNum = BoostTransactionId
            ' The remark carries the merchant, POS reference and Boost reference so the refund can
            ' be traced on the provider's side.
            reqToServer.remark = String.Format("MerchantId:{0}-PosRef:{1}-TransactionID/BoostRefNum:{2}", merchantId, PosRefId.Trim, BoostTransactionId)

            Dim apiResult As New ApiRefundTransactionResult
            Dim errorMsg As String = ""

            Dim rmMngr = New BoostApiSDK.BoostAPIManager(apiToken, SandBoxMode)
            Dim dataContract As BoostApiSDK.ApiErrorResult = Nothing
            Dim refundSuccess As Boolean = False

            refundSuccess = rmMngr.DoPostRefundTransaction(reqToServer, apiResult, errorMsg, dataContract)

            'if success = True, update DB 
            If refundSuccess = True Then
                Dim resTransactionType = apiResult.transactionType.Trim.ToLower
                Dim resTransactionStatus = apiResult.transactionStatus.Trim.ToLower

                'void = refund value
                ' Valid transactionStatus to check is 'completed' and going to check if transactionType is 'void'
                If resTransactionStatus.Equals("completed") AndAlso resTransactionType.Equals("void") Then
                    ' The success message appears before BoostProcessRefund records the refund
                    ' locally.
                    ShowWaitDialog("Refund successful.", True)
                    BoostProcessRefund(apiResult, merchantId, PosRefId)
                    Return True
                End If
            Else
                ' The text holds {0} and {1} placeholders, filled below with the error code and
                ' message, or with fixed text when no error detail came back.
                Dim msgOutput = "Refund Failure. See detail below for more information." & Environment.NewLine & Environment.NewLine
                msgOutput &= "Error Code: {0}" & Environment.NewLine
                msgOutput += "Error description: {1}"
                If dataContract IsNot Nothing Then
                    msgOutput = String.Format(msgOutput, dataContract.GetErrorCode(), dataContract.GetErrorMessage())
                Else
                    msgOutput = String.Format(msgOutput, "No error code", "Refund fail. Error message missing. Please contact vendor or administrator.")
                End If
                ShowWaitDialog(msgOutput, True)
            End If

        Catch ex As Exception
            Dim msgTxt = "Error occurred when requesting Boost Refund service. Detail Error below:" & Environment.NewLine & Environment.NewLine + ex.Message
            ' Exceptions are logged through CatchError with code 97000, the same code used for
            ' WeChat refund errors.
            CatchError(97000, "Refund Error. See error details.", "Error Details: " & Environment.NewLine & msgTxt)
        Finally
        End Try

        ' Reached on every path that does not end in a confirmed refund, including a successful
        ' call with an unexpected status.
        Return False
    End Function

End Class
