''' <summary>
''' Lists online orders, moves the selected orders forward through the status chain NEW, PROCESSING,
''' READYCOLLECT, COLLECTED (or to REJECTED or NOTCOLLECT), and hands a collected order to the main
''' sales form for payment. Each status change goes through SmartOnlineOrderList.DoUpdateOrderStatus
''' one step at a time. The steps come either from the status popup (UpdateOrderStatus) or from the
''' Payment button, which then asks for a pin through the pin popup. GoToSales loads the order's
''' document into frmMain's data set and sets fSalesLoaded, which both payment paths check before
''' starting payment on frmMain. DoRefreshData runs a database procedure and reloads the list, and
''' the countdown timer armed by SetTimerStart calls it at zero; the status and payment actions stop
''' that timer while they work.
''' </summary>
Public Class frmOnlineOrder

    Dim FTableMaster As String = "dtOnlineOrder"
    ''' <summary>
    ''' Set by GoToSales and read right after it by both payment paths; False means the order was
    ''' not loaded, so payment on frmMain must not start.
    ''' </summary>
    Dim fSalesLoaded As Boolean = False
    ''' <summary>
    ''' Both popups are created once with this form and reused for every ShowDialog, so their
    ''' properties (OrderStatus, FinalOrderStatus, PinNumber) carry over between uses unless the
    ''' popups reset them.
    ''' </summary>
    Private WithEvents formOnlineOrderPopup As New frmOnlineOrderPopup
    Private WithEvents formOnlineOrderPinPopup As New frmOnlineOrderPopupPin

    Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Arms the auto-refresh countdown as soon as the form is built, before it is shown.
        SetTimerStart()
        ' Add any initialization after the InitializeComponent() call.

    End Sub

    Private Sub frmOnlineOrder_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown

        Select Case e.KeyCode

            Case Keys.Escape
                btnClose.PerformClick()
                Exit Sub

            Case Keys.B
                ' Ctrl must be the only modifier held; with Ctrl+Shift, ModifierKeys is not equal
                ' to Keys.Control and the key is ignored.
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

    Private Sub btnKeyboard_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnKeyboard.Click

        FuncLib.ShowKeyboard("Online Order", False)

    End Sub

    Private Sub btnUserLock_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUserLock.Click

        ' Reuses the main form's lock handler, which receives no sender or event args from here.
        frmMain.btnUserLock_Click(Nothing, Nothing)

    End Sub

    Private Sub btnClose_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnClose.Click

        Me.Close()

    End Sub

    ''' <summary>
    ''' The same handler serves the manual and the auto-refresh button; only one of them is visible
    ''' at a time, as set in SetTimerStart.
    ''' </summary>
    Private Sub btnWaitRefresh_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnWaitRefresh.Click, btnAutoRefresh.Click

        DoRefreshData()
    End Sub

    Private Sub btnUpdateStatus_Click(sender As Object, e As EventArgs) Handles btnUpdateStatus.Click

        If Me.SmartOnlineOrderList.gvMaster.SelectedRowsCount = 0 Then

            MessageBox.Show("No document is selected to proceed payment.", "Update Order Status", MessageBoxButtons.OK, MessageBoxIcon.Information)

        Else

            ' Aborts before any popup opens if a selected document has detail lines without a
            ' stock ID.
            If ValidateDocumentHasDataIssue() Then Exit Sub

            ' The timer is stopped so an auto-refresh cannot reload the list while the popup is
            ' open and the selection is in use.
            TimerRefresh.Stop()

            formOnlineOrderPopup.OrderStatus = Me.SmartOnlineOrderList.OrderStatus
            ' The popup's ButtonClick fires while this modal call is still open; the handler below
            ' runs the updates and closes the popup, and then this call returns.
            formOnlineOrderPopup.ShowDialog()

            ' Restarting resets the countdown to its full length, because SetTimerStart reloads
            ' fTimeLeft.
            SetTimerStart()
        End If


    End Sub

    Private Sub formOnlineOrderPopup_ButtonClick() Handles formOnlineOrderPopup.ButtonClick

        ' The timer is already stopped by btnUpdateStatus_Click; stopping it again keeps the
        ' reload out of the update even if the popup is raised from elsewhere.
        TimerRefresh.Stop()

        UpdateOrderStatus(formOnlineOrderPopup.FinalOrderStatus)

        formOnlineOrderPopup.Close()
        SetTimerStart()
    End Sub

    Private Sub btnPayment_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPayment.Click

        Try
            ' cnt is the number of status updates to send before the order reaches COLLECTED;
            ' sPinNumber stays empty for those updates and is filled only by the pin popup
            ' afterwards.
            Dim cnt As Integer = 0
            Dim sErrorMessage As String = ""
            Dim sDocNo As String = ""
            Dim sSolvadexID As String = ""
            Dim sOrderStatus As String = ""
            Dim sPinNumber As String = ""

            ' Payment works on a single order, so more than one selected row stops here before
            ' anything changes.
            If Me.SmartOnlineOrderList.gvMaster.SelectedRowsCount > 1 Then

                MessageBox.Show("Please select one document only to proceed payment.", "Update Order Status", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Exit Sub
            End If

            If Me.SmartOnlineOrderList.gvMaster.SelectedRowsCount = 0 Then

                MessageBox.Show("No document is selected to proceed payment.", "Update Order Status", MessageBoxButtons.OK, MessageBoxIcon.Information)

            Else

                If ValidateDocumentHasDataIssue() Then Exit Sub

                ' The timer is stopped here and restarted only through the DoRefreshData at the
                ' end; the early exits below leave it stopped.
                TimerRefresh.Stop()

                Dim fSelectRowIndexes() As Integer = Me.SmartOnlineOrderList.gvMaster.GetSelectedRows()
                ' With the checks above only one row is selected, so this loop reads that row's
                ' status, order ID and document number.
                For i = 0 To fSelectRowIndexes.Length - 1

                    Dim vSelectRowIndex As Integer = fSelectRowIndexes(i)

                    sOrderStatus = Me.SmartOnlineOrderList.gvMaster.GetRowCellValue(vSelectRowIndex, "OrderStatus").ToString
                    sSolvadexID = Me.SmartOnlineOrderList.gvMaster.GetRowCellValue(vSelectRowIndex, "SolvaDexOrderID").ToString
                    sDocNo = Me.SmartOnlineOrderList.gvMaster.GetRowCellValue(vSelectRowIndex, "DocumentNo").ToString

                Next

                ' Picks how many steps remain to COLLECTED and the first status to send: NEW gives
                ' 2 (send PROCESSING, then READYCOLLECT), PROCESSING gives 1 (send READYCOLLECT),
                ' READYCOLLECT gives 0. In all three cases sOrderStatus ends as COLLECTED; any
                ' other status gives 0 and keeps its value.
                Select Case sOrderStatus
                    Case SmartOnlineOrderList.OrderStatusList.[NEW].ToString

                        cnt = 2
                        sOrderStatus = SmartOnlineOrderList.OrderStatusList.PROCESSING.ToString

                    Case SmartOnlineOrderList.OrderStatusList.PROCESSING.ToString

                        cnt = 1
                        sOrderStatus = SmartOnlineOrderList.OrderStatusList.READYCOLLECT.ToString

                    Case SmartOnlineOrderList.OrderStatusList.READYCOLLECT.ToString

                        cnt = 0
                        sOrderStatus = SmartOnlineOrderList.OrderStatusList.COLLECTED.ToString

                    Case Else

                        cnt = 0

                End Select

                ' Trace for NEW: pass 1 sends PROCESSING and moves to READYCOLLECT; pass 2 sends
                ' READYCOLLECT and moves to COLLECTED. COLLECTED itself is never sent here.
                For i = 1 To cnt

                    ' The document number is passed in both document arguments and the pin is
                    ' still empty; a failure shows the returned message (if any) and leaves at
                    ' once, so no later step is sent.
                    If Me.SmartOnlineOrderList.DoUpdateOrderStatus(sErrorMessage, sSolvadexID, sOrderStatus, sDocNo, sDocNo, sPinNumber) = False Then

                        If String.IsNullOrEmpty(sErrorMessage) = False Then
                            MessageBox.Show(sErrorMessage, "Payment", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        End If
                        Exit Sub
                    End If

                    ' Advances to the next status in the chain so the next pass sends it and,
                    ' after the last pass, sOrderStatus reads COLLECTED.
                    Select Case sOrderStatus

                        Case SmartOnlineOrderList.OrderStatusList.[NEW].ToString
                            sOrderStatus = SmartOnlineOrderList.OrderStatusList.PROCESSING.ToString

                        Case SmartOnlineOrderList.OrderStatusList.PROCESSING.ToString
                            sOrderStatus = SmartOnlineOrderList.OrderStatusList.READYCOLLECT.ToString

                        Case SmartOnlineOrderList.OrderStatusList.READYCOLLECT.ToString
                            sOrderStatus = SmartOnlineOrderList.OrderStatusList.COLLECTED.ToString

                    End Select

                Next

                ' The pin popup opens only once the order has reached the COLLECTED stage; an
                ' empty pin returns silently to the refresh below.
                If Me.SmartOnlineOrderList.bsMaster.Count > 0 And sOrderStatus = SmartOnlineOrderList.OrderStatusList.COLLECTED.ToString Then

                    formOnlineOrderPinPopup.ShowDialog()
                    sPinNumber = formOnlineOrderPinPopup.PinNumber

                    If String.IsNullOrEmpty(sPinNumber) = False Then

                        ' The pin is checked against the order before anything is loaded into
                        ' sales; on rejection the returned message is shown and no payment starts.
                        If Me.SmartOnlineOrderList.DoPreValidatePinNo(sErrorMessage, sSolvadexID, sPinNumber) Then

                            ' Order ID and status for the payment form come from the focused row,
                            ' not from the selected-row loop above.
                            frmPayment.sOrderID = Me.SmartOnlineOrderList.gvMaster.GetRowCellValue(Me.SmartOnlineOrderList.gvMaster.FocusedRowHandle, "SolvaDexOrderID").ToString
                            frmPayment.sOrderStatus = Me.SmartOnlineOrderList.gvMaster.GetRowCellValue(Me.SmartOnlineOrderList.gvMaster.FocusedRowHandle, "OrderStatus").ToString
                            frmPayment.sPinNumber = sPinNumber
                            ' Tells the sales side that it was entered to take payment for this
                            ' order.
                            DefaultSetting.sGoToSalesType = "PAYMENT"

                            GoToSales()
                            'Make Payment
                            If fSalesLoaded Then
                                ' Payment starts only when GoToSales loaded the document; access
                                ' denial or a load error leaves fSalesLoaded False.
                                frmMain.btnPayment_Click(sender, e)
                            End If
                        Else

                            MessageBox.Show(sErrorMessage, "Validate Pin Number", MessageBoxButtons.OK, MessageBoxIcon.Information)
                        End If
                    End If

                Else

                    MessageBox.Show("Pin number is incorrect, please re-key in pin number.", "Update Order Status", MessageBoxButtons.OK, MessageBoxIcon.Information)
                End If

                ' Reloads the list and restarts the countdown after every path through the Else
                ' branch that did not exit early.
                DoRefreshData()

            End If

        Catch ex As Exception

            ' Any exception from the grid reads, updates or payment lands here, and the refresh
            ' timer stays stopped.
            MessageBox.Show(ex.Message, "Payment", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    ''' <summary>
    ''' Loads the current online order into frmMain's cash-sale master and detail tables, stamps the
    ''' cashier and salesperson, and, when the card feature is on, tries to attach a card member. It
    ''' sets fSalesLoaded to True only after all of these succeed.
    ''' </summary>
    Private Sub GoToSales()

        ' Cleared first so a denied access check, an empty list or an exception all report "not
        ' loaded" to the caller.
        fSalesLoaded = False

        If (Me.SmartOnlineOrderList.bsMaster.Count > 0) Then

            ' The method returns without loading the order if the user lacks this access right,
            ' and the caller then does not go on to payment.
            If FuncLib.CheckUserAccess("10075") = False Then Exit Sub

            Try

                Dim InmValue As String
                Dim dtCard As DataTable
                Dim sSalesPerson As String
                Dim mRow, mRowOri As DataRow

                ' Uses the binding source's current row, which is not necessarily the grid's
                ' selected row.
                mRow = DirectCast(Me.SmartOnlineOrderList.bsMaster.Current, DataRowView).Row
                frmMain.AcCSMTableAdapter.Fill(frmMain.FNBDataSet.AcCSM, mRow("DocumentNo").ToString)
                frmMain.AcCSDTableAdapter.Fill(frmMain.FNBDataSet.AcCSD, mRow("DocumentNo").ToString)

                ' The salesperson is read from the online order now, before the main form's row is
                ' fetched, and written to it below.
                sSalesPerson = mRow("SalesPerson").ToString

                ' After the two Fill calls, the current row of frmMain.BSAccsm is the loaded
                ' master record that is edited below and passed to the card check.
                mRowOri = DirectCast(frmMain.BSAccsm.Current, DataRowView).Row

                'Check Is InCard Member
                If frmMain.btnIncardCustomer.Visible = True Then 'If Incard Enable

                    'Retrieve Email from Remark
                    dtCard = FuncLib.OpenSql("Select Remark from ROCashSaleMasterLog where HoldBillNo = " & FuncLib.stQuotedStr(mRow("documentno").ToString))
                    ' No log row for this hold bill means no email to look up, so the card check
                    ' is skipped.
                    If dtCard.Rows.Count <> 0 Then
                        ' CStr on a DBNull Remark throws; the exception ends up in the Catch below
                        ' and the order is not marked as loaded.
                        InmValue = CStr(dtCard.Rows(0).Item("Remark"))
                        CheckIsInCardMember(mRowOri, InmValue)
                    End If 'dtCard ' check record greater than '0'
                End If 'If incard Enable

                ' BeginEdit and EndEdit commit both fields together to the bound row.
                mRowOri.BeginEdit()
                mRowOri("Cashier") = frmLogin.sCashier
                mRowOri("SalesPerson") = sSalesPerson
                mRowOri.EndEdit()

                frmMain.ChangeGridRowColor()

                ' fSalesLoaded is set only after every step above has finished without throwing.
                frmMain.BSAccsD.MoveFirst() 'release the datalock on the grid, set grid to the first item
                fSalesLoaded = True

            Catch ex As Exception

                ' The error is reported through CatchError instead of rethrown, so callers see
                ' only fSalesLoaded still False.
                CatchError(50054, "Error Retrieve Online Order", ex.Message)
            End Try
        End If

    End Sub

    ''' <summary>
    ''' Sequence: stop the countdown, run the stored procedure, reload and recount the list, then
    ''' restart the countdown from its full length.
    ''' </summary>
    Private Sub DoRefreshData()

        Try
            TimerRefresh.Stop()

            ' The procedure runs before LoadData so the reloaded list reflects whatever it changed
            ' in the database.
            ExecSQLNonQuery("Exec dbo.pfUpdateDocumentDataSolvaDex")

            Me.SmartOnlineOrderList.LoadData()
            Me.SmartOnlineOrderList.DoCountItem()

            SetTimerStart()

        Catch ex As Exception

            ' On failure the timer is stopped and disabled, so auto-refresh stays off until
            ' SetTimerStart runs again or the Start Timer button is used.
            TimerRefresh.Stop()
            TimerRefresh.Enabled = False

            MessageBox.Show(ex.Message, "Refresh", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    ''' <summary>
    ''' Walks each selected row forward one status at a time until it reaches destinateStatus,
    ''' sending each step through DoUpdateOrderStatus. When the target is COLLECTED, it then opens
    ''' payment for the order.
    ''' </summary>
    Private Sub UpdateOrderStatus(destinateStatus As String)

        Dim sErrorMessage As String = ""
        Dim sOrderStatus As String = ""
        Dim sCollectPinNo As String = ""
        Dim cnt As Integer = 0

        ' COLLECTED, REJECTED and NOTCOLLECT each act on one order only; other targets may be
        ' applied to several selected rows in one pass.
        If Me.SmartOnlineOrderList.gvMaster.SelectedRowsCount > 1 And (destinateStatus = SmartOnlineOrderList.OrderStatusList.COLLECTED.ToString Or destinateStatus = SmartOnlineOrderList.OrderStatusList.REJECTED.ToString Or destinateStatus = SmartOnlineOrderList.OrderStatusList.NOTCOLLECT.ToString) Then

            MessageBox.Show("Please select one document only to proceed payment or reject.", "Update Order Status", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If

        Dim fSelectRowIndexes() As Integer = Me.SmartOnlineOrderList.gvMaster.GetSelectedRows()
        For i = 0 To fSelectRowIndexes.Length - 1

            Dim vSelectRowIndex As Integer = fSelectRowIndexes(i)

            sOrderStatus = Me.SmartOnlineOrderList.gvMaster.GetRowCellValue(vSelectRowIndex, "OrderStatus").ToString

            ' Same first-step table as the Payment button, except READYCOLLECT gets one pass here;
            ' for that row the loop below leaves at once because the status is already COLLECTED.
            Select Case sOrderStatus
                Case SmartOnlineOrderList.OrderStatusList.[NEW].ToString

                    cnt = 2
                    sOrderStatus = SmartOnlineOrderList.OrderStatusList.PROCESSING.ToString

                Case SmartOnlineOrderList.OrderStatusList.PROCESSING.ToString

                    cnt = 1
                    sOrderStatus = SmartOnlineOrderList.OrderStatusList.READYCOLLECT.ToString

                Case SmartOnlineOrderList.OrderStatusList.READYCOLLECT.ToString

                    cnt = 1
                    sOrderStatus = SmartOnlineOrderList.OrderStatusList.COLLECTED.ToString

                Case Else

                    cnt = 0

            End Select

            ' For reject and not-collect, the single update sends the target status directly, then
            ' the equality check below ends the loop; a row whose status matched no case (cnt 0)
            ' gets no update.
            If destinateStatus = SmartOnlineOrderList.OrderStatusList.REJECTED.ToString Or destinateStatus = SmartOnlineOrderList.OrderStatusList.NOTCOLLECT.ToString Then

                sOrderStatus = destinateStatus
            End If

            ' Trace from NEW to READYCOLLECT: pass 1 sends PROCESSING, which is not the target,
            ' and advances; pass 2 sends READYCOLLECT, which matches, and exits. From NEW to
            ' COLLECTED, both passes run and sOrderStatus ends as COLLECTED.
            For j = 1 To cnt

                ' COLLECTED is never sent from here; reaching it only marks the order for payment
                ' below.
                If sOrderStatus = SmartOnlineOrderList.OrderStatusList.COLLECTED.ToString Then

                    Exit For
                End If

                ' The order ID and document number are read from the grid row on every pass, and
                ' the pin argument stays empty.
                If Me.SmartOnlineOrderList.DoUpdateOrderStatus(sErrorMessage, Me.SmartOnlineOrderList.gvMaster.GetRowCellValue(vSelectRowIndex, "SolvaDexOrderID").ToString, sOrderStatus, Me.SmartOnlineOrderList.gvMaster.GetRowCellValue(vSelectRowIndex, "DocumentNo").ToString, Me.SmartOnlineOrderList.gvMaster.GetRowCellValue(vSelectRowIndex, "DocumentNo").ToString, sCollectPinNo) = False Then

                    If String.IsNullOrEmpty(sErrorMessage.ToString) = False Then

                        MessageBox.Show("Below document is fail to update status. " & vbCrLf & sErrorMessage.ToString, "Update Order Status", MessageBoxButtons.OK, MessageBoxIcon.Information)

                    Else
                        MessageBox.Show("Order Status update successful.", "Update Order Status", MessageBoxButtons.OK, MessageBoxIcon.Information)

                    End If

                    ' A failed step stops all remaining rows and skips the refresh at the end; the
                    ' caller restarts the timer.
                    Exit Sub
                End If

                ' Stops once the status just sent equals the target, so a target earlier in the
                ' chain is not passed.
                If sOrderStatus = destinateStatus Then

                    Exit For
                End If

                Select Case sOrderStatus

                    Case SmartOnlineOrderList.OrderStatusList.[NEW].ToString
                        sOrderStatus = SmartOnlineOrderList.OrderStatusList.PROCESSING.ToString

                    Case SmartOnlineOrderList.OrderStatusList.PROCESSING.ToString
                        sOrderStatus = SmartOnlineOrderList.OrderStatusList.READYCOLLECT.ToString

                    Case SmartOnlineOrderList.OrderStatusList.READYCOLLECT.ToString
                        sOrderStatus = SmartOnlineOrderList.OrderStatusList.COLLECTED.ToString

                End Select
            Next
        Next

        ' sOrderStatus holds the value left by the last selected row. Payment opens only when the
        ' target is COLLECTED, for which the check above has already limited the selection to one row.
        If Me.SmartOnlineOrderList.bsMaster.Count > 0 And sOrderStatus = SmartOnlineOrderList.OrderStatusList.COLLECTED.ToString And destinateStatus = SmartOnlineOrderList.OrderStatusList.COLLECTED.ToString Then

            ' As on the Payment button, the values for the payment form come from the focused row.
            frmPayment.sOrderID = Me.SmartOnlineOrderList.gvMaster.GetRowCellValue(Me.SmartOnlineOrderList.gvMaster.FocusedRowHandle, "SolvaDexOrderID").ToString
            frmPayment.sOrderStatus = Me.SmartOnlineOrderList.gvMaster.GetRowCellValue(Me.SmartOnlineOrderList.gvMaster.FocusedRowHandle, "OrderStatus").ToString
            DefaultSetting.sGoToSalesType = "PAYMENT"

            GoToSales()
            If fSalesLoaded Then
                ' This path starts payment through the main form's button click, while
                ' btnPayment_Click calls the handler directly.
                frmMain.btnPayment.PerformClick()
            End If

        End If

        ' Refreshes after all rows are processed, including targets that never lead to payment.
        DoRefreshData()

    End Sub

    ''' <summary>
    ''' Raised by the order list when its selection changes; orders already in a final status
    ''' (COLLECTED, REJECTED, NOTCOLLECT) cannot be updated or paid.
    ''' </summary>
    Private Sub SelectedItemChanged() Handles SmartOnlineOrderList.SelectedItemChanged

        If Me.SmartOnlineOrderList.OrderStatus = SmartOnlineOrderList.OrderStatusList.COLLECTED.ToString Or Me.SmartOnlineOrderList.OrderStatus = SmartOnlineOrderList.OrderStatusList.REJECTED.ToString Or Me.SmartOnlineOrderList.OrderStatus = SmartOnlineOrderList.OrderStatusList.NOTCOLLECT.ToString Then

            btnUpdateStatus.Enabled = False
            btnPayment.Enabled = False
        Else

            btnUpdateStatus.Enabled = True
            btnPayment.Enabled = True
        End If

    End Sub

    ''' <summary>
    ''' Looks up the card member for the email through the online card service when a session
    ''' exists, and otherwise in the local card table. On a valid match it writes the card number,
    ''' name and credit balance into mRow, then reruns the main form's promotions.
    ''' </summary>
    Private Sub CheckIsInCardMember(ByVal mRow As DataRow, ByVal sEmail As String)

        Try

            Dim AcManager As New SmartIncardManager 'InCard Reg
            Dim Temp As String

            ' An empty session code means no login yet, so one is attempted once; if it is still
            ' empty afterwards, the local lookup is used.
            If frmMain.NewSmartInCard.SesCode = "" Then
                frmMain.dtStampTerminalInfo.Clear()
                frmMain.dtStampTerminalInfo = AcManager.DoLogin(frmMain.NewSmartInCard)
            End If

            If frmMain.NewSmartInCard.SesCode <> "" Then 'Network Online

                ' Searches by email only; an empty reply goes to the card process form instead of
                ' being deserialized.
                Temp = AcManager.MemberSearch("", sEmail, "", 0, Nothing)
                If Temp <> "" Then

                    Dim memberDetail As SmartIncardManager.INCardMember
                    memberDetail = Newtonsoft.Json.JsonConvert.DeserializeObject(Of SmartIncardManager.INCardMember)(Temp)

                    ' Any other reply status leaves the row unchanged but still reaches the
                    ' promotion call below.
                    If memberDetail.Status = "COMPLETE" Then

                        'CheckCard Status
                        If CDec(memberDetail.TotalCard) = 1 Then 'if only 1 card.
                            ' An inactive card is accepted only when PreActiveCard is not "0".
                            If memberDetail.CardMember(0).Status <> "Active" Then
                                If memberDetail.CardMember(0).PreActiveCard = "0" Then
                                    ShowWaitDialog("This Card Is Not Active", True, "")
                                    Exit Sub
                                End If
                            End If

                            ' The expiry is compared with today's date at midnight, so a card that
                            ' expires today still passes.
                            If CDate(memberDetail.CardMember(0).Expiry) < Now.Date Then
                                ShowWaitDialog("This Card - " + memberDetail.CardMember(0).CardNumber + "  Already Expired.", True, "")
                                Exit Sub
                            End If

                        ElseIf CDec(memberDetail.TotalCard) > 1 Then
                            ' Several cards under one email are refused rather than picking one.
                            ShowWaitDialog("More than 1 same email account (" & sEmail & ") exists please verify it.", True, "")
                            Exit Sub
                        End If

                        'Stamp InCard Info
                        ShowWaitDialog("Valid Card Member :" + memberDetail.CardMember(0).Name, True, "")

                        mRow("InCardNo") = memberDetail.CardMember(0).CardNumber
                        mRow("InCardName") = memberDetail.CardMember(0).Name
                        mRow("IncardOpenCreditBalance") = memberDetail.CardMember(0).CreditBal
                        ' CardId and CustomerName are copied from the fields just set, so they
                        ' always match the card number and name.
                        mRow("CardId") = mRow("InCardNo")
                        mRow("CustomerName") = mRow("InCardName")

                        frmMain.NewSmartInCard.CardNo = CStr(mRow("InCardNo"))

                        ' The card is also written to the local member table, with the service's
                        ' details, so the local lookup can find it later.
                        If mRow("InCardNo") <> "" Then
                            'Insert Into Acmember
                            frmMain.NewSmartInCard.InCardInsertMemberRecord(CStr(mRow("InCardNo")), CStr(mRow("InCardName")), memberDetail.CardMember(0).IDNo,
                                                                       CDate(memberDetail.CardMember(0).Expiry), memberDetail.CardMember(0).CardPackageID,
                                                                       memberDetail.CardMember(0).MemberLvl, memberDetail.CardMember(0).PriceLvl,
                                                                       memberDetail.CardMember(0).CardType,
                                                                       memberDetail.CardMember(0).StampEn, memberDetail.CardMember(0).Addr1,
                                                                       memberDetail.CardMember(0).Addr2, memberDetail.CardMember(0).Poskod,
                                                                       memberDetail.CardMember(0).City, memberDetail.CardMember(0).State,
                                                                       memberDetail.CardMember(0).RegDate, memberDetail.CardMember(0).Mobile,
                                                                       memberDetail.CardMember(0).HomeNo, memberDetail.CardMember(0).MAPEn,
                                                                       memberDetail.CardMember(0).LastName, memberDetail.CardMember(0).Salutation)

                        End If

                    End If

                Else

                    frmIncardProcess.Show()
                    frmIncardProcess.lblfunction.Text = "Customer"
                    frmIncardProcess.ProcessJsonResult(Temp)
                    Application.DoEvents()

                End If
                'Checking Online/Offline Status
            Else
                SearchLocalMember(sEmail)
            End If
            ' The early returns above leave the method inside Try, so they skip this promotion
            ' call and the cursor reset below.
            frmMain.POSPromotion(False, True)

        Catch ex As Exception
            CatchError(99002, "Error  Process Error", ex.Message)
        End Try

        Me.Cursor = Cursors.Default

    End Sub

    ''' <summary>
    ''' Offline fallback: searches the local card table for the email and stamps the main form's
    ''' current sale row only when exactly one active, unexpired card matches. No match leaves the
    ''' row unchanged without a message.
    ''' </summary>
    Private Sub SearchLocalMember(ByVal sEmail As String)

        Dim dt As New DataTable
        Dim mRowOri As DataRow

        mRowOri = DirectCast(frmMain.BSAccsm.Current, DataRowView).Row

        'Retrieve the Details.
        dt = FuncLib.OpenSql("Select Code as CardNumber,Name,ExpireDate as Expiry,ICNo as IDNo,Case When Active = 'Y' then 'Active' else 'InActive' End as Status from AcCard Where IsINCard = 'Y' and email = " & FuncLib.stQuotedStr(sEmail))
        If dt.Rows.Count = 0 Then
        Else
            If dt.Rows.Count = 1 Then 'only if there is 1 record to proceed
                If dt.Rows(0).Item("Status") <> "Active" Then
                    ShowWaitDialog("This Card Is Not Active", True, "")
                    Exit Sub
                End If

                If dt.Rows(0).Item("Expiry") < Now.Date Then
                    ShowWaitDialog("This Card Already Expired", True, "")
                    Exit Sub
                End If

                mRowOri.Item("InCardNo") = dt.Rows(0).Item("CardNumber")
                mRowOri.Item("InCardName") = dt.Rows(0).Item("Name")
                ' The local table has no credit balance, so the opening credit balance is set to
                ' 0.
                mRowOri.Item("IncardOpenCreditBalance") = 0
                mRowOri.Item("CardId") = mRowOri.Item("InCardNo")
                mRowOri.Item("CustomerName") = mRowOri.Item("InCardName")

                frmMain.NewSmartInCard.CardNo = CStr(mRowOri.Item("InCardNo"))

            ElseIf dt.Rows.Count > 1 Then
                'Inform User
                ShowWaitDialog("More than 1 same email account (" & sEmail & ") exists please verify it.", True, "")

            End If
        End If

    End Sub

    ''' <summary>
    ''' Returns True at the first selected document that has a detail line with a null or empty
    ''' StockID, after showing which document; returns False when none has one or nothing is
    ''' selected.
    ''' </summary>
    Private Function ValidateDocumentHasDataIssue() As Boolean

        Dim fSelectRowIndexes() As Integer = Me.SmartOnlineOrderList.gvMaster.GetSelectedRows()
        For i = 0 To fSelectRowIndexes.Length - 1

            Dim vSelectRowIndex As Integer = fSelectRowIndexes(i)

            ' IsNull(StockID,'') makes the query treat a NULL stock ID the same as an empty one.
            Dim dt As DataTable = FuncLib.OpenSql("Select * from AcCSD where DocumentNo=" & FuncLib.stQuotedStr(Me.SmartOnlineOrderList.gvMaster.GetRowCellValue(vSelectRowIndex, "DocumentNo").ToString) & " and IsNull(StockID,'')='' ")
            If dt.Rows.Count > 0 Then
                MessageBox.Show("Process Abort!" & vbCrLf & "Blank Stock ID found for Document " & Me.SmartOnlineOrderList.gvMaster.GetRowCellValue(vSelectRowIndex, "DocumentNo").ToString & vbCrLf & "Please try download Stock Item from backend and press button [Refresh] later.", "Update Order Status Checking", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Return True
            End If
        Next

        Return False

    End Function

    Private Sub TimerDisplayDateTIm_Tick(sender As Object, e As EventArgs) Handles TimerDisplayDateTIm.Tick
        lblDateTime.Text = Date.Now.ToString
    End Sub

    ''' <summary>
    ''' Counts down one second per tick and shows the remaining time on the auto-refresh button; at
    ''' zero it refreshes, and DoRefreshData resets the countdown through SetTimerStart.
    ''' </summary>
    Private Sub TimerRefresh_Tick(sender As Object, e As EventArgs) Handles TimerRefresh.Tick

        If fTimeLeft.TotalSeconds > 0 Then
            fTimeLeft = fTimeLeft.Subtract(TimeSpan.FromSeconds(1))
            btnAutoRefresh.Text = "Refresh In " + fTimeLeft.ToString
        Else
            DoRefreshData()
        End If

    End Sub

    Dim fTimeLeft As TimeSpan
    Dim sTimeFormat As String
    ''' <summary>
    ''' Converts the configured refresh interval into fTimeLeft using the configured unit; with
    ''' value 5 and unit Minutes the countdown starts at 00:05:00. An unrecognized unit leaves
    ''' fTimeLeft as it was.
    ''' </summary>
    Private Sub SetTimerSetting()

        sTimeFormat = DefaultSetting.sSolvaDexAutoRefreshTimeFormat

        Select Case DefaultSetting.sSolvaDexAutoRefreshTimeFormat
            Case SmartOnlineOrderList.AutoRefreshTimeFormatList.Seconds.ToString
                fTimeLeft = TimeSpan.FromSeconds(DefaultSetting.fSolvaDexAutoRefreshIn)
            Case SmartOnlineOrderList.AutoRefreshTimeFormatList.Minutes.ToString
                fTimeLeft = TimeSpan.FromMinutes(DefaultSetting.fSolvaDexAutoRefreshIn)
            Case SmartOnlineOrderList.AutoRefreshTimeFormatList.Hours.ToString
                fTimeLeft = TimeSpan.FromHours(DefaultSetting.fSolvaDexAutoRefreshIn)
        End Select

    End Sub

    ''' <summary>
    ''' Shows either the auto-refresh button or the manual refresh button according to the setting,
    ''' and restarts the countdown from its full length whenever auto-refresh is on.
    ''' </summary>
    Private Sub SetTimerStart()

        If DefaultSetting.sSolvaDexIsAutoRefresh = "Y" Then

            btnWaitRefresh.Visible = False
            btnAutoRefresh.Visible = True

            TimerRefresh.Enabled = True
            SetTimerSetting()

            TimerRefresh.Start()
        Else
            btnWaitRefresh.Visible = True
            btnAutoRefresh.Visible = False

            TimerRefresh.Enabled = False
            TimerRefresh.Stop()

        End If

    End Sub

    Private Sub btnStopTimer_Click(sender As Object, e As EventArgs) Handles btnStopTimer.Click

        ' Pauses the countdown without resetting fTimeLeft, so Start Timer resumes from the
        ' remaining time.
        TimerRefresh.Stop()

    End Sub

    Private Sub btnStartTimer_Click(sender As Object, e As EventArgs) Handles btnStartTimer.Click

        ' Start also sets Enabled, so this resumes the countdown even after a failed refresh
        ' disabled the timer.
        TimerRefresh.Start()

    End Sub

End Class
