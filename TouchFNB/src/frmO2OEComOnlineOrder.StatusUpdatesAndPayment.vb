' Lists online orders and lets the user refresh them, change a self-pickup order's status through
' a popup, and load an order into the main sales screen. A refresh timer, set up from the
' constructor, is paused while a user action runs: bIsUserActionInProgress is set, TimerRefresh is
' stopped, and ResumeTimerRefresh is called once the action ends. A refresh first runs a stored
' procedure that updates order data, then reloads and recounts the list control. Loading a sale
' fills the main form's master and detail tables for a document number, then copies the cashier
' and sales person onto its current master row.
Partial Public Class frmO2OEComOnlineOrder
    Inherits System.Windows.Forms.Form

    Dim FTableMaster As String = "dtOnlineOrder"

    Sub New()
        InitializeComponent()
        ' Called after InitializeComponent, because the form's components are created there.
        Call SetTimerStart()
    End Sub

    ''' <summary>
    ''' Both popups are created once with the form and reused; WithEvents lets the handler below
    ''' receive the popup's ButtonClick.
    ''' </summary>
    Private WithEvents myfrmO2OEComOnlineOrderSelfPickupStatusPopup As New frmO2OEComOnlineOrderSelfPickupStatusPopup
    Private WithEvents formOnlineOrderPinPopup As New frmOnlineOrderPopupPin

    ''' <summary>
    ''' True only while a status popup or its confirmation is active, and always set together with
    ''' stopping TimerRefresh.
    ''' </summary>
    Dim bIsUserActionInProgress As Boolean = False
    ''' <summary>
    ''' Reset on every GoToSales call and set True only after the master row has been edited without
    ''' an exception.
    ''' </summary>
    Dim bIsSalesLoaded As Boolean = False

    Dim WebAPIAccessToken As String = ""
    Dim bIsAuthenticationSuccess As Boolean = False

    Private Sub frmOnlineOrder_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        ' ModifierKeys must equal Control exactly, so Ctrl+W refreshes but Ctrl+Shift+W does
        ' nothing.
        Select Case e.KeyCode
            Case Keys.Escape
                btnClose.PerformClick()
                Exit Sub
            Case Keys.B
                If Control.ModifierKeys = Keys.Control Then
                    btnKeyboard.PerformClick()
                End If
                Exit Sub
            Case Keys.W
                If Control.ModifierKeys = Keys.Control Then
                    DoRefreshData()
                End If
                Exit Sub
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

    Private Sub btnWaitRefresh_Click(sender As Object, e As EventArgs) Handles btnWaitRefresh.Click, btnAutoRefresh.Click
        DoRefreshData()
    End Sub

    Private Sub btnUpdateStatus_Click(sender As Object, e As EventArgs) Handles btnUpdateStatus.Click

        If Me.SmartO2OEComOnlineOrderList.gvMaster.SelectedRowsCount <> 0 Then

            ' Check if current online order list has data issue, not allow to proceed
            If ValidateDocumentHasDataIssue() Then Exit Sub

            ' Temporary disable timer refreshing
            Me.bIsUserActionInProgress = True
            Me.TimerRefresh.Stop()

            If Me.SmartO2OEComOnlineOrderList.XtraTabControlOrderType.SelectedTabPageIndex = 0 Then
            Else
                ' The popup gets the list's current status before it opens, and ShowDialog blocks,
                ' so the timer stays stopped until the popup closes.
                myfrmO2OEComOnlineOrderSelfPickupStatusPopup.OrderStatus = Me.SmartO2OEComOnlineOrderList.OrderStatus
                myfrmO2OEComOnlineOrderSelfPickupStatusPopup.ShowDialog()
            End If

            ' On the first tab this runs straight away, because nothing is shown there.
            Me.bIsUserActionInProgress = False
            ResumeTimerRefresh()
        Else
            ShowTrxDialog("No document is selected to proceed update order status.", True)
        End If

    End Sub

    Private Sub myfrmO2OEComOnlineOrderSelfPickupStatusPopup_ButtonClick() Handles myfrmO2OEComOnlineOrderSelfPickupStatusPopup.ButtonClick

        ' Temporary disable timer refreshing
        bIsUserActionInProgress = True
        TimerRefresh.Stop()


        ' The status is compared by the enum member's name. Only Cancelled asks for confirmation,
        ' and a "No" leaves the popup open with no update made.
        If myfrmO2OEComOnlineOrderSelfPickupStatusPopup.FinalOrderStatus = SmartO2OEComOnlineOrderList.TileBarItemOption_SelfPickup.Cancelled.ToString Then
            If ShowConfirmDialog("Are You Sure to proceed Cancel Order?") = DialogResult.Yes Then
                UpdateOrderStatus_SelfPickup(myfrmO2OEComOnlineOrderSelfPickupStatusPopup.FinalOrderStatus)
                myfrmO2OEComOnlineOrderSelfPickupStatusPopup.Close()
            End If
        Else
            UpdateOrderStatus_SelfPickup(myfrmO2OEComOnlineOrderSelfPickupStatusPopup.FinalOrderStatus)
            myfrmO2OEComOnlineOrderSelfPickupStatusPopup.Close()
        End If

        ' With auto refresh "Y", the timer restarts even when the user declines the cancel and the popup stays open.
        bIsUserActionInProgress = False
        ResumeTimerRefresh()
    End Sub


    Private Sub btnPayment_Click(sender As Object, e As EventArgs) Handles btnPayment.Click
    End Sub

    Private Sub GoToSales(ByVal frmMainDocumentNo As String)
        Dim FDataRow As DataRow
        Dim FCustEmail As String
        Dim dt As DataTable
        Dim SalesPerson As String
        Dim FAcCsMRow As DataRow

        ' Cleared first, so an empty list, a failed access check or an exception all leave it
        ' False.
        bIsSalesLoaded = False
        If Me.SmartO2OEComOnlineOrderList.bsMaster.Count > 0 Then
            ' Checked before any table fill, so a user without access changes nothing on the main
            ' form.
            If CheckUserAccess("10075") = False Then Exit Sub
            Try
                ' The order row comes from the list's current position. The main form's tables are
                ' filled from the parameter, not from this row's documentno.
                FDataRow = DirectCast(Me.SmartO2OEComOnlineOrderList.bsMaster.Current, DataRowView).Row
                frmMain.AcCSMTableAdapter.Fill(frmMain.FNBDataSet.AcCSM, frmMainDocumentNo)
                frmMain.AcCSDTableAdapter.Fill(frmMain.FNBDataSet.AcCSD, frmMainDocumentNo)

                SalesPerson = FDataRow("SalesPerson").ToString

                ' The current row of BSAccsm is expected to hold the master row that was just
                ' filled.
                FAcCsMRow = DirectCast(frmMain.BSAccsm.Current, DataRowView).Row

                If frmMain.btnIncardCustomer.Visible Then

                    ' Only the first log row matching this order's documentno supplies the email.
                    dt = OpenSql("Select Remark,Email from ROCashSaleMasterLog where HoldBillNo = " & stQuotedStr(FDataRow.Item("documentno").ToString))
                    If dt.Rows.Count > 0 Then
                        FCustEmail = CStr(dt.Rows(0).Item("Email"))

                        CheckIsInCardMember(FAcCsMRow, FCustEmail)
                    End If
                End If


                ' BeginEdit/EndEdit commit the cashier and sales person as one edit.
                FAcCsMRow.BeginEdit()
                FAcCsMRow("Cashier") = frmLogin.sCashier
                FAcCsMRow("SalesPerson") = SalesPerson
                FAcCsMRow.EndEdit()

                frmMain.ChangeGridRowColor()
                frmMain.BSAccsD.MoveFirst()
                bIsSalesLoaded = True

            Catch ex As Exception
                CatchError(50054, "Error Retrieve Online Order", ex.Message)
            End Try
        End If

    End Sub

    Private Sub DoRefreshData()
        Try
            ' Stopped so no tick can start a second refresh during this one. This method never
            ' restarts the timer.
            TimerRefresh.Stop()

            ' Update data first to get latest available 'OrderStatus' status
            ExecSQLNonQuery("Exec dbo.pfUpdateDocumentDataSolvaDex")
            ' Reloaded after the procedure so the list and its counts show the updated statuses.
            SmartO2OEComOnlineOrderList.LoadData()
            SmartO2OEComOnlineOrderList.DoCountItem()

        Catch ex As Exception
            ' On failure the timer is stopped and disabled; with auto refresh on, TimerCheckSelectedRow
            ' starts it again once no row is selected and no action runs, as after a refresh that succeeds.
            TimerRefresh.Stop()
            TimerRefresh.Enabled = False

            MessageBox.Show(ex.Message, "Refresh", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

End Class
