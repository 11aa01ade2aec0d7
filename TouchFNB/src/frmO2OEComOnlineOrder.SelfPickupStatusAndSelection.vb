' Moves selected self-pickup online orders to a new status, and also covers button state, member
' lookup, data checks and the auto-refresh countdown. UpdateOrderStatus_SelfPickup first gates the
' change on the first selected row. Delivered needs the verification code and, for unpaid orders,
' a payment run through the sales and payment forms. Cancelled on a paid order needs a refund
' through the refund form. It then posts each selected order's new status to the web API, logs the
' call, writes the local status and history rows, and refreshes the list. Cross-form boolean flags
' on frmMain, frmPayment and frmRefund carry the payment and refund handshakes, and each is reset
' after use.
Imports System.Net
Imports System.Text
Imports System.Web.Script.Serialization
Imports Atp.FileSystem
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraPrinting
Imports Newtonsoft.Json

Partial Public Class frmO2OEComOnlineOrder
    Inherits System.Windows.Forms.Form


#Region "Function Control"
    ''' <summary>
    ''' Any early Return leaves every order unchanged and skips the refresh. Only a completed API
    ''' update lets the local database rows be written for an order.
    ''' </summary>
    Private Sub UpdateOrderStatus_SelfPickup(destinateStatus As String)
        Dim sPin As String = String.Empty
        Dim bIsPaymentColelct As Boolean
        Dim sReceiptNo As String = String.Empty


        ' Delivered and Cancelled each involve one customer interaction (code entry, payment or
        ' refund), so they are limited to a single selected row. Other statuses can be applied to
        ' many rows at once.
        If SmartO2OEComOnlineOrderList.gvMaster.SelectedRowsCount > 1 And destinateStatus = SmartO2OEComOnlineOrderList.TileBarItemOption_SelfPickup.Delivered.ToString Then
            ShowTrxDialog("Please select one document only to proceed payment or collection.", True)
            Return
        End If

        If SmartO2OEComOnlineOrderList.gvMaster.SelectedRowsCount > 1 And destinateStatus = SmartO2OEComOnlineOrderList.TileBarItemOption_SelfPickup.Cancelled.ToString Then
            ShowTrxDialog("Please select one document only to proceed Cancel Order.", True)
            Return
        End If

        Dim iRow As Integer
        ' The gate checks below look only at this first selected row. The loop further down visits
        ' every selected row.
        iRow = SmartO2OEComOnlineOrderList.gvMaster.GetSelectedRows(0)

        If destinateStatus = SmartO2OEComOnlineOrderList.TileBarItemOption_SelfPickup.Delivered.ToString Then
            Dim sSQL, sVerificationCode As String
            sSQL = String.Empty
            sVerificationCode = SmartO2OEComOnlineOrderList.gvMaster.GetRowCellValue(iRow, "VerificationCode").ToString()

            formOnlineOrderPinPopup.LabelControl1.Text = "Please Key In Verification Code"
            formOnlineOrderPinPopup.txtInfoMessage.Text = "Please Key In Verification Code, Thank You."
            ' The popup is shown modally, and its DialogResult and PinNumber are read afterwards,
            ' so closing it with Cancel stops before anything is compared.
            formOnlineOrderPinPopup.ShowDialog()
            If formOnlineOrderPinPopup.DialogResult = DialogResult.Cancel Then
                Return
            End If

            sPin = formOnlineOrderPinPopup.PinNumber
            ' A plain string comparison, so the code must match the grid's VerificationCode value
            ' exactly, including case and spacing.
            If sPin = sVerificationCode Then
                ' An UNPAID payment status (upper-cased before comparing) is treated as cash on
                ' delivery, so payment must be taken at the counter before the goods can be handed
                ' over.
                If SmartO2OEComOnlineOrderList.gvMaster.GetRowCellValue(iRow, "SolvaDexPaymentStatus").ToString.ToUpper = SolvaDexPaymentStatus.UNPAID.ToString Then
                    ShowTrxDialog($"This online order {SmartO2OEComOnlineOrderList.gvMaster.GetRowCellValue(iRow, "SolvaDexOrderID").ToString()} is COD!" + vbCrLf + "Please complete payment before proceed customer collection.", True)
                    ' The COD notice is shown before the access check, so a user without right
                    ' 10013 sees it and then the method simply stops.
                    If Not CheckUserAccess("10013") Then
                        Return
                    Else
                        ' This flag tells the payment form the sale comes from an online order. It
                        ' is set before the document is loaded and pressed through, and cleared in
                        ' both outcomes below.
                        frmPayment.bIsOnlineOrderDocument = True
                        GoToSales(SmartO2OEComOnlineOrderList.gvMaster.GetRowCellValue(iRow, "DocumentNo").ToString())
                        ' The payment button is only pressed programmatically when GoToSales
                        ' reports that the sale was loaded. Otherwise the completion flag stays
                        ' False and the not-completed path runs.
                        If bIsSalesLoaded Then frmMain.btnPayment_Click(frmMain.btnPayment, EventArgs.Empty)

                        ' The payment flow reports success through
                        ' frmMain.bIsOnlineOrderPaymentComplete. Both flags are reset on either
                        ' branch so a later order does not inherit a stale result.
                        If frmMain.bIsOnlineOrderPaymentComplete Then
                            frmPayment.bIsOnlineOrderDocument = False
                            frmMain.bIsOnlineOrderPaymentComplete = False
                            bIsPaymentColelct = True
                        Else
                            frmPayment.bIsOnlineOrderDocument = False
                            frmMain.bIsOnlineOrderPaymentComplete = False
                            bIsPaymentColelct = False
                            ShowTrxWarningDialog($"PAYMENT is NOT COMPLETED for {SmartO2OEComOnlineOrderList.gvMaster.GetRowCellValue(iRow, "SolvaDexOrderID").ToString()}. " + vbCrLf + "Customer collection is NOT ALLOWED!", True)
                            Return
                        End If

                    End If

                Else
                    ShowTrxDialog($"Online Payment is done for {SmartO2OEComOnlineOrderList.gvMaster.GetRowCellValue(iRow, "SolvaDexOrderID").ToString()}. " + vbCrLf + "Please proceed to customer collection.", True)
                    ' An already paid order needs no payment step, but bIsPaymentColelct must
                    ' still be True for the Delivered update to be written locally.
                    bIsPaymentColelct = True
                End If
            Else
                ShowTrxWarningDialog($"Incorrect Verification Code for DocumentNo {SmartO2OEComOnlineOrderList.gvMaster.GetRowCellValue(iRow, "SolvaDexOrderID").ToString()}." + vbCrLf + "Customer Collection is not allowed!", True)
                Return
            End If


        ElseIf destinateStatus = SmartO2OEComOnlineOrderList.TileBarItemOption_SelfPickup.Cancelled.ToString Then

            ' Only a PAID order goes through a refund before cancelling. An unpaid order, or a
            ' paid one with an empty ReceiptNo, goes straight on to the status update.
            If SmartO2OEComOnlineOrderList.gvMaster.GetRowCellValue(iRow, "SolvaDexPaymentStatus").ToString().ToUpper = SolvaDexPaymentStatus.PAID.ToString Then

                sReceiptNo = SmartO2OEComOnlineOrderList.gvMaster.GetRowCellValue(iRow, "ReceiptNo").ToString()
                Dim dtCheck As DataTable
                dtCheck = Nothing

                If Not CheckUserAccess("10060") Then Exit Sub

                ' Refunding needs an empty current sale on the main screen. Any open transaction
                ' line blocks it.
                If frmMain.FNBDataSet.AcCSD.Count > 0 Then
                    ShowWaitDialog("Please Hold or Undo the Current Transaction before Refund Sale.", True, "")
                    Exit Sub
                End If

                If sReceiptNo <> "" Then

                    dtCheck = OpenSql("Select RefundReceiptNo from ACCSm Where DocumentNo = " & stQuotedStr(sReceiptNo))

                    If dtCheck.Rows.Count > 0 Then
                        ' A blank or "0" RefundReceiptNo means the receipt is not itself a refund
                        ' bill. Any other value marks a refund bill, which cannot be refunded
                        ' again.
                        If dtCheck.Rows(0)("RefundReceiptNo").ToString = "" Or dtCheck.Rows(0)("RefundReceiptNo").ToString = "0" Then

                        Else
                            ShowWaitDialog("This is a REFUND Bill, You cannot Refund/ Void this Bill", True, "")
                            Exit Sub
                        End If
                    End If

                    ' Orders converted from express delivery are refunded without their shipping
                    ' item. The flag is reset after the refund dialog closes.
                    If SmartO2OEComOnlineOrderList.gvMaster.GetRowCellValue(iRow, "IsConvertFromExpressDelivery").ToString() = "Y" Then
                        frmRefund.bIsRefundExcludeShippingItem = True
                    Else
                        frmRefund.bIsRefundExcludeShippingItem = False
                    End If

                    ' The refund form's dataset is filled with this receipt's header and detail
                    ' rows before it opens. The bill viewer's table adapters do the loading.
                    frmBillViewer.TAAcCSM.Fill(frmRefund.FNBDataSet.AcCSM, sReceiptNo)
                    frmBillViewer.TAAcCSD.Fill(frmRefund.FNBDataSet.AcCSD, sReceiptNo)
                    ' These two frmMain flags direct the refund back to the user rather than as a
                    ' prepaid card top-up. They are cleared again whichever way the refund ends.
                    frmMain.bIsOnlineOrderDocument_RefundAsInCardPrepaidTopUp = False
                    frmMain.bIsOnlineOrderDocument_RefundToUser = True
                    frmRefund.ShowDialog()

                    If frmMain.bIsOnlineOrderRefundComplete Then
                        frmMain.bIsOnlineOrderRefundComplete = False
                        frmMain.bIsOnlineOrderDocument_RefundAsInCardPrepaidTopUp = False
                        frmRefund.bIsRefundExcludeShippingItem = False
                        frmMain.bIsOnlineOrderDocument_RefundToUser = False
                        ' After a successful refund the order history is updated here, and then
                        ' the normal status loop below still runs for the cancelled order.
                        ProcessO2OEComUpdateOrderHistory(True)
                        ShowTrxDialog($"Refund is done for {SmartO2OEComOnlineOrderList.gvMaster.GetRowCellValue(iRow, "SolvaDexOrderID").ToString()}. " + vbCrLf + "This Online Order is Cancelled.", True)
                    Else
                        frmMain.bIsOnlineOrderRefundComplete = False
                        frmMain.bIsOnlineOrderDocument_RefundAsInCardPrepaidTopUp = False
                        frmRefund.bIsRefundExcludeShippingItem = False
                        frmMain.bIsOnlineOrderDocument_RefundToUser = False
                        ShowTrxWarningDialog($"REFUND is NOT COMPLETED for {SmartO2OEComOnlineOrderList.gvMaster.GetRowCellValue(iRow, "SolvaDexOrderID").ToString()}. " + vbCrLf + "Cancel Order is NOT ALLOWED!", True)
                        Return
                    End If
                End If
            End If
        End If

        ' Every selected row is sent separately. A mapping failure for one row returns at once, so
        ' later rows are skipped and the list is not refreshed.
        Dim rowindexs() As Integer = SmartO2OEComOnlineOrderList.gvMaster.GetSelectedRows

        For Each aryRow As Integer In rowindexs

            Dim sO2OEComOnlineOrderList As String = String.Empty

            Dim o2oUpdateOrderHist As New O2OEComUpdateOrderHistory
            sO2OEComOnlineOrderList = SmartO2OEComOnlineOrderList.gvMaster.GetRowCellValue(aryRow, "SolvaDexOrderID").ToString()

            Dim o2oDestinateOrderStatusTileBar As String

            ' The list control's default indexer turns the local status name into the web status
            ' text. That text is then resolved to the web status ID.
            o2oDestinateOrderStatusTileBar = SmartO2OEComOnlineOrderList(destinateStatus)

            Dim orderStatusID As String = String.Empty
            If Not String.IsNullOrEmpty(o2oDestinateOrderStatusTileBar) Then
                orderStatusID = GetO2OEComOrderStatusID(o2oDestinateOrderStatusTileBar)
            Else
                ShowTrxWarningDialog($"Failed to get Web Order Status ! " & vbCrLf & $"NOT ALLOWED to Proceed !", True)
                Return
            End If


            If String.IsNullOrEmpty(orderStatusID) Then
                ShowTrxWarningDialog($"Failed to get Web Order Status ID ! " & vbCrLf & $"NOT ALLOWED to Proceed !", True)
                Return
            End If

            With o2oUpdateOrderHist
                .order_status_id = orderStatusID
                .notify = "1"
                .comment = ""
            End With

            ' The serialized request is kept for the log entry only. The API manager is given the
            ' object itself.
            Dim requestJson As String = JsonConvert.SerializeObject(o2oUpdateOrderHist)

            Dim WebAPIAccessToken As String = Me.WebAPIAccessToken
            ' A new API client is built for each row with the form's current access token.
            Dim myO2OEComCodePro As New O2OEComAPIManager(O2OEComApiUrl.O2OECom_BASE_API_URL, WebAPIAccessToken)

            Dim isUpdated As Boolean
            isUpdated = False

            Dim o2oUpdateOrderHistoryResult As O2OEComUpdateOrderHistoryResult = Nothing
            Dim logger As New StringBuilder

            Try

                o2oUpdateOrderHistoryResult = myO2OEComCodePro.UpdateOrderHistory(o2oUpdateOrderHist, sO2OEComOnlineOrderList)

                ' success is compared as text, case-insensitively, so "true" and "True" both count
                ' as updated.
                If o2oUpdateOrderHistoryResult.success.ToUpper = "TRUE" Then
                    isUpdated = True
                Else
                    ShowTrxWarningDialog($"Failed to update Web Order Status ! " & vbCrLf & $"NOT ALLOWED to Proceed !", True)
                    isUpdated = False

                End If

                Dim responseJson As String = JsonConvert.SerializeObject(o2oUpdateOrderHistoryResult)

                logger.AppendLine(responseJson)

                ' Any response that comes back is logged with "Y", including one whose success is
                ' not TRUE. Exceptions are logged with "N" below.
                InsertGivadoWebAPIRequestLog(requestJson, "Y", logger.ToString, sO2OEComOnlineOrderList)

            Catch ex As WebException
                isUpdated = False
                logger.AppendLine(ex.Message)

                ' Web failures use error code 80010 and all others use 80020. Both leave isUpdated
                ' False, so no local rows are written for this order.
                CatchError(80010, "Error Update Order Status", logger.ToString)
                InsertGivadoWebAPIRequestLog(requestJson, "N", logger.ToString, sO2OEComOnlineOrderList)

            Catch ex As Exception
                isUpdated = False
                logger.AppendLine(ex.Message)

                CatchError(80020, "Error Update Order Status", logger.ToString)
                InsertGivadoWebAPIRequestLog(requestJson, "N", logger.ToString, sO2OEComOnlineOrderList)

            End Try


            Dim sqlStatusCmd As StringBuilder = New StringBuilder()
            Dim mDocumentNo As String = String.Empty

            sqlStatusCmd.Clear()

            ' VB's And binds tighter than Or, so this reads (updated and Delivered and paid) or
            ' (updated and not Delivered). A Delivered order therefore needs both the API update
            ' and a paid flag.
            If isUpdated = True And destinateStatus = SmartO2OEComOnlineOrderList.TileBarItemOption_SelfPickup.Delivered.ToString And bIsPaymentColelct = True Or isUpdated = True And destinateStatus <> SmartO2OEComOnlineOrderList.TileBarItemOption_SelfPickup.Delivered.ToString Then

                ' Single quotes are doubled before the values are embedded in SQL string literals.
                ' For example, O'Neil becomes O''Neil.
                mDocumentNo = Replace(SmartO2OEComOnlineOrderList.gvMaster.GetRowCellValue(aryRow, "DocumentNo").ToString(), "'", "''")
                Dim mSolvaDexOrderID As String = Replace(SmartO2OEComOnlineOrderList.gvMaster.GetRowCellValue(aryRow, "SolvaDexOrderID").ToString(), "'", "''")
                Dim sStatusSql As String = Replace(destinateStatus, "'", "''")
                Dim sCashierSql As String = Replace(frmLogin.sCashier, "'", "''")

                If destinateStatus = SmartO2OEComOnlineOrderList.TileBarItemOption_SelfPickup.Delivered.ToString And bIsPaymentColelct = True Then
                    ' This marks COD orders paid locally once the counter payment completes.
                    ' Already-paid orders get the same value again.
                    sqlStatusCmd.AppendLine("UPDATE AcCSM SET SolvaDexPaymentStatus = 'PAID' WHERE DocumentNo = '" & mDocumentNo & "' ")
                End If

                sqlStatusCmd.AppendLine("UPDATE AcCSM SET OrderStatus = '" & sStatusSql & "' WHERE DocumentNo = '" & mDocumentNo & "' ")
                ' NOT EXISTS makes the history insert idempotent: one row per order ID and status.
                ' Repeating an update does not duplicate history, while the AcCSM status is still
                ' overwritten.
                sqlStatusCmd.AppendLine("INSERT INTO [dbo].[AcOnlineSalesHist]([AcOnlineSalesHistMID],[DocumentNo],[SolvaDexOrderID],[OrderStatus],[EditDate],[EditBy],[CreateBy],[CreateDate]) " & vbCrLf &
                                             "SELECT '" & Guid.NewGuid().ToString & "','" & mDocumentNo & "','" & mSolvaDexOrderID & "','" & sStatusSql & "'," & stSqlDateTime(Now) & ",'" & sCashierSql & "','" & sCashierSql & "'," & stSqlDateTime(Now) & " " & vbCrLf &
                                             "WHERE NOT EXISTS (SELECT 1 FROM AcOnlineSalesHist WHERE SolvaDexOrderID = '" & mSolvaDexOrderID & "' AND OrderStatus = '" & sStatusSql & "')")

                ' Delivered online-paid orders print a cash sales receipt here. This happens
                ' before the SQL batch is executed.
                If destinateStatus = SmartO2OEComOnlineOrderList.TileBarItemOption_SelfPickup.Delivered.ToString And SmartO2OEComOnlineOrderList.gvMaster.GetRowCellValue(aryRow, "PaymentMethod").ToString = "OnlinePayment" Then
                    GenerateReport("Exec pfRpPosCashSales" & stQuotedStr(SmartO2OEComOnlineOrderList.gvMaster.GetRowCellValue(aryRow, "DocumentNo").ToString()), "CashSales", "CashSales.mrt", 2, "")
                End If

                If Not String.IsNullOrEmpty(sqlStatusCmd.ToString()) Then
                    ExecSQL(sqlStatusCmd.ToString())
                End If
            End If

        Next

        DoRefreshData()

    End Sub
#End Region

#Region "TreeList"
    ''' <summary>
    ''' Runs when a different tile (status or order type) is picked. It sets which action buttons
    ''' apply to the orders shown under that tile.
    ''' </summary>
    Private Sub SelectedItemChanged() Handles SmartO2OEComOnlineOrderList.SelectedItemChanged

        ' Selection is cleared so actions never apply to rows chosen under a previously shown
        ' tile.
        SmartO2OEComOnlineOrderList.gvMaster.ClearSelection()

        If SmartO2OEComOnlineOrderList.OrderStatus = SmartO2OEComOnlineOrderList.TileBarItemOption_SelfPickup.Processing.ToString Then

            btnAdjustItem.Enabled = True

        Else

            btnAdjustItem.Enabled = False

        End If

        If SmartO2OEComOnlineOrderList.OrderType = SmartO2OEComOnlineOrderList.OrderTypeOption.SelfPickup.ToString Then

            ' Self-pickup orders that are already Delivered or Cancelled are final, so their
            ' status can no longer be changed.
            If SmartO2OEComOnlineOrderList.OrderStatus = SmartO2OEComOnlineOrderList.TileBarItemOption_SelfPickup.Delivered.ToString Or SmartO2OEComOnlineOrderList.OrderStatus = SmartO2OEComOnlineOrderList.TileBarItemOption_SelfPickup.Cancelled.ToString Then
                btnUpdateStatus.Enabled = False
            Else
                btnUpdateStatus.Enabled = True
            End If

            ' Driver pickup and payment are turned off for self-pickup orders. The collection
            ' payment goes through the Delivered status path instead.
            btnDriverPickup.Enabled = False
            btnPayment.Enabled = False

        ElseIf SmartO2OEComOnlineOrderList.OrderType = SmartO2OEComOnlineOrderList.OrderTypeOption.ExpressDelivery.ToString Then

            ' With the delivery app enabled, ReadyToShip is also locked and driver pickup is
            ' offered. Without it, UnDelivered is locked instead and driver pickup stays off.
            If DefaultSetting.sIsEnableSolvaDexDeliveryApp = "Y" Then
                If SmartO2OEComOnlineOrderList.OrderStatus = SmartO2OEComOnlineOrderList.TileBarItemOption_Delivery.ReadyToShip.ToString Or SmartO2OEComOnlineOrderList.OrderStatus = SmartO2OEComOnlineOrderList.TileBarItemOption_Delivery.Shipping.ToString Or SmartO2OEComOnlineOrderList.OrderStatus = SmartO2OEComOnlineOrderList.TileBarItemOption_Delivery.Delivered.ToString Or SmartO2OEComOnlineOrderList.OrderStatus = SmartO2OEComOnlineOrderList.TileBarItemOption_Delivery.Cancelled.ToString Then
                    btnUpdateStatus.Enabled = False
                Else
                    btnUpdateStatus.Enabled = True
                End If

                btnDriverPickup.Enabled = True

            Else

                If SmartO2OEComOnlineOrderList.OrderStatus = SmartO2OEComOnlineOrderList.TileBarItemOption_Delivery.Shipping.ToString Or SmartO2OEComOnlineOrderList.OrderStatus = SmartO2OEComOnlineOrderList.TileBarItemOption_Delivery.Delivered.ToString Or SmartO2OEComOnlineOrderList.OrderStatus = SmartO2OEComOnlineOrderList.TileBarItemOption_Delivery.UnDelivered.ToString Or SmartO2OEComOnlineOrderList.OrderStatus = SmartO2OEComOnlineOrderList.TileBarItemOption_Delivery.Cancelled.ToString Then
                    btnUpdateStatus.Enabled = False
                Else
                    btnUpdateStatus.Enabled = True
                End If

                btnDriverPickup.Enabled = False

            End If

            ' Payment stays disabled for express delivery whether or not the delivery app is on.
            ' Other order types leave all buttons as they were.
            btnPayment.Enabled = False

        End If

    End Sub

#End Region

#Region "Others"

    ''' <summary>
    ''' Looks up a card member by email through the card service. A session is logged in first if
    ''' none exists. When there is still no session, the local card table is searched instead.
    ''' </summary>
    Private Sub CheckIsInCardMember(mRow As DataRow, sEmail As String)
        Try
            Dim IN_CARD_MGR As New SmartIncardManager
            If frmMain.NewSmartInCard.SesCode = "" Then
                frmMain.dtStampTerminalInfo.Clear()
                ' Login happens lazily, only when the shared session code is empty. The terminal
                ' info table is cleared and replaced with the login result.
                frmMain.dtStampTerminalInfo = IN_CARD_MGR.DoLogin(frmMain.NewSmartInCard)
            End If
            If frmMain.NewSmartInCard.SesCode <> "" Then

                Dim MemberResponse As String = ""
                MemberResponse = IN_CARD_MGR.MemberSearch("", sEmail, "", 0, Date.MinValue)
                If MemberResponse <> "" Then
                    Dim CardMember As SmartIncardManager.INCardMember = JsonConvert.DeserializeObject(Of SmartIncardManager.INCardMember)(MemberResponse)
                    ' Only a COMPLETE search result is applied. Any other status leaves the row
                    ' untouched without a message.
                    If CardMember.Status = "COMPLETE" Then
                        If CDec(CardMember.TotalCard) = 1 Then
                            If CardMember.CardMember(0).Status <> "Active" Then
                                ' An inactive card is still accepted when PreActiveCard is not
                                ' "0". Only a card that is both inactive and not pre-active is
                                ' rejected.
                                If CardMember.CardMember(0).PreActiveCard = "0" Then
                                    ShowWaitDialog("This Card Is Not Active", True, "")
                                    Exit Sub
                                End If
                            End If
                            ' A card whose expiry date is before today is rejected. A card
                            ' expiring today still passes.
                            If CDate(CardMember.CardMember(0).Expiry) < Now.Date Then
                                ShowWaitDialog("This Card - " & CardMember.CardMember(0).CardNumber & "  Already Expired.", True, "")
                                Exit Sub
                            End If
                        ElseIf CDec(CardMember.TotalCard) > 1 Then
                            ShowWaitDialog("More than 1 same email account (" & sEmail & ") exists please verify it.", True, "")
                            Exit Sub
                        End If
                        ' The card number and name also become the order's CardId and
                        ' CustomerName. The card number is stored on the shared
                        ' frmMain.NewSmartInCard object.
                        mRow.Item("InCardNo") = CardMember.CardMember(0).CardNumber
                        mRow.Item("InCardName") = CardMember.CardMember(0).Name
                        mRow.Item("IncardOpenCreditBalance") = CardMember.CardMember(0).CreditBal
                        mRow.Item("CardId") = mRow.Item("InCardNo")
                        mRow.Item("CustomerName") = mRow.Item("InCardName")
                        frmMain.NewSmartInCard.CardNo = mRow.Item("InCardNo")
                        If mRow.Item("InCardNo") <> "" Then
                            ' The member's full details from the service are saved as a local
                            ' member record.
                            frmMain.NewSmartInCard.InCardInsertMemberRecord(mRow.Item("InCardNo"), mRow.Item("InCardName"), CardMember.CardMember(0).IDNo, CardMember.CardMember(0).Expiry, CardMember.CardMember(0).CardPackageID, CardMember.CardMember(0).MemberLvl, CardMember.CardMember(0).PriceLvl, CardMember.CardMember(0).CardType, CardMember.CardMember(0).StampEn, CardMember.CardMember(0).Addr1, CardMember.CardMember(0).Addr2, CardMember.CardMember(0).Poskod, CardMember.CardMember(0).City, CardMember.CardMember(0).State, CardMember.CardMember(0).RegDate, CardMember.CardMember(0).Mobile, CardMember.CardMember(0).HomeNo, CardMember.CardMember(0).MAPEn, CardMember.CardMember(0).LastName, CardMember.CardMember(0).Salutation)
                        End If

                    End If
                Else
                    ' An empty search response is handed to the card process form for display.
                    frmIncardProcess.Show()
                    frmIncardProcess.lblfunction.Text = "Customer"
                    frmIncardProcess.ProcessJsonResult(MemberResponse)
                    Application.DoEvents()
                End If
            Else
                SearchLocalMember(sEmail)
            End If
        Catch ex As Exception
            CatchError(99002, "Error  Process Error", ex.Message)
        End Try
        ' The cursor is reset after the Try, so it returns to default even when an error was
        ' caught.
        Me.Cursor = Cursors.Default
    End Sub


    ''' <summary>
    ''' Writes to the current row of frmMain.BSAccsm, not to a row passed in. Unlike the online
    ''' path, it sets the open credit balance to 0.
    ''' </summary>
    Private Sub SearchLocalMember(sEmail As String)
        Dim dt As New DataTable
        Dim mRow As DataRow = CType(frmMain.BSAccsm.Current, DataRowView).Row
        ' The query maps Active = 'Y' to 'Active' and anything else to 'InActive', to match the
        ' status text used by the online result.
        dt = OpenSql("Select Code as CardNumber,Name,ExpireDate as Expiry,ICNo as IDNo,Case When Active = 'Y' then 'Active' else 'InActive' End as Status from AcCard Where IsINCard = 'Y' and email = " & stQuotedStr(sEmail))
        ' No matching card is silent. The row stays as it was and no message is shown.
        If dt.Rows.Count = 0 Then Exit Sub
        If dt.Rows.Count = 1 Then
            If dt.Rows(0)("Status") <> "Active" Then
                ShowWaitDialog("This Card Is Not Active", True, "")
            Else
                ' Expiry before today is rejected, the same rule as the online card check.
                If (dt.Rows(0)("Expiry") < Now.Date) Then
                    ShowWaitDialog("This Card Already Expired", True, "")
                Else
                    mRow.Item("InCardNo") = dt.Rows(0)("CardNumber")
                    mRow.Item("InCardName") = dt.Rows(0)("Name")
                    mRow.Item("IncardOpenCreditBalance") = 0
                    mRow.Item("CardId") = mRow.Item("InCardNo")
                    mRow.Item("CustomerName") = mRow.Item("InCardName")
                    frmMain.NewSmartInCard.CardNo = mRow.Item("InCardNo")
                End If
            End If
        Else
            ShowWaitDialog("More than 1 same email account (" & sEmail & ") exists please verify it.", True, "")
        End If
    End Sub

    ''' <summary>
    ''' Returns True as soon as any selected order has a detail line with a null or blank StockID,
    ''' showing which order failed. If no line is found the function ends without a Return, so VB
    ''' yields the default False.
    ''' </summary>
    Private Function ValidateDocumentHasDataIssue() As Boolean
        Dim dt As DataTable
        Dim iRow As Integer
        Dim rowindexs() As Integer = SmartO2OEComOnlineOrderList.gvMaster.GetSelectedRows
        For Each aryRow As Integer In rowindexs
            iRow = aryRow

            ' IsNull(StockID,'')='' treats NULL and empty StockID the same.
            dt = OpenSql("Select * from AcCSD where DocumentNo=" & stQuotedStr(SmartO2OEComOnlineOrderList.gvMaster.GetRowCellValue(iRow, "DocumentNo").ToString()) & " and IsNull(StockID,'')='' ")
            If dt.Rows.Count > 0 Then
                MessageBox.Show("Process Abort!" & vbCrLf & "Blank Stock ID found for Document " & SmartO2OEComOnlineOrderList.gvMaster.GetRowCellValue(iRow, "SolvaDexOrderID").ToString + vbCrLf & "Please try download Stock Item from backend and press button [Refresh] later.", "Update Order Status Checking", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Return True
            End If
        Next
    End Function


#End Region

    Private Sub TimerDisplayDateTIm_Tick(sender As Object, e As EventArgs) Handles TimerDisplayDateTIm.Tick
        ' Shows the current local date and time in the default format each time the display timer
        ' ticks.
        lblDateTime.Text = DateTime.Now.ToString
    End Sub

    Private Sub TimerRefresh_Tick(sender As Object, e As EventArgs) Handles TimerRefresh.Tick

        ' Each tick removes one second from the countdown. With Minutes and a setting of 2, the
        ' label runs from 00:02:00 down, and the refresh fires on the tick after it reaches
        ' 00:00:00.
        If fTimeLeft.TotalSeconds > 0 Then
            fTimeLeft = fTimeLeft.Subtract(TimeSpan.FromSeconds(1))
            btnAutoRefresh.Text = $"Refresh In {fTimeLeft.ToString()}"
        Else
            DoRefreshData()
            ' The countdown is reloaded from settings after each refresh, so changed settings take
            ' effect on the next cycle.
            SetTimerSetting()

        End If

    End Sub

    Private Sub SetTimerSetting()

        sTimeFormat = DefaultSetting.sSolvaDexAutoRefreshTimeFormat

        ' The setting value is read in the chosen unit, for example Seconds with 30 gives
        ' 00:00:30. An unrecognised format leaves fTimeLeft as it was.
        Select Case DefaultSetting.sSolvaDexAutoRefreshTimeFormat

            Case SmartO2OEComOnlineOrderList.AutoRefreshTimeFormatList.Seconds.ToString

                fTimeLeft = TimeSpan.FromSeconds(DefaultSetting.fSolvaDexAutoRefreshIn)

            Case SmartO2OEComOnlineOrderList.AutoRefreshTimeFormatList.Minutes.ToString

                fTimeLeft = TimeSpan.FromMinutes(DefaultSetting.fSolvaDexAutoRefreshIn)

            Case SmartO2OEComOnlineOrderList.AutoRefreshTimeFormatList.Hours.ToString

                fTimeLeft = TimeSpan.FromHours(DefaultSetting.fSolvaDexAutoRefreshIn)

        End Select

    End Sub


End Class
