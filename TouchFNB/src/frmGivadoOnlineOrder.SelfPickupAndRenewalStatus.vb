' Changes the status of online orders selected in SmartGivadoOnlineOrderList's master grid, and
' separately closes paid card-renewal orders as Delivered without prompting. Both routines first
' post any matching pending InCard sale through IncardSales. For the SOLVADEX vendor they then
' send one batched status request for all affected orders to the Givado API and log the request
' and response; other vendors skip the call and count as successful. Only after that succeeds are
' AcCSM and AcOnlineSalesHist updated, in a single batched SQL execution. Self-pickup Delivered is
' gated by a verification code and, for unpaid orders, a counter payment, and cancelling a paid
' order is gated by a refund; these dialogs report back through flags on frmMain, frmPayment and
' frmRefund that are set before each dialog and reset afterwards.
Imports System.Net
Imports System.Text
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraRichEdit.Layout
Imports Newtonsoft.Json
Imports SmartGOLibrary
Imports Stimulsoft.Report
Imports TouchFNB.frmCustomerStoredCardStamp
Imports UltimateFileSystem

Partial Public Class frmGivadoOnlineOrder
    Inherits System.Windows.Forms.Form

#Region "Properties"
#End Region

#Region "Control Events"


#End Region


#Region "Methods"

    ' ### BEGIN ###   Update Order Status - Self-Pickup  ###

    Private Sub UpdateOrderStatus_SelfPickup(destinateStatus As String)
        ' Set True only once the order is known to be fully paid, either online already or at the
        ' counter now; the Delivered update below writes SolvaDexPaymentStatus = 'PAID' only when
        ' it is True.
        Dim bIsCollectFullPayment As Boolean
        ' Receipt number of a paid order being cancelled; if it is empty after the PAID branch,
        ' the refund dialog is skipped and the cancel goes straight to the status update.
        Dim sRefundFromReceiptNo As String = String.Empty

        ' Delivered and Cancelled work on one order through dialogs, so multi-selection is refused
        ' for them, while other statuses may update several selected rows in one API call and one
        ' SQL batch. Example: two rows selected with destinateStatus "Delivered" shows the message
        ' and returns before anything changes.
        If SmartGivadoOnlineOrderList.gvMaster.SelectedRowsCount > 1 And destinateStatus = SmartGivadoOnlineOrderList.TileBarItemOption_SelfPickup.Delivered.ToString Then
            FuncLib.ShowTrxDialog("Please select one document only to proceed payment or collection.", True)
            Return

        ElseIf SmartGivadoOnlineOrderList.gvMaster.SelectedRowsCount > 1 And destinateStatus = SmartGivadoOnlineOrderList.TileBarItemOption_SelfPickup.Cancelled.ToString Then
            FuncLib.ShowTrxDialog("Please select one document only to proceed Cancel Order.", True)
            Return
        End If

        For Each s As Integer In SmartGivadoOnlineOrderList.gvMaster.GetSelectedRows
            ' An AcCard member record is created first when the row's InCardNo is not in AcCard
            ' yet, so the join in the next query can find the card.
            If FuncLib.OpenSql("select Code from AcCard Where Code =" & FuncLib.stQuotedStr(SmartGivadoOnlineOrderList.gvMaster.GetRowCellValue(s, "InCardNo").ToString)).Rows.Count = 0 Then InCardInsertMemberRecord(SmartGivadoOnlineOrderList.gvMaster.GetRowCellValue(s, "InCardNo").ToString)
            ' Finds the order as a pending InCard sale: status 'C', non-zero amount, card number
            ' set, not in AcIncardRenew, no sale approval number, not marked as failed upload,
            ' card type 2, 3, 6 or 8, and no line using a prepaid stock item. dtSaleINCard is a
            ' form-level table that is overwritten on each pass.
            dtSaleINCard = FuncLib.OpenSql("Select DocumentDate,DocumentTime,DocumentNO, InCardNo, InCardName, Amount,Discount,NetAmount,centBalance,IsNull(RefundReceiptNo,'') as RefundReceiptNo,InCardRedeemAmount , PointCollect from ACCSM ,AcCard Where Status = 'C' and Amount <> 0 and InCardNo <> '' and not Exists (Select Invoiceno from AcIncardRenew Where Invoiceno = accsm.DOcumentno)  and IsNull(InCardSaleApprovalNo,'')='' and ISNULL(InCardIsUploadFailed,'')<>'Y' and AcCSM.CardId = AcCard.Code and Accard.InCardCardType in ('2','3','6','8') and not exists (select DocumentNo from accsd where  documentno = accsm.documentno  and exists (select AcStockID from AcINCardPrepaidStockAs where AcStockID = accsd.Stockid and AcStockUOMID = UOM)) and AcCSM.DocumentNo=" & stQuotedStr(SmartGivadoOnlineOrderList.gvMaster.GetRowCellValue(s, "DocumentNo").ToString))
            If dtSaleINCard.Rows.Count > 0 Then
                IncardSales(dtSaleINCard.Rows(0))
            End If
        Next

        ' The first selected row drives the Delivered and Cancelled branches; for those two
        ' statuses the check above makes it the only selected row.
        Dim iRowIndex As Integer = SmartGivadoOnlineOrderList.gvMaster.GetSelectedRows(0)
        If destinateStatus = SmartGivadoOnlineOrderList.TileBarItemOption_SelfPickup.Delivered.ToString Then
            Dim UserVerificationCode As String = String.Empty

            Dim VerificationCodeGivado As String = SmartGivadoOnlineOrderList.gvMaster.GetRowCellValue(iRowIndex, "VerificationCode").ToString
            ' And binds tighter than Or, so SOLVADEX always prompts for the code, while
            ' THIRDPARTY prompts only when the order carries a non-empty verification code.
            If DefaultSetting.sSolvaDexVendor = "SOLVADEX" Or DefaultSetting.sSolvaDexVendor = "THIRDPARTY" And Not String.IsNullOrEmpty(VerificationCodeGivado) Then
                formOnlineOrderPinPopup.LabelControl1.Text = "Please Key In Verification Code"
                formOnlineOrderPinPopup.txtInfoMessage.Text = "Please Key In Verification Code, Thank You."
                formOnlineOrderPinPopup.ShowDialog()
                ' Cancelling the PIN popup abandons the whole update, with nothing sent to the API
                ' or saved.
                If formOnlineOrderPinPopup.DialogResult = DialogResult.Cancel Then Exit Sub
                UserVerificationCode = formOnlineOrderPinPopup.PinNumber
            End If

            ' For THIRDPARTY with an empty order code no prompt was shown, so both values are
            ' empty and the comparison below passes. For a vendor that is neither SOLVADEX nor
            ' THIRDPARTY there is no prompt either, so collection passes only when the order's
            ' code is empty.
            If DefaultSetting.sSolvaDexVendor = "THIRDPARTY" Then
                If String.IsNullOrEmpty(VerificationCodeGivado) Then
                    UserVerificationCode = VerificationCodeGivado
                End If
            End If

            If UserVerificationCode = VerificationCodeGivado Then

                ' An UNPAID (COD) order must be paid at the counter before collection, and taking
                ' that payment requires access right 10013.
                If SmartGivadoOnlineOrderList.gvMaster.GetRowCellValue(iRowIndex, "SolvaDexPaymentStatus").ToString.ToUpper = SolvaDexPaymentStatus.UNPAID.ToString Then
                    FuncLib.ShowTrxDialog(String.Format("This online order {0} is COD!" & vbNewLine & "Please complete payment before proceed customer collection.", SmartGivadoOnlineOrderList.gvMaster.GetRowCellValue(iRowIndex, "SolvaDexOrderID").ToString), True)

                    If Not FuncLib.CheckUserAccess("10013") Then
                        Exit Sub
                    End If

                    ' bIsOnlineOrderDocument marks the payment as belonging to an online order
                    ' while frmPayment runs; it is reset to False on both outcomes so later
                    ' ordinary payments do not carry it.
                    With frmPayment
                        .bIsOnlineOrderDocument = True
                    End With

                    GoToSales(SmartGivadoOnlineOrderList.gvMaster.GetRowCellValue(iRowIndex, "DocumentNo").ToString)

                    ' GoToSales loads the document as the current sale, and the payment button
                    ' handler runs only if bIsSalesLoaded confirms the load. The result comes back
                    ' through frmMain.bIsOnlineOrderPaymentComplete, which is cleared right after
                    ' it is read so the next order starts from False.
                    If bIsSalesLoaded Then frmMain.btnPayment_Click(frmMain.btnPayment, EventArgs.Empty)
                    If frmMain.bIsOnlineOrderPaymentComplete Then
                        With frmPayment
                            .bIsOnlineOrderDocument = False
                        End With
                        frmMain.bIsOnlineOrderPaymentComplete = False
                        bIsCollectFullPayment = True
                    Else
                        With frmPayment
                            .bIsOnlineOrderDocument = False
                        End With
                        frmMain.bIsOnlineOrderPaymentComplete = False
                        bIsCollectFullPayment = False
                        ' Without a completed payment the routine exits, so neither the API nor
                        ' the local status is changed.
                        FuncLib.ShowTrxWarningDialog(String.Format("PAYMENT is NOT COMPLETED for {0}. " & vbNewLine & "Customer collection is NOT ALLOWED!", SmartGivadoOnlineOrderList.gvMaster.GetRowCellValue(iRowIndex, "SolvaDexOrderID").ToString), True)
                        Exit Sub
                    End If

                Else
                    ' Any payment status other than UNPAID is treated as already paid, and the
                    ' order can be collected directly.
                    FuncLib.ShowTrxDialog(String.Format("Online Payment is done for {0}. " & vbNewLine & "Please proceed to customer collection.", SmartGivadoOnlineOrderList.gvMaster.GetRowCellValue(iRowIndex, "SolvaDexOrderID").ToString), True)
                    bIsCollectFullPayment = True
                End If
            Else
                ' A code mismatch stops collection before any API call or database change.
                FuncLib.ShowTrxWarningDialog(String.Format("Incorrect Verification Code for DocumentNo {0}." + vbNewLine + "Customer Collection is not allowed!", SmartGivadoOnlineOrderList.gvMaster.GetRowCellValue(iRowIndex, "SolvaDexOrderID").ToString), True)
                Exit Sub
            End If

        ElseIf destinateStatus = SmartGivadoOnlineOrderList.TileBarItemOption_SelfPickup.Cancelled.ToString Then 'Second option is to Cancel when Out
            ' Only PAID orders need a refund before they are cancelled; other payment statuses
            ' fall through to the status update with no refund.
            If SmartGivadoOnlineOrderList.gvMaster.GetRowCellValue(iRowIndex, "SolvaDexPaymentStatus").ToString.ToUpper = SolvaDexPaymentStatus.PAID.ToString Then
                sRefundFromReceiptNo = SmartGivadoOnlineOrderList.gvMaster.GetRowCellValue(iRowIndex, "ReceiptNo").ToString
                ' Refund requires access right 10060 and is refused while the current sale still
                ' has lines in frmMain's AcCSD table.
                If Not FuncLib.CheckUserAccess("10060") Then
                    Exit Sub
                Else
                    If frmMain.FNBDataSet.AcCSD.Count > 0 Then
                        FuncLib.ShowWaitDialog("Please Hold or Undo the Current Transaction before Refund Sale.", True, "")
                        Exit Sub
                    End If
                End If

                ' ### InCard Prepaid Sales - Refund ### 
                If SmartGivadoOnlineOrderList.gvMaster.GetRowCellValue(iRowIndex, "InCardNo").ToString <> "" And SmartGivadoOnlineOrderList.gvMaster.GetRowCellValue(iRowIndex, "InCardSaleApprovalNo").ToString = "" Then
                    ' For a card of type 2, 3, 6 or 8 on an order with no sale approval number,
                    ' the receipt must have an approved row in either the prepaid or the stamp
                    ' transaction table; with neither, the transaction was not submitted to the
                    ' InCard server and the refund is blocked.
                    If FuncLib.OpenSql("Select InCardCardType from AcCard where Code = " & FuncLib.stQuotedStr(SmartGivadoOnlineOrderList.gvMaster.GetRowCellValue(iRowIndex, "CardID").ToString) & " and InCardCardType in ('2','3','6','8')").Rows.Count > 0 Then
                        If FuncLib.OpenSql("select documentNo from AcCSMInCardPrepaidTrx Where documentno =" & stQuotedStr(sRefundFromReceiptNo) & " and IsNull(InCardCreditApprovalNo,'') <> '' Union select documentNo from AcCSMInCardStampTrx Where documentno =" & stQuotedStr(sRefundFromReceiptNo) & " and IsNull(InCardStampApprovalNo,'') <> ''").Rows.Count = 0 Then
                            FuncLib.ShowWaitDialog("This InCard Transaction Haven't Submit to InCard Server. Cannot Refund This Bill", True, "")
                            Exit Sub
                        End If
                    End If
                End If

                If sRefundFromReceiptNo <> "" Then
                    ' A receipt whose own RefundReceiptNo is empty or "0" is an original sale and
                    ' may be refunded; any other value marks it as a refund bill, which cannot be
                    ' refunded or voided again.
                    Dim dt As DataTable = OpenSQL("Select RefundReceiptNo from ACCSm Where DocumentNo = " & FuncLib.stQuotedStr(sRefundFromReceiptNo))
                    If dt.Rows.Count > 0 Then
                        If dt.Rows(0).Item("RefundReceiptNo").ToString = "" Or dt.Rows(0).Item("RefundReceiptNo").ToString = "0" Then
                        Else
                            FuncLib.ShowWaitDialog("This is a REFUND Bill, You cannot Refund/ Void this Bill", True, "")
                            Exit Sub
                        End If
                    End If
                    ' Orders converted from express delivery are refunded without their shipping
                    ' item; the flag is cleared after the dialog on both outcomes.
                    If SmartGivadoOnlineOrderList.gvMaster.GetRowCellValue(iRowIndex, "IsConvertFromExpressDelivery").ToString = "Y" Then
                        frmRefund.bIsRefundExcludeShippingItem = True
                    Else
                        frmRefund.bIsRefundExcludeShippingItem = False
                    End If

                    ' The refund is issued as InCard prepaid, so the order's card must be an
                    ' InCard member (IsINCard = 'Y'). Its code and numeric card type go to
                    ' frmMain.NewSmartInCard, and a non-member clears those fields and stops the
                    ' cancel.
                    Dim dtCard As DataTable = FuncLib.OpenSql("Select Code,IsINCard,INCardCardType,[Name] from AcCard Where IsINCard='Y' and Code=" & FuncLib.stQuotedStr(SmartGivadoOnlineOrderList.gvMaster.GetRowCellValue(iRowIndex, "CardID").ToString))
                    If dtCard.Rows.Count > 0 Then
                        frmMain.NewSmartInCard.CardNo = dtCard.Rows(0).Item("Code").ToString()
                        frmMain.NewSmartInCard.CardType = CInt(dtCard.Rows(0).Item("INCardCardType").ToString)
                    Else
                        frmMain.NewSmartInCard.CardNo = ""
                        frmMain.NewSmartInCard.CardType = 0
                        FuncLib.ShowWaitDialog("Not Allow to Cancel Order. This is Not INCard member.", True, "")
                        Exit Sub
                    End If
                    dtCard.Dispose()

                    ' The original header and detail rows are loaded into frmRefund's dataset
                    ' through frmBillViewer's table adapters before the refund dialog opens.
                    frmBillViewer.TAAcCSM.Fill(frmRefund.FNBDataSet.AcCSM, sRefundFromReceiptNo)
                    frmBillViewer.TAAcCSD.Fill(frmRefund.FNBDataSet.AcCSD, sRefundFromReceiptNo)

                    ' Tells the refund flow to treat this refund as an InCard prepaid top-up;
                    ' frmRefund reports the outcome through frmMain.bIsOnlineOrderRefundComplete.
                    frmMain.bIsOnlineOrderDocument_RefundAsInCardPrepaidTopUp = True

                    frmRefund.ShowDialog()

                    ' Both branches clear the three shared flags so the next refund starts with
                    ' them unset; an incomplete refund exits here, so the order is not cancelled.
                    If Not frmMain.bIsOnlineOrderRefundComplete Then
                        frmMain.bIsOnlineOrderRefundComplete = False
                        frmMain.bIsOnlineOrderDocument_RefundAsInCardPrepaidTopUp = False
                        frmRefund.bIsRefundExcludeShippingItem = False
                        FuncLib.ShowTrxWarningDialog(String.Format("REFUND as INCard Prepaid is NOT COMPLETED for {0}. " & vbNewLine & "Cancel Order is NOT ALLOWED!", SmartGivadoOnlineOrderList.gvMaster.GetRowCellValue(iRowIndex, "SolvaDexOrderID").ToString), True)
                        Exit Sub
                    Else
                        frmMain.bIsOnlineOrderRefundComplete = False
                        frmMain.bIsOnlineOrderDocument_RefundAsInCardPrepaidTopUp = False
                        frmRefund.bIsRefundExcludeShippingItem = False
                        FuncLib.ShowTrxDialog(String.Format("Refund as INCard Prepaid is done for {0}. " & vbNewLine & "This Online Order is Cancelled.", SmartGivadoOnlineOrderList.gvMaster.GetRowCellValue(iRowIndex, "SolvaDexOrderID").ToString), True)
                    End If
                End If

            Else
                'Cancel but no need refund, because NOt yet customer's payment, 
                'or customer nid
            End If
        End If

        ' Vendors other than SOLVADEX have no remote status call and are treated as successful.
        Dim isAPISuccessful As Boolean = False
        If DefaultSetting.sSolvaDexVendor = "SOLVADEX" Then

            ' Every selected row goes into one request that pairs the platform order ID with the
            ' local DocumentNo; delivery number and vehicle type are sent empty for self-pickup.
            Dim ordersList As New List(Of GivadoOrder)
            Dim updateOrder As New GivadoUpdateOrderStatus
            For Each iSelectedRowIndex As Integer In SmartGivadoOnlineOrderList.gvMaster.GetSelectedRows
                Dim givadoOrder As New GivadoOrder
                givadoOrder.eCommOrderNumber = SmartGivadoOnlineOrderList.gvMaster.GetRowCellValue(iSelectedRowIndex, "SolvaDexOrderID").ToString
                givadoOrder.smartOrderNumber = SmartGivadoOnlineOrderList.gvMaster.GetRowCellValue(iSelectedRowIndex, "DocumentNo").ToString
                ordersList.Add(givadoOrder)
            Next

            With updateOrder
                .deliveryOrderNumber = ""
                .status = destinateStatus
                .vehicle_type = ""
                .orderList = ordersList
            End With

            ' The serialized request is used only for the request log; the API manager receives
            ' the object itself.
            Dim jsonHttpPostValuse As String = JsonConvert.SerializeObject(updateOrder)

            Dim givadoAPIAccessToken As String = Me.GivadoAPIAccessToken
            Dim givadoAPI_Direct As New GivadoAPIManager(GivadoApiUrl.BASE_API_URL, givadoAPIAccessToken)
            Dim punchCardAPIResult As GivadoUpdateOrderStatusResult = Nothing
            Dim resultBuilder As New System.Text.StringBuilder

            Try
                punchCardAPIResult = givadoAPI_Direct.UpdateOrderStatus(updateOrder)

                ' success must equal 1. Any other value leaves isAPISuccessful False and the local
                ' database unchanged, although the response is still logged under "Y".
                If punchCardAPIResult.success = 1 Then
                    isAPISuccessful = True
                End If

                Dim jsonHttpPostRespondValues As String = JsonConvert.SerializeObject(punchCardAPIResult)
                resultBuilder.AppendLine(jsonHttpPostRespondValues)

                FuncLib.InsertGivadoWebAPIRequestLog(jsonHttpPostValuse, "Y", resultBuilder.ToString)

            Catch exWebEx As WebException
                isAPISuccessful = False
                resultBuilder.AppendLine(exWebEx.Message)
                FuncLib.CatchError(80010, "Error Update Order Status", resultBuilder.ToString)
                FuncLib.InsertGivadoWebAPIRequestLog(jsonHttpPostValuse, "N", resultBuilder.ToString)

            Catch ex As Exception
                isAPISuccessful = False
                resultBuilder.AppendLine(ex.Message)
                FuncLib.CatchError(80020, "Error Update Order Status", resultBuilder.ToString)
                FuncLib.InsertGivadoWebAPIRequestLog(jsonHttpPostValuse, "N", resultBuilder.ToString)
            End Try

        Else
            isAPISuccessful = True
        End If

        ' Statements for all rows are collected in one builder and run by a single ExecSQL call.
        Dim sql As StringBuilder = New StringBuilder
        sql.Clear()
        'only local update the database information
        If (isAPISuccessful And destinateStatus = SmartGivadoOnlineOrderList.TileBarItemOption_SelfPickup.Delivered.ToString And bIsCollectFullPayment) Or
            (isAPISuccessful And destinateStatus <> SmartGivadoOnlineOrderList.TileBarItemOption_SelfPickup.Delivered.ToString) Then

            ' Reached only after a successful API call. Delivered also requires
            ' bIsCollectFullPayment, and every Delivered path that gets this far has set it True.
            ' Example: Cancelled with success updates each selected row, while a failed call
            ' changes nothing locally but still refreshes the grid.
            For Each s As Integer In SmartGivadoOnlineOrderList.gvMaster.GetSelectedRows
                Dim DocumentNo As String = SmartGivadoOnlineOrderList.gvMaster.GetRowCellValue(s, "DocumentNo").ToString
                Dim ShopeeOrderId As String = SmartGivadoOnlineOrderList.gvMaster.GetRowCellValue(s, "SolvaDexOrderID").ToString

                If destinateStatus = SmartGivadoOnlineOrderList.TileBarItemOption_SelfPickup.Delivered.ToString And bIsCollectFullPayment Then
                    ' A COD order paid at the counter is marked PAID in the same batch as its
                    ' status change.
                    sql.AppendLine("UPDATE AcCSM SET SolvaDexPaymentStatus = 'PAID' WHERE DocumentNo = " & FuncLib.stQuotedStr(DocumentNo) & " ")
                End If

                ' The insert that follows adds an AcOnlineSalesHist row with a new GUID key and
                ' the cashier as editor. NOT EXISTS on SolvaDexOrderID plus status means that
                ' applying the same status again leaves only one history row.
                sql.AppendLine("UPDATE AcCSM SET OrderStatus = " & FuncLib.stQuotedStr(destinateStatus) & " WHERE DocumentNo = " & FuncLib.stQuotedStr(DocumentNo) & " ")

                ' Update AcOnlineSalesHist if not EXISTS
                sql.AppendLine("INSERT INTO [dbo].[AcOnlineSalesHist]([AcOnlineSalesHistMID],[DocumentNo],[SolvaDexOrderID],[OrderStatus],[EditDate],[EditBy],[CreateBy],[CreateDate]) " & vbNewLine &
                                "SELECT '" & Guid.NewGuid().ToString() & "'," & FuncLib.stQuotedStr(DocumentNo) & "," & FuncLib.stQuotedStr(ShopeeOrderId) & "," & FuncLib.stQuotedStr(destinateStatus) & "," &
                                FuncLib.stSqlDateTime(Now()) & "," & FuncLib.stQuotedStr(frmLogin.sCashier) & "," & FuncLib.stQuotedStr(frmLogin.sCashier) & "," &
                                FuncLib.stSqlDateTime(Now()) & " " & vbNewLine &
                                "WHERE NOT EXISTS (SELECT 1 FROM AcOnlineSalesHist WHERE SolvaDexOrderID = " & FuncLib.stQuotedStr(ShopeeOrderId) & " AND OrderStatus = " & FuncLib.stQuotedStr(destinateStatus) & ")")


                'Payment Stauts PAID..Change Order Stautus to delivered
                If destinateStatus = SmartGivadoOnlineOrderList.TileBarItemOption_SelfPickup.Delivered.ToString And
                    SmartGivadoOnlineOrderList.gvMaster.GetRowCellValue(s, "PaymentMethod").ToString = "OnlinePayment" Then  'bIsCollectFullPayment is true'
                    ' Online-paid orders collected as Delivered get a CashSales report generated
                    ' from the pfRpPosCashSales procedure for their document.
                    FuncLib.GenerateReport("Exec pfRpPosCashSales" & FuncLib.stQuotedStr(SmartGivadoOnlineOrderList.gvMaster.GetRowCellValue(s, "DocumentNo").ToString), "CashSales", "CashSales.mrt", 2, "")
                End If

            Next

            If Not String.IsNullOrEmpty(sql.ToString) Then
                FuncLib.ExecSQL(sql.ToString)
            End If

        End If

        ' The grid is reloaded after every path that gets this far, including a failed API call,
        ' so it shows what the database now holds.
        Call DoRefreshData()

    End Sub

    ' ### END ###    Update Order Status - Self-Pickup  ###


    ' ### BEGIN ###    Update Order Status - InCard Renewal Trx  ###
    ' Indicate 2 Time Flow:
    '       1. Prepaid 
    '       2. Delivered
    Private Sub UpdateOrderStatus_INCardRenewalTrx()
        ' The target is fixed to Delivered, so renewal orders skip the pickup checks and are
        ' closed in one pass.
        Dim _newDestinateStatus As String = SmartGivadoOnlineOrderList.TileBarItemOption_SelfPickup.Delivered.ToString

        ' get the InCard Renewal Trx  ( Handle the Prepaid flow assumption as a shortcut. Follow by Self-Pickup delivered
        Dim sSQL As New StringBuilder
        ' Picks SOLVADEX orders that are PAID, are not yet Delivered or Cancelled, and hold at
        ' least one card-renewal stock line.
        sSQL.AppendLine("Select DocumentNo,SolvaDexOrderID,CardID,DocumentDate,SolvaDexPaymentStatus,OrderStatus from AcCSM m")
        sSQL.AppendLine("where exists(select 1 from AcCSD d join AcINCardStockAs InCardStk on InCardStk.AcStockID=d.StockID and InCardStk.AcStockUOMID=d.UOM where m.DocumentNo=d.DocumentNo)")
        sSQL.AppendLine("and m.AcDocumentChannelID=" & stQuotedStr("SOLVADEX"))
        sSQL.AppendLine("and m.SolvaDexPaymentStatus=" & stQuotedStr("PAID"))
        sSQL.AppendLine("and m.OrderStatus not in('Delivered','Cancelled')")

        ' dtINCardRenewalTrx is a form-level table reused by both blocks below, so the same set of
        ' orders is posted, sent to the API and updated locally.
        dtINCardRenewalTrx = FuncLib.OpenSql(sSQL.ToString)

        If dtINCardRenewalTrx.Rows.Count > 0 Then
            'Perform Auto Renew Without pop-up question message
            Dim dr As DataRow
            For Each dr In dtINCardRenewalTrx.Rows
                ' Each renewal order runs through the same pending-InCard-sale query as the
                ' self-pickup routine and is posted through IncardSales without a prompt; orders
                ' already in AcIncardRenew or already approved return no row and are skipped.
                dtSaleINCard = FuncLib.OpenSql("Select DocumentDate, DocumentTime, DocumentNo, InCardNo, InCardName, Amount, Discount, NetAmount, centBalance, IsNull(RefundReceiptNo,'') as RefundReceiptNo,InCardRedeemAmount , PointCollect from ACCSM ,AcCard Where Status = 'C' and Amount <> 0 and InCardNo <> '' and not Exists (Select Invoiceno from AcIncardRenew Where Invoiceno = accsm.DOcumentno)  and IsNull(InCardSaleApprovalNo,'')='' and ISNULL(InCardIsUploadFailed,'')<>'Y' and AcCSM.CardId = AcCard.Code and Accard.InCardCardType in ('2','3','6','8') and not exists (select DocumentNo from accsd where  documentno = accsm.documentno  and exists (select AcStockID from AcINCardPrepaidStockAs where AcStockID = accsd.Stockid and AcStockUOMID = UOM)) and AcCSM.DocumentNo=" & stQuotedStr(CStr(dr("DocumentNo"))))
                If dtSaleINCard.Rows.Count > 0 Then
                    IncardSales(dtSaleINCard.Rows(0))
                End If
            Next
        End If

        ' handle the InCard flow done, merged as delivered.
        If dtINCardRenewalTrx.Rows.Count > 0 Then
            Dim isAPISuccessful As Boolean = False
            ' As in self-pickup, only SOLVADEX sends the batch to the API, and any other vendor
            ' counts as successful.
            If DefaultSetting.sSolvaDexVendor = "SOLVADEX" Then

                Dim ordersList As New List(Of GivadoOrder)
                Dim updateOrder As New GivadoUpdateOrderStatus
                Dim dr As DataRow

                ' One request carries every renewal order found. A failed call leaves all of them
                ' with their old OrderStatus, so the query above selects them again on the next
                ' run.
                For Each dr In dtINCardRenewalTrx.Rows
                    Dim givadoOrder As New GivadoOrder
                    givadoOrder.eCommOrderNumber = dr("SolvaDexOrderID").ToString
                    givadoOrder.smartOrderNumber = dr("DocumentNo").ToString
                    ordersList.Add(givadoOrder)
                Next

                With updateOrder
                    .deliveryOrderNumber = ""
                    .status = _newDestinateStatus
                    .vehicle_type = ""
                    .orderList = ordersList
                End With

                Dim jsonHttpPostValuse As String = JsonConvert.SerializeObject(updateOrder)

                Dim givadoAPIAccessToken As String = Me.GivadoAPIAccessToken
                Dim givadoAPI_Direct As New GivadoAPIManager(GivadoApiUrl.BASE_API_URL, givadoAPIAccessToken)
                Dim punchCardAPIResult As GivadoUpdateOrderStatusResult = Nothing
                Dim resultBuilder As New System.Text.StringBuilder

                Try
                    punchCardAPIResult = givadoAPI_Direct.UpdateOrderStatus(updateOrder)

                    ' Same success rule as self-pickup: only success = 1 allows the local update,
                    ' and the response is logged either way.
                    If punchCardAPIResult.success = 1 Then
                        isAPISuccessful = True
                    End If

                    Dim jsonHttpPostRespondValues As String = JsonConvert.SerializeObject(punchCardAPIResult)
                    resultBuilder.AppendLine(jsonHttpPostRespondValues)

                    FuncLib.InsertGivadoWebAPIRequestLog(jsonHttpPostValuse, "Y", resultBuilder.ToString)

                Catch exWebEx As WebException
                    isAPISuccessful = False
                    resultBuilder.AppendLine(exWebEx.Message)
                    FuncLib.CatchError(80010, "Error Update Order Status", resultBuilder.ToString)
                    FuncLib.InsertGivadoWebAPIRequestLog(jsonHttpPostValuse, "N", resultBuilder.ToString)

                Catch ex As Exception
                    isAPISuccessful = False
                    resultBuilder.AppendLine(ex.Message)
                    FuncLib.CatchError(80020, "Error Update Order Status", resultBuilder.ToString)
                    FuncLib.InsertGivadoWebAPIRequestLog(jsonHttpPostValuse, "N", resultBuilder.ToString)
                End Try

            Else
                isAPISuccessful = True
            End If

            Dim sql As StringBuilder = New StringBuilder
            sql.Clear()
            'only local update the database information
            If isAPISuccessful Then
                ' _newDestinateStatus is always Delivered here, so this runs whenever the call
                ' succeeded. No PAID update is needed because the query selected only PAID orders.
                If _newDestinateStatus = SmartGivadoOnlineOrderList.TileBarItemOption_SelfPickup.Delivered.ToString Then
                    For Each dr As DataRow In dtINCardRenewalTrx.Rows
                        Dim DocumentNo As String = dr("DocumentNo").ToString
                        Dim ShopeeOrderId As String = dr("SolvaDexOrderID").ToString

                        ' Each order's status row and history row are added to one batch; NOT
                        ' EXISTS keeps a single Delivered history row per order ID even if this
                        ' pass repeats.
                        sql.AppendLine("UPDATE AcCSM SET OrderStatus = " & stQuotedStr(_newDestinateStatus) & " WHERE DocumentNo = " & stQuotedStr(DocumentNo) & " ")

                        ' Update AcOnlineSalesHist if not EXISTS
                        sql.AppendLine("INSERT INTO [dbo].[AcOnlineSalesHist]([AcOnlineSalesHistMID],[DocumentNo],[SolvaDexOrderID],[OrderStatus],[EditDate],[EditBy],[CreateBy],[CreateDate]) " & vbNewLine &
                            "SELECT '" & Guid.NewGuid().ToString() & "'," & stQuotedStr(DocumentNo) & "," & stQuotedStr(ShopeeOrderId) & "," & stQuotedStr(_newDestinateStatus) & "," & stSqlDateTime(Now()) & "," & stQuotedStr(frmLogin.sCashier) & "," & stQuotedStr(frmLogin.sCashier) & "," & stSqlDateTime(Now()) & " " & vbNewLine &
                            "WHERE NOT EXISTS (SELECT 1 FROM AcOnlineSalesHist WHERE SolvaDexOrderID = " & stQuotedStr(ShopeeOrderId) & " AND OrderStatus = " & stQuotedStr(_newDestinateStatus) & ")")

                    Next
                End If

                ' The batch runs only when at least one order produced statements.
                If Not String.IsNullOrEmpty(sql.ToString) Then
                    FuncLib.ExecSQL(sql.ToString)
                End If
            End If
        End If

    End Sub
    ' ### END ###    Update Order Status - InCard Renewal Trx  ###
#End Region

#Region "Other Methods"


#End Region

End Class
