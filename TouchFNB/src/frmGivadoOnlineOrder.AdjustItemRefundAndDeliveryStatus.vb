' Handles post-sale actions on the online order grid: adjusting items or refunding by item for a
' single selected order, and moving selected delivery orders to a new status. The Adjust Item
' button sends COD orders to a quantity-adjust dialog and online-payment orders to the
' refund-by-item path, which may first require an INCard member for express delivery depending on
' the vendor setting. The refund-by-item path checks user access, an empty current sale, InCard
' submission and whether the bill is already a refund. It then loads the bill into frmRefund and
' sets shared flags on frmMain and frmRefund, all of which are reset after the modal dialog
' returns. Status updates go to the Givado API first when the vendor is SOLVADEX, and local
' records change only when the API reports success; both the adjust and status paths end by
' refreshing the grid.
Partial Public Class frmGivadoOnlineOrder
    Inherits System.Windows.Forms.Form


#Region " Enum "

    Enum SolvaDexPaymentStatus
        PAID = 1
        UNPAID = 2
    End Enum


#End Region

#Region " Button AdjustItem Click "

    Private Sub btnAdjustItem_Click(sender As Object, e As EventArgs) Handles btnAdjustItem.Click
        ' Exactly one row must be selected, because every path below reads only the first entry of
        ' the selection.
        If SmartGivadoOnlineOrderList.gvMaster.SelectedRowsCount = 0 Then
            ShowTrxDialog("No document is selected to proceed adjust item.", True)
        ElseIf SmartGivadoOnlineOrderList.gvMaster.SelectedRowsCount > 1 Then
            ShowTrxDialog("Please select one document only to proceed adjust item.", True)
        Else
            Dim i As Integer = SmartGivadoOnlineOrderList.gvMaster.GetSelectedRows(0)

            ' Payment methods are compared upper-cased, so "cod" and "COD" both match; a method
            ' that is neither COD nor ONLINEPAYMENT falls through with no action and no message.
            If SmartGivadoOnlineOrderList.gvMaster.GetRowCellValue(i, "PaymentMethod").ToString.ToUpper = "COD" Then
                AdjustItemQuantity()
            ElseIf SmartGivadoOnlineOrderList.gvMaster.GetRowCellValue(i, "PaymentMethod").ToString.ToUpper = "ONLINEPAYMENT" Then
                ' The SOLVADEX vendor refunds without a card check; other vendors need an INCard
                ' member only for express delivery.
                If DefaultSetting.sSolvaDexVendor = "SOLVADEX" Then
                    RefundByItem()
                Else
                    ' DeliveryType is compared with the upper-cased name of the ExpressDelivery
                    ' enum member, so any casing of that name matches.
                    If SmartGivadoOnlineOrderList.gvMaster.GetRowCellValue(i, "DeliveryType").ToString.ToUpper = TouchFNB.SmartGivadoOnlineOrderList.OrderTypeOption.ExpressDelivery.ToString.ToUpper Then
                        ' This lookup only tests membership; RefundByItem runs its own lookup to
                        ' load the card number and type.
                        Dim dtInCard As DataTable = OpenSql("Select Code,IsINCard,INCardCardType,[Name] from AcCard Where IsINCard='Y' and Code=" & stQuotedStr(SmartGivadoOnlineOrderList.gvMaster.GetRowCellValue(i, "CardID").ToString))

                        If dtInCard.Rows.Count > 0 Then
                            RefundByItem()
                        Else
                            ShowTrxDialog("Not Allow Proceed Refund By Item. This is Not INCard member.", True)
                        End If
                        dtInCard.Dispose()
                    Else
                        RefundByItem()
                    End If
                End If
            End If
        End If
    End Sub

#End Region

#Region " Functiona "

    Private Sub AdjustItemQuantity()
        ' The caller has already ensured a single selection, so the first selected handle is the
        ' order to adjust.
        Dim intHandle As Integer = SmartGivadoOnlineOrderList.gvMaster.GetSelectedRows(0)

        Dim frm As New frmGivadoOnlineOrderAdjustItem
        frm.sReceiptNo = SmartGivadoOnlineOrderList.gvMaster.GetRowCellValue(intHandle, "DocumentNo").ToString
        frm.sOnlineOrderID = SmartGivadoOnlineOrderList.gvMaster.GetRowCellValue(intHandle, "SolvaDexOrderID").ToString
        frm.ShowDialog()

        ' Refresh after the modal dialog closes so the grid shows any quantity change.
        Call DoRefreshData()
    End Sub

    Private Sub RefundByItem()
        Dim sDocNo As String = String.Empty

        'GET RO TO CHECK FLAG
        If Not CheckUserAccess("10060") Then Exit Sub

        ' A non-empty AcCSD detail table on frmMain means a sale is in progress, and the refund is
        ' blocked until that sale is held or undone.
        If frmMain.FNBDataSet.AcCSD.Count > 0 Then
            ShowWaitDialog("Please Hold or Undo the Current Transaction before Refund Sale.", True, "")
            Exit Sub
        End If
        'END GET RO TO CHECK FLAG
        Dim intHandle As Integer = SmartGivadoOnlineOrderList.gvMaster.GetSelectedRows(0)

        ' ReceiptNo is the key for every later lookup and for filling the refund form; an empty
        ' value skips the whole refund body silently.
        sDocNo = SmartGivadoOnlineOrderList.gvMaster.GetRowCellValue(intHandle, "ReceiptNo").ToString


        If Not CheckUserAccess("10060") Then Exit Sub

        If frmMain.FNBDataSet.AcCSD.Count > 0 Then
            ShowWaitDialog("Please Hold or Undo the Current Transaction before Refund Sale.", True, "")
            Exit Sub
        End If

        ' Only orders that carry an InCard number but no sale approval number need the submission
        ' check below.
        If (SmartGivadoOnlineOrderList.gvMaster.GetRowCellValue(intHandle, "InCardNo").ToString <> "" And SmartGivadoOnlineOrderList.gvMaster.GetRowCellValue(intHandle, "InCardSaleApprovalNo").ToString = "") Then
            ' For cards whose INCardCardType is one of the listed codes, the bill must have at
            ' least one prepaid credit or stamp row with an approval number; otherwise the refund
            ' is refused.
            If OpenSql("Select InCardCardType from AcCard where Code = " & stQuotedStr(SmartGivadoOnlineOrderList.gvMaster.GetRowCellValue(intHandle, "CardID").ToString) & " and InCardCardType in ('2','3','6','8')").Rows.Count > 0 Then
                If OpenSql("select documentNo from AcCSMInCardPrepaidTrx Where documentno =" & stQuotedStr(sDocNo) & " and IsNull(InCardCreditApprovalNo,'') <> '' Union select documentNo from AcCSMInCardStampTrx Where documentno =" & stQuotedStr(sDocNo) & " and IsNull(InCardStampApprovalNo,'') <> ''").Rows.Count = 0 Then
                    ShowWaitDialog("This InCard Transaction Haven't Submit to InCard Server. Cannot Refund by Item for This Bill", True, "")
                    Exit Sub
                End If
            End If
        End If

        If sDocNo <> "" Then

            Dim dtRefundReceipt As DataTable = OpenSql("Select RefundReceiptNo from ACCSm Where DocumentNo = " & stQuotedStr(sDocNo))

            If dtRefundReceipt.Rows.Count > 0 Then
                ' An empty or "0" RefundReceiptNo marks an original sale; any other value marks a
                ' refund bill, which cannot be refunded again. If no ACCSm row exists, the refund
                ' proceeds.
                If dtRefundReceipt.Rows(0).Item("RefundReceiptNo").ToString = "" Or dtRefundReceipt.Rows(0).Item("RefundReceiptNo").ToString = "0" Then
                    'CONTINUE WITH NORMAL PROCESS
                Else
                    ShowWaitDialog("This is a REFUND Bill, You cannot Refund/ Void this Bill", True, "")
                    Exit Sub
                End If

            End If

            Dim dtInCard As DataTable = OpenSql("Select Code,IsINCard,INCardCardType,[Name] from AcCard Where IsINCard='Y' and Code=" & stQuotedStr(SmartGivadoOnlineOrderList.gvMaster.GetRowCellValue(intHandle, "CardID").ToString))

            If dtInCard.Rows.Count > 0 Then
                ' The card number and type are placed on frmMain.NewSmartInCard for the refund;
                ' for non-members they are cleared to "" and 0 so values from an earlier card are
                ' not reused.
                frmMain.NewSmartInCard.CardNo = dtInCard.Rows(0).Item("Code").ToString
                frmMain.NewSmartInCard.CardType = CInt(dtInCard.Rows(0).Item("INCardCardType").ToString)
            Else
                frmMain.NewSmartInCard.CardNo = ""
                frmMain.NewSmartInCard.CardType = 0
            End If

            dtInCard.Dispose()

            'Set Global Flag

            frmRefund.bIsRefundExcludeShippingItem = True

            ' The refund form's header and detail tables are filled for sDocNo through the bill
            ' viewer's table adapters before the dialog opens.
            frmBillViewer.TAAcCSM.Fill(frmRefund.FNBDataSet.AcCSM, sDocNo)
            frmBillViewer.TAAcCSD.Fill(frmRefund.FNBDataSet.AcCSD, sDocNo)

            ' Set before ShowDialog so it is in effect during the refund; the outcome is then read
            ' from bIsOnlineOrderRefundComplete once the modal dialog returns.
            frmMain.bIsOnlineOrderDocument_RefundByItemAsInCardPrepaidTopUp = True

            frmRefund.ShowDialog()

            ' Both branches reset all three flags so the next refund starts clean; they differ
            ' only in the message shown.
            If frmMain.bIsOnlineOrderRefundComplete = False Then
                frmMain.bIsOnlineOrderRefundComplete = False
                frmMain.bIsOnlineOrderDocument_RefundByItemAsInCardPrepaidTopUp = False
                frmRefund.bIsRefundExcludeShippingItem = False
                ShowTrxWarningDialog($"REFUND as INCard Prepaid is NOT COMPLETED for {SmartGivadoOnlineOrderList.gvMaster.GetRowCellValue(intHandle, "SolvaDexOrderID").ToString}. {vbCrLf}Refund by Item is NOT ALLOWED!", True)

            Else
                frmMain.bIsOnlineOrderRefundComplete = False
                frmMain.bIsOnlineOrderDocument_RefundByItemAsInCardPrepaidTopUp = False
                frmRefund.bIsRefundExcludeShippingItem = False
                ShowTrxDialog($"Refund By Item as INCard Prepaid is done for {SmartGivadoOnlineOrderList.gvMaster.GetRowCellValue(intHandle, "SolvaDexOrderID").ToString}. {vbCrLf}* Please attach Refund Receipt with Order List for reference.", True)
            End If
        End If
    End Sub

#End Region

#Region " Update Order Status - Delivery "

    ''' <summary>
    ''' Moves every selected delivery order to destinateStatus: on the Givado API first (SOLVADEX
    ''' vendor, with the driver's delivery order number), then locally when the API accepts it.
    ''' </summary>
    Private Sub UpdateOrderStatus_Delivery(destinateStatus As String)
        ' Row handles of every selected order; unlike the refund path, this update covers all of
        ' them.
        Dim rows = SmartGivadoOnlineOrderList.gvMaster.GetSelectedRows
        ' Starts True so that, for a vendor other than SOLVADEX, the API step is skipped and the
        ' local update still runs.
        Dim isAPISuccessful As Boolean = True
        If DefaultSetting.sSolvaDexVendor = "SOLVADEX" Then
            ' One request covers all rows, but the delivery order number comes from the first
            ' selected row only. For example, three selected orders give an orderList of three
            ' entries that all share the first row's DeliveryOrderNo.
            Dim updateOrder As New GivadoUpdateOrderStatus With {
                .deliveryOrderNumber = If(rows.Length > 0, SmartGivadoOnlineOrderList.gvMaster.GetRowCellValue(rows(0), "DeliveryOrderNo")?.ToString, ""),
                .status = destinateStatus, .vehicle_type = "",
                .orderList = rows.Select(Function(r) New GivadoOrder With {
                    .eCommOrderNumber = SmartGivadoOnlineOrderList.gvMaster.GetRowCellValue(r, "SolvaDexOrderID").ToString,
                    .smartOrderNumber = SmartGivadoOnlineOrderList.gvMaster.GetRowCellValue(r, "DocumentNo").ToString}).ToList()}
            ' Serialized before the call so the log keeps the request even when the call throws.
            Dim requestJson As String = Newtonsoft.Json.JsonConvert.SerializeObject(updateOrder)
            Try
                Dim result = New GivadoAPIManager(GivadoApiUrl.BASE_API_URL, GivadoAPIAccessToken).UpdateOrderStatus(updateOrder)
                ' Only success = 1 counts; any other value leaves local status unchanged, though
                ' the response is still logged with "Y".
                isAPISuccessful = result.success = 1
                FuncLib.InsertGivadoWebAPIRequestLog(requestJson, "Y", Newtonsoft.Json.JsonConvert.SerializeObject(result))
            Catch ex As Exception
                ' A thrown call blocks the local update, records error 80010 and logs the request
                ' with "N" and the exception message.
                isAPISuccessful = False
                FuncLib.CatchError(80010, "Error Update Order Status", ex.Message)
                FuncLib.InsertGivadoWebAPIRequestLog(requestJson, "N", ex.Message)
            End Try
        End If

        If isAPISuccessful Then
            For Each r As Integer In rows
                ' Each order is updated locally by its DocumentNo and SolvaDexOrderID to the same
                ' destinateStatus.
                UpdateLocalOrderStatus(SmartGivadoOnlineOrderList.gvMaster.GetRowCellValue(r, "DocumentNo").ToString,
                                       SmartGivadoOnlineOrderList.gvMaster.GetRowCellValue(r, "SolvaDexOrderID").ToString, destinateStatus)
            Next
        End If
        ' The refresh runs whether or not the API accepted the change, so the grid reloads in both
        ' cases.
        DoRefreshData()
    End Sub

#End Region

End Class
