' Lists online orders and lets staff change an order's status, refresh the list, or load an order
' into the main sales form. When a status update starts, auto-refresh is paused and a modal popup
' is chosen by order type and vendor setting. The popup's ButtonClick event calls back into this
' form, which confirms if needed, applies the status and closes the popup. Only after ShowDialog
' returns are the busy flag cleared and the timer resumed. A refresh runs a stored procedure and a
' renewal update before the list reloads and recounts, so it shows the updated data.
Imports DevExpress.XtraEditors
Imports DevExpress.Data


Partial Public Class frmGivadoOnlineOrder
    Inherits System.Windows.Forms.Form

    Private FTableMaster As String = "dtOnlineOrder"

    Public Sub New()
        InitializeComponent()
        ' Runs after InitializeComponent so the controls the timer setup may use already exist.
        SetTimerStart()
    End Sub

    #Region "Form"
    Private Sub frmOnlineOrder_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode
            Case Keys.Escape
                btnClose.PerformClick()
            Case Keys.B
                ' The equality test means only Ctrl with no other modifier works, so Ctrl+Shift+B
                ' is ignored.
                If Control.ModifierKeys = Keys.Control Then
                    btnKeyboard.PerformClick()
                End If
            Case Keys.W
                If Control.ModifierKeys = Keys.Control Then
                    DoRefreshData()
                End If
        End Select
    End Sub

    Private Sub btnKeyboard_Click(sender As Object, e As EventArgs) Handles btnKeyboard.Click
        ShowKeyboard("Online Order", False)
    End Sub

    Private Sub btnUserLock_Click(sender As Object, e As EventArgs) Handles btnUserLock.Click
        frmMain.btnUserLock_Click(Nothing, Nothing)
    End Sub

    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Each popup is created once with the form and reused for every update, so its ButtonClick
    ''' handler stays wired through WithEvents.
    ''' </summary>
    Private WithEvents myfrmGivadoOnlineOrderDeliveryStatusPopup As New frmGivadoOnlineOrderDeliveryStatusPopup
    Private WithEvents myfrmGivadoOnlineOrder3rdPartyDeliveryStatusPopup As New frmGivadoOnlineOrder3rdPartyDeliveryStatusPopup
    Private WithEvents myfrmGivadoOnlineOrderSelfPickupStatusPopup As New frmGivadoOnlineOrderSelfPickupStatusPopup
    Private WithEvents formOnlineOrderPinPopup As New frmOnlineOrderPopupPin
    ''' <summary>
    ''' True while a status popup is open, which marks user work that an automatic refresh should
    ''' not disturb.
    ''' </summary>
    Private bIsUserActionInProgress As Boolean = False
    Private bIsSalesLoaded As Boolean = False

    'SolvaDex
    Private GivadoAPIUserName As String = DefaultSetting.sSolvaDexUserID
    ''' <summary>
    ''' Credentials are copied from DefaultSetting when the form is built, so later changes to those
    ''' settings are not seen by this instance.
    ''' </summary>
    Private GivadoAPIPassword As String = DefaultSetting.sSolvaDexPassword
    Private GivadoAPIKey As String = DefaultSetting.sSolvaDexLicenseID
    Private GivadoAPIAccessToken As String = ""
    Private bIsGivadoAuthenticationSuccess As Boolean = False

    Private Sub btnWaitRefresh_Click(sender As Object, e As EventArgs) Handles btnWaitRefresh.Click, btnAutoRefresh.Click
        DoRefreshData()
    End Sub

    Private Sub btnUpdateStatus_Click(sender As Object, e As EventArgs) Handles btnUpdateStatus.Click
        If SmartGivadoOnlineOrderList.gvMaster.SelectedRowsCount = 0 Then
            ShowTrxDialog("No document is selected to proceed update order status.", True)
            Exit Sub
        End If

        ' Stops before the timer is paused, so a rejected document leaves auto-refresh running.
        If ValidateDocumentHasDataIssue() = True Then Exit Sub

        bIsUserActionInProgress = True
        TimerRefresh.Stop()

        ' Tab 0 is the delivery list and any other tab is self-pickup. Delivery orders use a
        ' different popup depending on whether the vendor is SOLVADEX.
        If SmartGivadoOnlineOrderList.XtraTabControlOrderType.SelectedTabPageIndex = 0 Then 'Delivery
            If DefaultSetting.sSolvaDexVendor = "SOLVADEX" Then
                ' The popup receives the list's current status before opening so it can offer the
                ' matching choices.
                myfrmGivadoOnlineOrderDeliveryStatusPopup.OrderStatus = SmartGivadoOnlineOrderList.OrderStatus
                myfrmGivadoOnlineOrderDeliveryStatusPopup.ShowDialog()
            Else
                myfrmGivadoOnlineOrder3rdPartyDeliveryStatusPopup.OrderStatus = SmartGivadoOnlineOrderList.OrderStatus
                myfrmGivadoOnlineOrder3rdPartyDeliveryStatusPopup.ShowDialog()
            End If
        Else 'SelfPickup
            myfrmGivadoOnlineOrderSelfPickupStatusPopup.OrderStatus = SmartGivadoOnlineOrderList.OrderStatus
            myfrmGivadoOnlineOrderSelfPickupStatusPopup.ShowDialog()
        End If

        ' ShowDialog blocks until the popup closes, so the flag and timer are restored only after
        ' any update made from the popup has finished.
        bIsUserActionInProgress = False
        ResumeTimerRefresh()
    End Sub

    Private Sub myfrmGivadoOnlineOrderDeliveryStatusPopup_ButtonClick() Handles myfrmGivadoOnlineOrderDeliveryStatusPopup.ButtonClick
        ' Repeats the pause because the event fires while the popup is open; the caller clears the
        ' flag after ShowDialog returns.
        bIsUserActionInProgress = True
        TimerRefresh.Stop()

        ' FinalOrderStatus holds the enum member's name, so "Cancelled" matches only if the popup
        ' returns that exact text.
        If myfrmGivadoOnlineOrderDeliveryStatusPopup.FinalOrderStatus = SmartGivadoOnlineOrderList.TileBarItemOption_Delivery.Cancelled.ToString Then
            ' If the user declines, the popup stays open and nothing is updated, so another option
            ' can be picked.
            If ShowConfirmDialog("Are You Sure to proceed Cancel Order?") = DialogResult.Yes Then
                UpdateOrderStatus_Delivery(myfrmGivadoOnlineOrderDeliveryStatusPopup.FinalOrderStatus)
                myfrmGivadoOnlineOrderDeliveryStatusPopup.Close()
            End If
        ElseIf myfrmGivadoOnlineOrderDeliveryStatusPopup.FinalOrderStatus = SmartGivadoOnlineOrderList.TileBarItemOption_Delivery.ToSelfPickup.ToString Then
            ' Converting to self pickup also needs confirmation; every other delivery status is
            ' applied at once.
            If ShowConfirmDialog("Are You Sure to proceed convert order to Self Pickup?") = DialogResult.Yes Then
                UpdateOrderStatus_Delivery(myfrmGivadoOnlineOrderDeliveryStatusPopup.FinalOrderStatus)
                myfrmGivadoOnlineOrderDeliveryStatusPopup.Close()
            End If
        Else
            UpdateOrderStatus_Delivery(myfrmGivadoOnlineOrderDeliveryStatusPopup.FinalOrderStatus)
            myfrmGivadoOnlineOrderDeliveryStatusPopup.Close()
        End If
    End Sub

    Private Sub myfrmGivadoOnlineOrder3rdPartyDeliveryStatusPopup_ButtonClick() Handles myfrmGivadoOnlineOrder3rdPartyDeliveryStatusPopup.ButtonClick
        bIsUserActionInProgress = True
        TimerRefresh.Stop()

        ' This popup asks for confirmation only on cancel, not on conversion to self pickup.
        If myfrmGivadoOnlineOrder3rdPartyDeliveryStatusPopup.FinalOrderStatus = SmartGivadoOnlineOrderList.TileBarItemOption_Delivery.Cancelled.ToString Then
            If ShowConfirmDialog("Are You Sure to proceed Cancel Order?") = DialogResult.Yes Then
                UpdateOrderStatus_Delivery(myfrmGivadoOnlineOrder3rdPartyDeliveryStatusPopup.FinalOrderStatus)
                myfrmGivadoOnlineOrder3rdPartyDeliveryStatusPopup.Close()
            End If
        Else
            UpdateOrderStatus_Delivery(myfrmGivadoOnlineOrder3rdPartyDeliveryStatusPopup.FinalOrderStatus)
            myfrmGivadoOnlineOrder3rdPartyDeliveryStatusPopup.Close()
        End If
    End Sub

    Private Sub myfrmGivadoOnlineOrderSelfPickupStatusPopup_ButtonClick() Handles myfrmGivadoOnlineOrderSelfPickupStatusPopup.ButtonClick
        bIsUserActionInProgress = True
        TimerRefresh.Stop()

        ' Self-pickup orders use their own enum and UpdateOrderStatus_SelfPickup, not the delivery
        ' update.
        If myfrmGivadoOnlineOrderSelfPickupStatusPopup.FinalOrderStatus = SmartGivadoOnlineOrderList.TileBarItemOption_SelfPickup.Cancelled.ToString Then
            If ShowConfirmDialog("Are You Sure to proceed Cancel Order?") = DialogResult.Yes Then
                UpdateOrderStatus_SelfPickup(myfrmGivadoOnlineOrderSelfPickupStatusPopup.FinalOrderStatus)
                myfrmGivadoOnlineOrderSelfPickupStatusPopup.Close()
            End If
        Else
            UpdateOrderStatus_SelfPickup(myfrmGivadoOnlineOrderSelfPickupStatusPopup.FinalOrderStatus)
            myfrmGivadoOnlineOrderSelfPickupStatusPopup.Close()
        End If
    End Sub

    Private Sub btnPayment_Click(sender As Object, e As EventArgs) Handles btnPayment.Click

    End Sub

    Private Sub GoToSales(ByVal frmMainDocumentNo As String)
        ' Reset first so an early exit, a denied access check or an exception leaves the flag
        ' False for callers.
        bIsSalesLoaded = False
        If SmartGivadoOnlineOrderList.bsMaster.Count > 0 Then
            If Not CheckUserAccess("10075") Then
                Exit Sub
            End If
            Try
                Dim sIncardMemberMobileNo As String

                Dim dtIncardData As DataTable

                Dim drCurrentRow As DataRow
                ' The selected list row supplies the sales person, document number and card used
                ' below.
                drCurrentRow = CType(SmartGivadoOnlineOrderList.bsMaster.Current, DataRowView).Row

                ' Master and detail are filled by the same document number so the main form's
                ' header and lines stay matched.
                frmMain.AcCSMTableAdapter.Fill(frmMain.FNBDataSet.AcCSM, frmMainDocumentNo)
                frmMain.AcCSDTableAdapter.Fill(frmMain.FNBDataSet.AcCSD, frmMainDocumentNo)

                'retrieve sales person
                Dim sSalesPerson As String = drCurrentRow("SalesPerson").ToString

                Dim drCurrentMasterRow As DataRow
                ' Read after the fill, so this is the loaded order's master row and not the row
                ' shown before.
                drCurrentMasterRow = CType(frmMain.BSAccsm.Current, DataRowView).Row
                If frmMain.btnIncardCustomer.Visible = True Then
                    ' The log's Email column is passed on as the member's mobile number to
                    ' CheckIsInCardMember.
                    dtIncardData = OpenSql("Select Remark,Email from ROCashSaleMasterLog where HoldBillNo = " & stQuotedStr(drCurrentRow("documentno").ToString))
                    If dtIncardData.Rows.Count > 0 Then
                        sIncardMemberMobileNo = CStr(dtIncardData.Rows(0).Item("Email"))
                        CheckIsInCardMember(drCurrentMasterRow, sIncardMemberMobileNo)
                    End If
                End If

                ' Cashier becomes the logged-in user, while the sales person is carried over from
                ' the online order.
                drCurrentMasterRow.BeginEdit()
                drCurrentMasterRow("Cashier") = frmLogin.sCashier
                drCurrentMasterRow("SalesPerson") = sSalesPerson
                drCurrentMasterRow.EndEdit()

                frmMain.ChangeGridRowColor()

                ' Puts the detail binding on the first line of the order that was just loaded.
                frmMain.BSAccsD.MoveFirst()

                Dim dtIncardCard As DataTable = OpenSql("Select Code,IsINCard,INCardCardType,[Name] from AcCard Where IsINCard='Y' and Code=" & stQuotedStr(drCurrentRow("CardID").ToString))
                If dtIncardCard.Rows.Count > 0 Then
                    frmMain.NewSmartInCard.CardNo = dtIncardCard.Rows(0).Item("Code").ToString
                    ' CInt throws on a non-numeric card type; the Catch then leaves bIsSalesLoaded
                    ' False.
                    frmMain.NewSmartInCard.CardType = CInt(dtIncardCard.Rows(0).Item("INCardCardType").ToString)
                Else
                    ' Clears card data when no matching card is found, so a card from an earlier
                    ' order does not carry over.
                    frmMain.NewSmartInCard.CardNo = ""
                    frmMain.NewSmartInCard.CardType = 0
                End If
                dtIncardCard.Dispose()
                bIsSalesLoaded = True
            Catch ex As Exception
                CatchError(50054, "Error Retrieve Online Order", ex.Message)
            End Try
        End If
    End Sub

    Private Sub DoRefreshData()
        Try
            TimerRefresh.Stop()
            ' The procedure runs before LoadData, so new data it brings in shows up in this same
            ' refresh.
            ExecSQLNonQuery("Exec dbo.pfUpdateDocumentDataSolvaDex")
            UpdateOrderStatus_INCardRenewalTrx()
            SmartGivadoOnlineOrderList.LoadData()
            SmartGivadoOnlineOrderList.DoCountItem()
        Catch ex As Exception
            ' After a failure the timer is also disabled, so auto-refresh stays off until
            ' something starts it again.
            TimerRefresh.Stop()
            TimerRefresh.Enabled = False
            MessageBox.Show(ex.Message, "Refresh", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

#End Region

End Class
