' Handles after-sale work on orders picked in the online order list: refunding by item, sending a
' status change back to the web store, and adjusting item quantities. btnAdjustItem_Click takes
' one selected row and routes it by payment method, either to the adjust-item dialog or to
' RefundByItem. RefundByItem checks access and refund rules, then loads the receipt into the modal
' refund form. Only when the refund completes does it call ProcessO2OEComUpdateOrderHistory, which
' builds a comment from the newest refund bill and posts it under a web status ID looked up by
' GetO2OEComOrderStatusID. Flags on frmMain and frmRefund carry the refund mode across the modal
' dialog and are cleared afterwards on both the completed and the abandoned path.
Imports System.Text
Imports Newtonsoft.Json

Partial Public Class frmO2OEComOnlineOrder
    Inherits System.Windows.Forms.Form

    Public Enum SolvaDexPaymentStatus
        PAID = 1
        UNPAID = 2
    End Enum

#Region "Refund"
    ''' <summary>
    ''' Refunds the first selected grid row by item, then reports the refund to the web store. Ends
    ''' silently when the row's receipt number is empty.
    ''' </summary>
    Private Sub RefundByItem()
        Dim strReceiptNo As String = String.Empty
        Dim iRow As Integer

        ' Refund is refused while the main sale screen holds any lines; the user must hold or undo
        ' that sale first.
        If Not FuncLib.CheckUserAccess("10060") Then Exit Sub
        If frmMain.FNBDataSet.AcCSD.Count > 0 Then
            FuncLib.ShowWaitDialog("Please Hold or Undo the Current Transaction before Refund Sale.", True, "")
            Exit Sub
        End If

        ' A selected row is required here. btnAdjustItem_Click only calls this method when exactly
        ' one row is selected.
        iRow = SmartO2OEComOnlineOrderList.gvMaster.GetSelectedRows()(0)
        strReceiptNo = SmartO2OEComOnlineOrderList.gvMaster.GetRowCellValue(iRow, "ReceiptNo").ToString

        ' Purchase Google Play Gift Card from InCard Terminal, refund require InCard Approval Code to Refund back InCard.
        If Not FuncLib.CheckUserAccess("10060") Then Exit Sub
        If frmMain.FNBDataSet.AcCSD.Count > 0 Then
            FuncLib.ShowWaitDialog("Please Hold or Undo the Current Transaction before Refund Sale.", True, "")
            Exit Sub
        End If

        ' Applies only to non-cash payments that carry a card number but no sale approval number,
        ' and only for card types 2, 3, 6 or 8. For these, either the prepaid or the stamp
        ' transaction table must hold an approval number for this receipt. A "CASH" row skips the
        ' whole check.
        If SmartO2OEComOnlineOrderList.gvMaster.GetRowCellValue(iRow, "CardID").ToString <> "CASH" And SmartO2OEComOnlineOrderList.gvMaster.GetRowCellValue(iRow, "InCardNo").ToString <> "" And SmartO2OEComOnlineOrderList.gvMaster.GetRowCellValue(iRow, "InCardSaleApprovalNo").ToString = "" Then
            If FuncLib.OpenSql("Select InCardCardType from AcCard where Code = " & FuncLib.stQuotedStr(SmartO2OEComOnlineOrderList.gvMaster.GetRowCellValue(iRow, "CardID").ToString) + " and InCardCardType in ('2','3','6','8')").Rows.Count > 0 Then
                If FuncLib.OpenSql("select documentNo from AcCSMInCardPrepaidTrx Where documentno =" & FuncLib.stQuotedStr(strReceiptNo) & " and IsNull(InCardCreditApprovalNo,'') <> ''" & " Union select documentNo from AcCSMInCardStampTrx Where documentno =" & FuncLib.stQuotedStr(strReceiptNo) & " and IsNull(InCardStampApprovalNo,'') <> ''").Rows.Count = 0 Then
                    FuncLib.ShowWaitDialog("This InCard Transaction Haven't Submit to InCard Server. Cannot Refund by Item for This Bill", True, "")
                    Exit Sub
                End If
            End If
        End If

        ' With an empty receipt number nothing below runs and no message is shown.
        If strReceiptNo <> "" Then
            ' A refund bill cannot itself be refunded.
            Dim dtRefund As DataTable = FuncLib.OpenSql("Select RefundReceiptNo from ACCSm Where DocumentNo = " & FuncLib.stQuotedStr(strReceiptNo))
            If dtRefund.Rows.Count > 0 Then
                ' A blank or "0" RefundReceiptNo marks an original sale; any other value means the
                ' bill is already a refund. When no header row is found, the refund proceeds.
                If dtRefund.Rows(0)("RefundReceiptNo").ToString = "" Or dtRefund.Rows(0)("RefundReceiptNo").ToString = "0" Then
                    'This is Not a Refund Bill
                Else
                    FuncLib.ShowWaitDialog("This is a REFUND Bill, You cannot Refund/ Void this Bill", True, "")
                    Exit Sub
                End If
            End If

            'Add For InCard Void And INCard Prepaid Card Refund 15/05/2020
            Dim dt As DataTable = FuncLib.OpenSql("Select Code,IsINCard,INCardCardType,[Name] from AcCard Where IsINCard='Y' and Code=" & FuncLib.stQuotedStr(SmartO2OEComOnlineOrderList.gvMaster.GetRowCellValue(iRow, "CardID").ToString))
            ' Loads the card details into the shared card object used by the refund. A non-card
            ' payment resets it to "" and 0, so a previously handled order's card does not carry
            ' over.
            If dt.Rows.Count > 0 Then
                frmMain.NewSmartInCard.CardNo = dt.Rows(0)("Code").ToString
                frmMain.NewSmartInCard.CardType = CInt(dt.Rows(0)("INCardCardType").ToString)
            Else
                frmMain.NewSmartInCard.CardNo = ""
                frmMain.NewSmartInCard.CardType = 0
            End If
            dt.Dispose()

            ' Prepares the refund form: shipping lines are excluded, and its dataset is filled
            ' with this receipt's header and lines through the bill viewer's table adapters.
            frmRefund.bIsRefundExcludeShippingItem = True
            frmBillViewer.TAAcCSM.Fill(frmRefund.FNBDataSet.AcCSM, strReceiptNo)
            frmBillViewer.TAAcCSD.Fill(frmRefund.FNBDataSet.AcCSD, strReceiptNo)

            ' These frmMain flags are set before the modal refund and cleared on both exits below,
            ' so a later refund never inherits them.
            frmMain.bIsOnlineOrderDocument_RefundByItemToUser = True
            frmMain.bIsOnlineOrderDocument_RefundByItemAsInCardPrepaidTopUp = False

            frmRefund.ShowDialog()

            ' The refund flow is expected to raise bIsOnlineOrderRefundComplete. If it stays
            ' False, every flag is reset, a warning is shown, and the web store is not updated.
            If Not frmMain.bIsOnlineOrderRefundComplete Then
                frmMain.bIsOnlineOrderRefundComplete = False
                frmMain.bIsOnlineOrderDocument_RefundByItemToUser = False
                frmMain.bIsOnlineOrderDocument_RefundByItemAsInCardPrepaidTopUp = False
                frmRefund.bIsRefundExcludeShippingItem = False

                'Default Set Complete Refund by Item
                FuncLib.ShowTrxWarningDialog(String.Format("REFUND is NOT COMPLETED for {0}. {1}Refund by Item is NOT ALLOWED!", SmartO2OEComOnlineOrderList.gvMaster.GetRowCellValue(iRow, "SolvaDexOrderID").ToString, vbCrLf), True)
                Exit Sub
            End If

            frmMain.bIsOnlineOrderRefundComplete = False
            frmMain.bIsOnlineOrderDocument_RefundByItemToUser = False
            frmMain.bIsOnlineOrderDocument_RefundByItemAsInCardPrepaidTopUp = False
            frmRefund.bIsRefundExcludeShippingItem = False

            ' False selects the refund-comment path, which lists the lines of the newest refund
            ' bill.
            ProcessO2OEComUpdateOrderHistory(False)
            FuncLib.ShowTrxDialog(String.Format("Refund By Item is done for {0}. {1}* Please attach Refund Receipt with Order List for reference.", SmartO2OEComOnlineOrderList.gvMaster.GetRowCellValue(iRow, "SolvaDexOrderID").ToString, vbCrLf), True)
            DoRefreshData()
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Posts an order history entry for the first selected row. bIsCancelOrder chooses the comment:
    ''' a one-line ready-to-refund notice, or a numbered list of refunded lines. The entry always
    ''' uses the web status mapped from the self-pickup Processing option. Every call outcome is
    ''' written to the API request log.
    ''' </summary>
    Private Sub ProcessO2OEComUpdateOrderHistory(bIsCancelOrder As Boolean)
        Dim iRow As Integer = SmartO2OEComOnlineOrderList.gvMaster.GetSelectedRows()(0)
        Dim strOrderID As String = String.Empty
        Dim strDocumentNo As String = String.Empty
        Dim strComment As New StringBuilder
        Dim jsonInfo As New O2OEComUpdateOrderHistory
        strOrderID = SmartO2OEComOnlineOrderList.gvMaster.GetRowCellValue(iRow, "SolvaDexOrderID").ToString
        strDocumentNo = SmartO2OEComOnlineOrderList.gvMaster.GetRowCellValue(iRow, "DocumentNo").ToString

        If Not bIsCancelOrder Then ' True = Cancel Order / False = Refund Complete!
            Dim strRefund As New StringBuilder
            strRefund.AppendLine("select m.DocumentDate,m.DocumentNo,d.Barcode,d.Notes,d.UomQty from AcCSD d ")
            strRefund.AppendLine("join AcCSM m on m.DocumentNo=d.DocumentNo ")
            strRefund.AppendLine("where m.DocumentNo in ")

            ' The subquery keeps only the most recent refund bill for this document, so after a
            ' second partial refund the comment lists that bill's lines alone.
            strRefund.AppendLine("(select top 1 DocumentNo from AcCSM ")
            strRefund.AppendLine(" where RefundReceiptNo=" & FuncLib.stQuotedStr(strDocumentNo) & " order by DocumentTime Desc)")
            strRefund.AppendLine("Order By d.PositionNo,d.ItemNo")
            Dim dt As DataTable = FuncLib.OpenSql(strRefund.ToString)
            If dt.Rows.Count > 0 Then
                Dim iCount As Integer = 0
                For Each dr As DataRow In dt.Rows
                    iCount = iCount + 1
                    ' Math.Abs prints the quantity unsigned. For example, a line with UomQty -2
                    ' yields "1. Barcode:X (note), UomQty:2 out of stock. Ready to Refund.".
                    strComment.AppendLine(iCount.ToString + ". Barcode:" + dr("Barcode").ToString + " (" + dr("Notes").ToString + "), UomQty:" & Math.Abs(dr("UomQty")).ToString + " out of stock. Ready to Refund.")
                Next
            End If
        Else
            strComment.Append(String.Format("Your Online Order {0} is Ready to Refund.", strOrderID))
        End If

        ' ====== Call API Update Web Order Status History =======
        Dim strOrderStatus As String = SmartO2OEComOnlineOrderList(SmartO2OEComOnlineOrderList.TileBarItemOption_SelfPickup.Processing.ToString)
        Dim strOrderToWebOrderStatusID As String = String.Empty
        Dim strJSONString As String = String.Empty

        ' Get the Web Order Status ID for Given Order Status (sales_order.order_status)
        strOrderToWebOrderStatusID = GetO2OEComOrderStatusID(strOrderStatus)

        ' An empty ID comes back for an unknown status name, an unsuccessful lookup or a failed
        ' call; the update is then abandoned with a warning.
        If String.IsNullOrEmpty(strOrderToWebOrderStatusID) Then
            FuncLib.ShowTrxWarningDialog(String.Format("Failed to get Web Order Status ID to update Web Order History ! "), True)
            Exit Sub
        End If

        ' notify is sent as "1" and the built comment goes with the status change.
        With jsonInfo
            .order_status_id = strOrderToWebOrderStatusID
            .notify = "1"
            .comment = strComment.ToString
        End With

        ' Post Data
        strJSONString = JsonConvert.SerializeObject(jsonInfo)

        ' Other Parameter
        Dim strWebAPIAccessToken As String = WebAPIAccessToken

        ' Init Class
        Dim ws As New O2OEComAPIManager(O2OEComApiUrl.O2OECom_BASE_API_URL, strWebAPIAccessToken)

        ' Call API
        Dim udtResult As O2OEComUpdateOrderHistoryResult = Nothing
        Dim bSuccess As Boolean = False
        Dim LogsInfo As New Text.StringBuilder

        ' Success is the text "TRUE", compared case-insensitively. A refused response is still
        ' logged with "Y" because the call itself returned. A WebException logs "N" under error
        ' code 80010, and any other exception logs "N" under 80020.
        Try

            udtResult = ws.UpdateOrderHistory(jsonInfo, strOrderID)

            If udtResult.success.ToUpper = "TRUE" Then
                bSuccess = True
            Else
                FuncLib.ShowTrxWarningDialog(String.Format("Failed to update Web Order History ! "), True)
            End If

            Dim strLogsResult As String = JsonConvert.SerializeObject(udtResult)
            LogsInfo.AppendLine(strLogsResult)

            ' Insert Sync Log
            FuncLib.InsertGivadoWebAPIRequestLog(strJSONString, "Y", LogsInfo.ToString, strOrderID)

        Catch ex As Net.WebException
            bSuccess = False
            LogsInfo.AppendLine(ex.Message)
            FuncLib.CatchError(80010, "Error Update Order Status", LogsInfo.ToString)

            ' Insert Sync Log
            FuncLib.InsertGivadoWebAPIRequestLog(strJSONString, "N", LogsInfo.ToString, strOrderID)

        Catch ex As Exception
            bSuccess = False
            LogsInfo.AppendLine(ex.Message)
            FuncLib.CatchError(80020, "Error Update Order Status", LogsInfo.ToString)

            ' Insert Sync Log
            FuncLib.InsertGivadoWebAPIRequestLog(strJSONString, "N", LogsInfo.ToString, strOrderID)

        End Try

    End Sub

    ''' <summary>
    ''' Fetches the full status master list on every call and returns the ID of the first entry
    ''' whose name matches. Returns an empty string when nothing matches, when the response is
    ''' unsuccessful, or when the call throws.
    ''' </summary>
    Private Function GetO2OEComOrderStatusID(strOrderStatus As String) As String
        Dim strOrderStatusID As String = String.Empty

        ' ====== Call API Get Web Order Status ID from Web Order Status Name ======= '
        Dim strWebAPIAccessToken As String = WebAPIAccessToken

        ' Init Class
        Dim ws As New O2OEComAPIManager(O2OEComApiUrl.O2OECom_BASE_API_URL, strWebAPIAccessToken)

        ' Call API
        Dim udtResult As O2OEComGetOrderStatusMasterResult = Nothing
        Dim LogsInfo As New Text.StringBuilder

        Try

            udtResult = ws.GetOrderStatusMaster

            If udtResult.Success.ToUpper = "TRUE" Then

                For Each item As O2OEComGetOrderStatusMasterResult.O2OEComOrderStatus In udtResult.Data

                    ' The comparison is exact and case-sensitive, and the first match wins.
                    If item.name = strOrderStatus Then
                        strOrderStatusID = item.order_status_id
                        Exit For
                    End If

                Next

            Else
                FuncLib.ShowTrxWarningDialog(String.Format("Failed to Get Web Order Status ID ! "), True)
            End If

            Dim strLogsResult As String = JsonConvert.SerializeObject(udtResult)
            LogsInfo.AppendLine(strLogsResult)

            ' Insert Sync Log
            FuncLib.InsertGivadoWebAPIRequestLog("", "Y", LogsInfo.ToString, "")

        Catch ex As Net.WebException
            LogsInfo.AppendLine(ex.Message)
            FuncLib.CatchError(80010, "Error Get Order Status Master", LogsInfo.ToString)

            ' Insert Sync Log
            FuncLib.InsertGivadoWebAPIRequestLog("", "N", LogsInfo.ToString, "")

        Catch ex As Exception
            LogsInfo.AppendLine(ex.Message)
            FuncLib.CatchError(80020, "Error Get Order Status Master", LogsInfo.ToString)

            ' Insert Sync Log
            FuncLib.InsertGivadoWebAPIRequestLog("", "N", LogsInfo.ToString, "")

        End Try

        Return strOrderStatusID
    End Function
#End Region

    ''' <summary>How S2GoOrder hands a report to GenerateReport.</summary>
    Public Enum PrintType
        Preview = 0
        Design = 1
        Print = 2
    End Enum

    ''' <summary>
    ''' Moves every selected delivery order to destinateStatus: at the web store when the status
    ''' has a web counterpart (stopping on a refusal), then locally.
    ''' </summary>
    Private Sub UpdateOrderStatus_Delivery(destinateStatus As String)
        ' An empty mapping means the destination status has no web counterpart, so the selected
        ' rows are only updated locally.
        Dim webStatus As String = SmartO2OEComOnlineOrderList(destinateStatus)
        For Each r As Integer In SmartO2OEComOnlineOrderList.gvMaster.GetSelectedRows
            Dim orderId As String = SmartO2OEComOnlineOrderList.gvMaster.GetRowCellValue(r, "SolvaDexOrderID").ToString
            If Not String.IsNullOrEmpty(webStatus) Then
                ' The status ID is looked up once for each selected row, which means one status
                ' master request per order.
                Dim request As New O2OEComUpdateOrderHistory With {.order_status_id = GetO2OEComOrderStatusID(webStatus), .notify = "1", .comment = ""}
                Dim requestJson As String = JsonConvert.SerializeObject(request)
                Try
                    Dim result = New O2OEComAPIManager(O2OEComApiUrl.O2OECom_BASE_API_URL, WebAPIAccessToken).UpdateOrderHistory(request, orderId)
                    InsertGivadoWebAPIRequestLog(requestJson, "Y", JsonConvert.SerializeObject(result), orderId)
                    ' A refusal or an exception stops the loop. The current row and all later rows
                    ' are not updated locally, while rows already processed keep their new status.
                    ' The grid is refreshed in every case.
                    If result.success.ToUpper <> "TRUE" Then
                        ShowTrxWarningDialog($"Failed to update Web Order Status ! " & vbCrLf & $"NOT ALLOWED to Proceed !", True)
                        Exit For
                    End If
                Catch ex As Exception
                    CatchError(80010, "Error Update Order Status", ex.Message)
                    InsertGivadoWebAPIRequestLog(requestJson, "N", ex.Message, orderId)
                    Exit For
                End Try
            End If
            UpdateLocalOrderStatus(SmartO2OEComOnlineOrderList.gvMaster.GetRowCellValue(r, "DocumentNo").ToString, orderId, destinateStatus)
        Next
        DoRefreshData()
    End Sub

    ''' <summary>
    ''' One selected order: a cash-on-delivery order has its quantities adjusted, an order paid
    ''' online is refunded by item.
    ''' </summary>
    Private Sub btnAdjustItem_Click(sender As Object, e As EventArgs) Handles btnAdjustItem.Click
        ' Both branches below read only the first selected row, so exactly one row is required.
        If SmartO2OEComOnlineOrderList.gvMaster.SelectedRowsCount <> 1 Then
            ShowTrxDialog("Please select one document only to proceed adjust item.", True)
            Exit Sub
        End If
        Dim i As Integer = SmartO2OEComOnlineOrderList.gvMaster.GetSelectedRows(0)
        ' The payment method is compared in upper case, so "cod" matches "COD". Any other method
        ' does nothing.
        Select Case SmartO2OEComOnlineOrderList.gvMaster.GetRowCellValue(i, "PaymentMethod").ToString.ToUpper
            Case "COD"
                Dim frm As New frmGivadoOnlineOrderAdjustItem With {
                    .sReceiptNo = SmartO2OEComOnlineOrderList.gvMaster.GetRowCellValue(i, "DocumentNo").ToString,
                    .sOnlineOrderID = SmartO2OEComOnlineOrderList.gvMaster.GetRowCellValue(i, "SolvaDexOrderID").ToString}
                frm.ShowDialog()
                ' The list is refreshed after the adjust dialog closes, whatever the dialog's
                ' outcome.
                DoRefreshData()
            Case "ONLINEPAYMENT"
                ' RefundByItem reads the same selected row and runs its own access and refund
                ' checks.
                RefundByItem()
        End Select
    End Sub

End Class
