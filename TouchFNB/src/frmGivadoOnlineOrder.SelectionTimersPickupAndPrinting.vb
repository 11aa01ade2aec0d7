' Handles the online order screen: it authenticates against the Givado API on load, enables or
' disables the action buttons to match the selected order, counts down to automatic refreshes,
' runs the driver pickup flow, matches card members by email, checks for blank stock IDs and opens
' the order reports. DoGetGivadoAuthentication sets bIsGivadoAuthenticationSuccess,
' DisableProcessButton clears it, and SelectedItemChanged reads it to decide whether buttons may
' be re-enabled. SetTimerSetting loads fTimeLeft and TimerRefresh_Tick counts it down. The driver
' pickup and report handlers stop TimerRefresh while they work and call ResumeTimerRefresh
' afterwards.
Imports System.Data.SqlClient
Imports DevExpress.XtraGrid.Views.BandedGrid
Imports DevExpress.XtraBars
Imports DevExpress.XtraGrid.Columns
Imports System.Drawing
Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports System.Text
Imports Newtonsoft.Json
Imports System.Net

Partial Public Class frmGivadoOnlineOrder
    Inherits System.Windows.Forms.Form

    'SolvaDex Givado API

    ''' <summary>
    ''' Enables the action buttons for the selected order's vendor, type and status. In SOLVADEX
    ''' mode nothing is re-enabled after a failed authentication, so the buttons keep the state
    ''' DisableProcessButton left.
    ''' </summary>
    Private Sub SelectedItemChanged() Handles SmartGivadoOnlineOrderList.SelectedItemChanged
        ' Any multi-row selection left in the grid is dropped each time the selected order
        ' changes, so code that later calls GetSelectedRows starts from a fresh selection.
        SmartGivadoOnlineOrderList.gvMaster.ClearSelection()
        ' Only the SOLVADEX vendor depends on authentication and touches the driver pickup and
        ' payment buttons here. Any other vendor value falls to the Else branch, which sets only
        ' the adjust and update status buttons.
        If DefaultSetting.sSolvaDexVendor = "SOLVADEX" Then 'SOLVADEX
            If bIsGivadoAuthenticationSuccess Then
                'Adjust Item
                If SmartGivadoOnlineOrderList.OrderStatus = SmartGivadoOnlineOrderList.TileBarItemOption_SelfPickup.Processing.ToString Then
                    ' The Processing name from the SelfPickup enum is compared for every order
                    ' type, so an order of any type is adjustable only while its status string
                    ' equals that name.
                    btnAdjustItem.Enabled = True
                Else
                    btnAdjustItem.Enabled = False
                End If

                'Update Status
                If SmartGivadoOnlineOrderList.OrderType = SmartGivadoOnlineOrderList.OrderTypeOption.SelfPickup.ToString Then
                    'Self Pickup
                    If SmartGivadoOnlineOrderList.OrderStatus = SmartGivadoOnlineOrderList.TileBarItemOption_SelfPickup.Delivered.ToString Or
                            SmartGivadoOnlineOrderList.OrderStatus = SmartGivadoOnlineOrderList.TileBarItemOption_SelfPickup.Cancelled.ToString Then
                        ' A self pickup order in Delivered or Cancelled has no further status to
                        ' move to, so update status is locked. Any other status leaves it open.
                        btnUpdateStatus.Enabled = False
                    Else
                        btnUpdateStatus.Enabled = True
                    End If

                    'Not Allowed to proceed Driver Pickup
                    btnDriverPickup.Enabled = False
                    btnPayment.Enabled = False

                ElseIf SmartGivadoOnlineOrderList.OrderType = SmartGivadoOnlineOrderList.OrderTypeOption.ExpressDelivery.ToString Then
                    'Expres Delivery
                    If DefaultSetting.sIsEnableSolvaDexDeliveryApp = "Y" Then
                        ' With the delivery app on, update status locks from ReadyToShip onward,
                        ' and the order leaves ReadyToShip through the driver pickup button. For
                        ' example, a ReadyToShip order gets update status off and driver pickup
                        ' on.
                        If SmartGivadoOnlineOrderList.OrderStatus = SmartGivadoOnlineOrderList.TileBarItemOption_Delivery.ReadyToShip.ToString Or
                                SmartGivadoOnlineOrderList.OrderStatus = SmartGivadoOnlineOrderList.TileBarItemOption_Delivery.Shipping.ToString Or
                                SmartGivadoOnlineOrderList.OrderStatus = SmartGivadoOnlineOrderList.TileBarItemOption_Delivery.Delivered.ToString Or
                                SmartGivadoOnlineOrderList.OrderStatus = SmartGivadoOnlineOrderList.TileBarItemOption_Delivery.Cancelled.ToString Then
                            btnUpdateStatus.Enabled = False
                        Else
                            btnUpdateStatus.Enabled = True
                        End If
                        'Allowed to proceed Driver Pickup
                        btnDriverPickup.Enabled = True
                    Else
                        ' Without the delivery app, ReadyToShip can still be moved by hand.
                        ' Shipping, Delivered, UnDelivered and Cancelled lock the button, and
                        ' driver pickup stays off.
                        If SmartGivadoOnlineOrderList.OrderStatus = SmartGivadoOnlineOrderList.TileBarItemOption_Delivery.Shipping.ToString Or
                                SmartGivadoOnlineOrderList.OrderStatus = SmartGivadoOnlineOrderList.TileBarItemOption_Delivery.Delivered.ToString Or
                                SmartGivadoOnlineOrderList.OrderStatus = SmartGivadoOnlineOrderList.TileBarItemOption_Delivery.UnDelivered.ToString Or
                                SmartGivadoOnlineOrderList.OrderStatus = SmartGivadoOnlineOrderList.TileBarItemOption_Delivery.Cancelled.ToString Then
                            btnUpdateStatus.Enabled = False
                        Else
                            btnUpdateStatus.Enabled = True
                        End If
                        'Not Allowed to proceed Driver Pickup
                        btnDriverPickup.Enabled = False
                    End If

                    ' Payment stays disabled for delivery orders here, and the Load handler also
                    ' hides the button.
                    btnPayment.Enabled = False
                End If
            End If
        Else
            'Adjust Item
            If SmartGivadoOnlineOrderList.OrderStatus = SmartGivadoOnlineOrderList.TileBarItemOption_SelfPickup.Processing.ToString Then
                btnAdjustItem.Enabled = True
            Else
                btnAdjustItem.Enabled = False
            End If

            ' For other vendors only update status follows the order type. Driver pickup is not
            ' touched here because Load hides it for these vendors.
            If SmartGivadoOnlineOrderList.OrderType = SmartGivadoOnlineOrderList.OrderTypeOption.SelfPickup.ToString Then
                'Self Pickup
                If SmartGivadoOnlineOrderList.OrderStatus = SmartGivadoOnlineOrderList.TileBarItemOption_SelfPickup.Delivered.ToString Or
                        SmartGivadoOnlineOrderList.OrderStatus = SmartGivadoOnlineOrderList.TileBarItemOption_SelfPickup.Cancelled.ToString Then
                    btnUpdateStatus.Enabled = False
                Else
                    btnUpdateStatus.Enabled = True
                End If
            ElseIf SmartGivadoOnlineOrderList.OrderType = SmartGivadoOnlineOrderList.OrderTypeOption.ExpressDelivery.ToString Then
                ' In this branch express delivery orders are compared against the SelfPickup
                ' enum's Delivered and Cancelled names, the same as self pickup orders.
                If SmartGivadoOnlineOrderList.OrderStatus = SmartGivadoOnlineOrderList.TileBarItemOption_SelfPickup.Delivered.ToString Or
                        SmartGivadoOnlineOrderList.OrderStatus = SmartGivadoOnlineOrderList.TileBarItemOption_SelfPickup.Cancelled.ToString Then
                    btnUpdateStatus.Enabled = False
                Else
                    btnUpdateStatus.Enabled = True
                End If
            End If
        End If

    End Sub

    ''' <summary>
    ''' Fills the card fields of mRow from the member service result for sEmail. It logs in first
    ''' when there is no session code. If there is still no session after that, it falls back to
    ''' SearchLocalMember. The cursor is reset after every path, including the early Exit Sub lines,
    ''' because it sits outside the Try.
    ''' </summary>
    Private Sub CheckIsInCardMember(mRow As DataRow, sEmail As String)
        Try
            Dim InCardManager As New SmartIncardManager
            ' An empty SesCode means no session. DoLogin replaces dtStampTerminalInfo and is
            ' expected to set SesCode, which the next check reads again.
            If frmMain.NewSmartInCard.SesCode = "" Then
                frmMain.dtStampTerminalInfo.Clear()

                frmMain.dtStampTerminalInfo = InCardManager.DoLogin(frmMain.NewSmartInCard)
            End If
            If frmMain.NewSmartInCard.SesCode <> "" Then
                Dim JasonString, sName As String
                ' Only the email argument is used for the search, so the match depends entirely on
                ' the email held by the member service.
                JasonString = InCardManager.MemberSearch("", sEmail, "", 0, Nothing)
                ' An empty response skips parsing and shows frmIncardProcess with that empty
                ' result instead.
                If JasonString <> "" Then
                    Dim ResultObj As SmartIncardManager.INCardMember
                    ResultObj = JsonConvert.DeserializeObject(Of SmartIncardManager.INCardMember)(JasonString)
                    ' Any status other than COMPLETE leaves mRow unchanged and shows no message.
                    If ResultObj.Status = "COMPLETE" Then
                        ' With exactly one card, an inactive card is still accepted when
                        ' PreActiveCard is not "0". For example, Status "Inactive" with
                        ' PreActiveCard "1" goes on to the expiry check.
                        If ResultObj.TotalCard = 1 Then
                            If ResultObj.CardMember(0).Status <> "Active" Then
                                If ResultObj.CardMember(0).PreActiveCard = "0" Then
                                    ShowWaitDialog("This Card Is Not Active", True, "")

                                    Exit Sub
                                End If
                            End If

                            ' Expiry is compared with today's date, so a card that expires today
                            ' is still accepted.
                            If ResultObj.CardMember(0).Expiry < Now.Date Then
                                ShowWaitDialog("This Card - " & ResultObj.CardMember(0).CardNumber & "  Already Expired.", True, "")

                                Exit Sub
                            End If
                        ElseIf ResultObj.TotalCard > 1 Then
                            ' Two or more cards on the same email abort without writing anything
                            ' to mRow.
                            ShowWaitDialog("More than 1 same email account (" & sEmail & ") exists please verify it.", True, "")

                            Exit Sub
                        End If
                        ' CardId and CustomerName are copied from the row's own InCardNo and
                        ' InCardName, so the card fields must be written first.
                        mRow("InCardNo") = ResultObj.CardMember(0).CardNumber
                        mRow("InCardName") = ResultObj.CardMember(0).Name
                        mRow("IncardOpenCreditBalance") = ResultObj.CardMember(0).CreditBal
                        mRow("CardId") = mRow("InCardNo")
                        mRow("CustomerName") = mRow("InCardName")
                        frmMain.NewSmartInCard.CardNo = CStr(mRow("InCardNo"))

                        ' A non-empty card number also stores the member's details through
                        ' InCardInsertMemberRecord, using the fields returned for the first card.
                        If mRow("InCardNo") <> "" Then
                            frmMain.NewSmartInCard.InCardInsertMemberRecord(mRow("InCardNo"), mRow("InCardName"), ResultObj.CardMember(0).IDNo, ResultObj.CardMember(0).Expiry, ResultObj.CardMember(0).CardPackageID, ResultObj.CardMember(0).MemberLvl, ResultObj.CardMember(0).PriceLvl, ResultObj.CardMember(0).CardType, ResultObj.CardMember(0).StampEn, ResultObj.CardMember(0).Addr1, ResultObj.CardMember(0).Addr2, ResultObj.CardMember(0).Poskod, ResultObj.CardMember(0).City, ResultObj.CardMember(0).State, ResultObj.CardMember(0).RegDate, ResultObj.CardMember(0).Mobile, ResultObj.CardMember(0).HomeNo, ResultObj.CardMember(0).MAPEn, ResultObj.CardMember(0).LastName, ResultObj.CardMember(0).Salutation)
                        End If
                    End If
                Else
                    frmIncardProcess.Show()
                    frmIncardProcess.lblfunction.Text = "Customer"
                    frmIncardProcess.ProcessJsonResult(JasonString)
                    Application.DoEvents()
                End If
            Else
                ' A failed login still lets an email match be found in the local AcCard table.
                SearchLocalMember(sEmail)
            End If
        Catch ex As Exception
            ' Any failure, including a bad JSON result, is reported under code 99002, and the
            ' cursor reset after the Try still runs.
            CatchError(99002, "Error  Process Error", ex.Message)
        End Try
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Matches sEmail against local cards flagged IsINCard='Y'. It writes to the current row of
    ''' frmMain.BSAccsm rather than a row passed in. The query turns Active='Y' into "Active" so the
    ''' status check reads the same as for the member service.
    ''' </summary>
    Private Sub SearchLocalMember(sEmail As String)
        Dim dt As New DataTable
        Dim mRow As DataRow
        mRow = CType(frmMain.BSAccsm.Current, DataRowView).Row
        dt = OpenSql("Select Code as CardNumber,Name,ExpireDate as Expiry,ICNo as IDNo,Case When Active = 'Y' then 'Active' else 'InActive' End as Status from AcCard Where IsINCard = 'Y' and email = " & stQuotedStr(sEmail))
        ' No match returns silently and leaves the row as it was.
        If dt.Rows.Count = 0 Then Exit Sub
        If dt.Rows.Count = 1 Then

            If dt.Rows(0)("Status") <> "Active" Then
                ShowWaitDialog("This Card Is Not Active", True, "")

                Exit Sub
            End If

            ' As in the member service path, a card expiring today passes and only earlier dates
            ' are rejected.
            If dt.Rows(0)("Expiry") < Now.Date Then
                ShowWaitDialog("This Card Already Expired", True, "")

                Exit Sub
            End If
            mRow("InCardNo") = dt.Rows(0)("CardNumber")
            mRow("InCardName") = dt.Rows(0)("Name")
            ' The local query returns no credit balance, so the opening credit balance is set to
            ' zero.
            mRow("IncardOpenCreditBalance") = 0
            mRow("CardId") = mRow("InCardNo")
            mRow("CustomerName") = mRow("InCardName")
            frmMain.NewSmartInCard.CardNo = CStr(mRow("InCardNo"))
        Else
            ' Two or more local cards with one email abort with a message, as in the member
            ' service path.
            ShowWaitDialog("More than 1 same email account (" & sEmail & ") exists please verify it.", True, "")

            Exit Sub
        End If
    End Sub


    ''' <summary>
    ''' Returns True at the first selected order with any AcCSD line whose StockID is NULL or empty,
    ''' after showing which SolvaDexOrderID is affected. It returns False when no rows are selected.
    ''' For example, with orders A and B selected and B having a blank line, A passes, B shows the
    ''' message and the result is True.
    ''' </summary>
    Private Function ValidateDocumentHasDataIssue() As Boolean

        Dim dt As DataTable
        Dim arr As Integer()
        arr = SmartGivadoOnlineOrderList.gvMaster.GetSelectedRows()
        For Each element In arr
            ' IsNull(StockID,'')='' catches both NULL and empty-string stock IDs in a single
            ' condition.
            dt = OpenSql("Select * from AcCSD where DocumentNo=" & stQuotedStr(SmartGivadoOnlineOrderList.gvMaster.GetRowCellValue(element, "DocumentNo").ToString()) & " and IsNull(StockID,'')='' ")

            If dt.Rows.Count > 0 Then
                MessageBox.Show("Process Abort!" & vbNewLine & "Blank Stock ID found for Document " & SmartGivadoOnlineOrderList.gvMaster.GetRowCellValue(element, "SolvaDexOrderID").ToString() & vbNewLine & "Please try download Stock Item from backend and press button [Refresh] later.", "Update Order Status Checking", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Return True
            End If
        Next
        Return False

    End Function

#Region "Timer"
    Private Sub TimerDisplayDateTIm_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TimerDisplayDateTIm.Tick
        ' Shows the current local date and time in the default format on each tick.
        lblDateTime.Text = Date.Now.ToString
    End Sub

    ''' <summary>
    ''' Each tick takes one second off fTimeLeft, whatever the timer's interval is. For example,
    ''' with 5 seconds the label runs from 00:00:04 down to 00:00:00 over five ticks, and the sixth
    ''' tick refreshes.
    ''' </summary>
    Private Sub TimerRefresh_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TimerRefresh.Tick
        If fTimeLeft.TotalSeconds > 0 Then
            ' subtract one second from time left 
            fTimeLeft = fTimeLeft.Subtract(TimeSpan.FromSeconds(1))
            Me.btnAutoRefresh.Text = "Refresh In " & fTimeLeft.ToString
        Else
            ' After the refresh the countdown is reloaded from settings, so each cycle starts
            ' again at the full period.
            DoRefreshData()
            SetTimerSetting()
        End If
    End Sub

    ''' <summary>
    ''' Converts fSolvaDexAutoRefreshIn into a TimeSpan using the configured unit. For example,
    ''' Minutes with a value of 2 gives 00:02:00, which is 120 ticks. Only the Seconds, Minutes and
    ''' Hours names are handled.
    ''' </summary>
    Private Sub SetTimerSetting()
        sTimeFormat = DefaultSetting.sSolvaDexAutoRefreshTimeFormat
        Select Case sTimeFormat

            Case SmartGivadoOnlineOrderList.AutoRefreshTimeFormatList.Seconds.ToString
                fTimeLeft = TimeSpan.FromSeconds(DefaultSetting.fSolvaDexAutoRefreshIn)
            Case SmartGivadoOnlineOrderList.AutoRefreshTimeFormatList.Minutes.ToString
                fTimeLeft = TimeSpan.FromMinutes(DefaultSetting.fSolvaDexAutoRefreshIn)
            Case SmartGivadoOnlineOrderList.AutoRefreshTimeFormatList.Hours.ToString
                fTimeLeft = TimeSpan.FromHours(DefaultSetting.fSolvaDexAutoRefreshIn)
        End Select
    End Sub

    Private Sub SetTimerStart()
        ' Auto refresh on shows the countdown button and starts the timer from a fresh period. Off
        ' shows the wait button and halts the timer.
        If DefaultSetting.sSolvaDexIsAutoRefresh = "Y" Then
            Me.btnWaitRefresh.Visible = False
            Me.btnAutoRefresh.Visible = True

            Me.TimerRefresh.Enabled = True

            SetTimerSetting()

            ' start the timer 
            Me.TimerRefresh.Start()
        Else
            Me.btnWaitRefresh.Visible = True
            Me.btnAutoRefresh.Visible = False
            Me.TimerRefresh.Enabled = False
            Me.TimerRefresh.Stop()
        End If
    End Sub
    Private Sub btnStopTimer_Click(sender As Object, e As EventArgs) Handles btnStopTimer.Click
        ' Both timers stop together, and btnStartTimer_Click starts both again, even when auto
        ' refresh is off in settings.
        Me.TimerCheckSelectedRow.Stop()
        Me.TimerRefresh.Stop()
    End Sub

    Private Sub btnStartTimer_Click(sender As Object, e As EventArgs) Handles btnStartTimer.Click
        Me.TimerCheckSelectedRow.Start()
        Me.TimerRefresh.Start()
    End Sub
#End Region

#Region "Givado Authentication - Global"
    Private Sub frmGivadoOnlineOrder_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Authentication runs before the visibility changes, so a failure has already disabled the
        ' process buttons when Load continues.
        DoGetGivadoAuthentication(GivadoApiUrl.BASE_API_URL, GivadoAPIKey)

        'PAYMENT BUTTON ARE NOT TO USE IN THIS FORM!
        btnPayment.Visible = False
        ' The shipped-out and undelivered tiles appear only for SOLVADEX with the delivery app on.
        ' Other vendors hide only the undelivered tile and leave the shipped-out tile as designed.
        If DefaultSetting.sSolvaDexVendor = "SOLVADEX" Then
            If DefaultSetting.sIsEnableSolvaDexDeliveryApp = "Y" Then
                btnDriverPickup.Visible = True
                CType(SmartGivadoOnlineOrderList.TileBarItemD4ShippedOut, DevExpress.XtraEditors.TileItem).Visible = True
                CType(SmartGivadoOnlineOrderList.TileBarItemD6UnDelivered, DevExpress.XtraEditors.TileItem).Visible = True
            Else
                btnDriverPickup.Visible = False
                CType(SmartGivadoOnlineOrderList.TileBarItemD4ShippedOut, DevExpress.XtraEditors.TileItem).Visible = False
                CType(SmartGivadoOnlineOrderList.TileBarItemD6UnDelivered, DevExpress.XtraEditors.TileItem).Visible = False
            End If
        Else
            btnDriverPickup.Visible = False
            CType(SmartGivadoOnlineOrderList.TileBarItemD6UnDelivered, DevExpress.XtraEditors.TileItem).Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Asks the API for an access token. THIRDPARTY, or a setup where both the URL and the key are
    ''' empty, skips the call. A missing result disables the process buttons. A result stores the
    ''' token and sets the success flag that SelectedItemChanged checks.
    ''' </summary>
    Private Sub DoGetGivadoAuthentication(baseApiUrl As String, sAPIKey As String)
        Dim objAPI As New GivadoAPIManager(baseApiUrl)
        Dim objAuthenticate As POST_ApiAuthentication_Result = Nothing

        Dim sExceptionMessage As String = ""

        Try
            ' Both the URL and the key must be empty to skip the call; if only one is empty, the
            ' request is still made.
            If DefaultSetting.sSolvaDexVendor = "THIRDPARTY" Or (String.IsNullOrEmpty(baseApiUrl) And String.IsNullOrEmpty(sAPIKey)) Then

            Else
                objAuthenticate = objAPI.GetAPIAuthentication(sAPIKey)
            End If

        Catch ex As WebException
            'Specify which API problem
            Dim exGivado As GivadoException = GivadoException.GetInstance()
            ' After a web error objAuthenticate stays Nothing, so the check below also runs and,
            ' for SOLVADEX, shows its warning again.
            sExceptionMessage = exGivado.HandleExceptionMessage(ex)
            MessageBox.Show(sExceptionMessage, "Givado Authentication Error.", MessageBoxButtons.OK, MessageBoxIcon.Error)

            MessageBox.Show("You might not able to process the online orders now!" & vbNewLine & "Please re-open the screen or try again later.", "Givado Authentication Error.", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            DisableProcessButton()

        End Try


        If objAuthenticate Is Nothing Then
            If DefaultSetting.sSolvaDexVendor = "SOLVADEX" Then
                MessageBox.Show("You might not able to process the online orders now!" & vbNewLine & "Please re-open the screen or try again later.", "Givado Authentication Error.", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)

            End If

            DisableProcessButton()
            ' THIRDPARTY never gets a token, so update status is turned back on here after
            ' DisableProcessButton has turned it off.
            If DefaultSetting.sSolvaDexVendor = "THIRDPARTY" Then
                btnUpdateStatus.Enabled = True
            End If

        Else
            ' The access_token from the response data is kept in GivadoAPIAccessToken.
            GivadoAPIAccessToken = objAuthenticate.data.access_token.ToString
            bIsGivadoAuthenticationSuccess = True
        End If

    End Sub

    ''' <summary>
    ''' Clearing the flag also stops SelectedItemChanged from re-enabling buttons while the vendor
    ''' is SOLVADEX.
    ''' </summary>
    Private Sub DisableProcessButton()
        btnPayment.Enabled = False
        btnUpdateStatus.Enabled = False
        btnDriverPickup.Enabled = False
        bIsGivadoAuthenticationSuccess = False
    End Sub

    ''' <summary>
    ''' Stops the auto refresh first so a reload cannot replace the grid rows while the driver
    ''' dialog, payment and status update are in progress. The timer is started again whenever the
    ''' handler ends, if auto refresh is on.
    ''' </summary>
    Private Sub btnDriverPickup_Click(sender As Object, e As EventArgs) Handles btnDriverPickup.Click
        ' The flag stays True for the whole flow. Every exit path clears it before
        ' ResumeTimerRefresh.
        bIsUserActionInProgress = True

        Me.TimerRefresh.Stop()

        Dim sDocumentNo As String
        Dim bIsOnlineOrderPaymentComplete As Boolean
        Dim sDriverDeliveryRefNo As String = String.Empty
        Dim sb As New StringBuilder
        Dim sbDefaultSQL As New StringBuilder

        'Getting Driver Driver Delivery No
        Dim frmGivadoDeliveryPickup As New frmGivadoOnlineOrderDeliveryPickup
        frmGivadoDeliveryPickup.ShowDialog()
        ' The reference number is read whatever the dialog result is, but it is only used when the
        ' result is OK. Otherwise the handler goes straight to clearing the flag and resuming the
        ' timer.
        sDriverDeliveryRefNo = frmGivadoDeliveryPickup.DriverDeliveryOrderNo

        If frmGivadoDeliveryPickup.DialogResult = Windows.Forms.DialogResult.OK Then

            Dim iOrderNoOrderCount As Integer = 0
            Dim iTotalOrder As Integer = 0

            'Check Delivery Order No Is existed 
            iOrderNoOrderCount = CInt(Me.SmartGivadoOnlineOrderList.FNBDataSet.Tables("AcCSMOnlineOrder").Compute("COUNT(OrderStatus)", "DeliveryType='" & SmartGivadoOnlineOrderList.OrderTypeOption.ExpressDelivery.ToString & "' And DeliveryOrderNo='" & sDriverDeliveryRefNo & "'"))

            ' The counts come from the in-memory AcCSMOnlineOrder table through DataTable.Compute,
            ' not from the database. The reference number is placed in quotes inside the filter.
            ' No express delivery order with that number aborts the flow.
            If iOrderNoOrderCount = 0 Then
                sb.Clear()
                sb.AppendLine("Delivery Order No " & sDriverDeliveryRefNo & " Not Found!")
                sb.AppendLine("Not Allowed to proceed!")
                FuncLib.ShowTrxWarningDialog(sb.ToString, True)
                bIsUserActionInProgress = False
                ResumeTimerRefresh()
                Exit Sub
            Else
                ' One order with this reference already in Shipping blocks the whole batch. For
                ' example, if three orders share DO1 and one is Shipping, the flow stops even
                ' though two are ReadyToShip.
                iOrderNoOrderCount = CInt(Me.SmartGivadoOnlineOrderList.FNBDataSet.Tables("AcCSMOnlineOrder").Compute("COUNT(OrderStatus)", "DeliveryType='" & SmartGivadoOnlineOrderList.OrderTypeOption.ExpressDelivery.ToString & "' And OrderStatus='" & SmartGivadoOnlineOrderList.TileBarItemOption_Delivery.Shipping.ToString & "' And DeliveryOrderNo='" & sDriverDeliveryRefNo & "'"))
                If iOrderNoOrderCount > 0 Then
                    sb.Clear()
                    sb.AppendLine("Delivery Order " & sDriverDeliveryRefNo & " is already in previous Shipping!")
                    sb.AppendLine("Not Allowed to proceed!")
                    FuncLib.ShowTrxWarningDialog(sb.ToString, True)
                    bIsUserActionInProgress = False
                    ResumeTimerRefresh()
                    Exit Sub
                End If
            End If

            ' Only ReadyToShip orders with this reference are counted, and the total appears in
            ' the final message.
            iTotalOrder = CInt(Me.SmartGivadoOnlineOrderList.FNBDataSet.Tables("AcCSMOnlineOrder").Compute("COUNT(OrderStatus)", "DeliveryType='" & SmartGivadoOnlineOrderList.OrderTypeOption.ExpressDelivery.ToString & "' And OrderStatus='" & SmartGivadoOnlineOrderList.TileBarItemOption_Delivery.ReadyToShip.ToString & "'And DeliveryOrderNo='" & sDriverDeliveryRefNo & "'"))

            'Get Ready To Ship Records
            CType(SmartGivadoOnlineOrderList.TileBarItemD3ReadyToShip, DevExpress.XtraEditors.TileItem).PerformItemClick()

            'Get All Ready to Ship Delivery Express Records 
            CType(SmartGivadoOnlineOrderList.TileBarItemD1All, DevExpress.XtraEditors.TileItem).PerformItemClick()

            'Filter Data Based on DriverDeliveryRefNo
            SmartGivadoOnlineOrderList.DoFilterOrderByDeliveryOrderNo(sDriverDeliveryRefNo)

            'Select All
            SmartGivadoOnlineOrderList.gvMaster.SelectAll()

            ' The tile clicks, the filter by reference and SelectAll happen first, so the selected
            ' rows read here are the rows the grid shows after filtering. sb is reused to collect
            ' their document numbers.
            sb.Clear()
            Dim arr As Integer()
            arr = SmartGivadoOnlineOrderList.gvMaster.GetSelectedRows()
            For Each iRowHandle As Integer In arr
                sDocumentNo = SmartGivadoOnlineOrderList.gvMaster.GetRowCellValue(iRowHandle, "DocumentNo").ToString
                sb.AppendLine(sDocumentNo)

                ' An unpaid (COD) order must be paid first. The status compare is case-insensitive
                ' against the UNPAID name, and every other value passes straight through.
                If SmartGivadoOnlineOrderList.gvMaster.GetRowCellValue(iRowHandle, "SolvaDexPaymentStatus").ToString.ToUpper = SolvaDexPaymentStatus.UNPAID.ToString Then

                    FuncLib.ShowTrxDialog(String.Format("This online order {0} is COD!" & vbNewLine & "Please complete payment before proceed Driver Pickup Collection.", sDocumentNo), True)
                    'Check User Access Right
                    If FuncLib.CheckUserAccess("10013") = False Then
                        bIsUserActionInProgress = False
                        ResumeTimerRefresh()
                        Exit Sub
                    End If
                    'Process Payment
                    frmPayment.bIsOnlineOrderDocument = True
                    ' Payment runs on frmMain only if the sales document loaded. If it did not
                    ' load, the completion flag stays False and the batch aborts below.
                    GoToSales(sDocumentNo)
                    If bIsSalesLoaded Then frmMain.btnPayment_Click(frmMain.btnPayment, EventArgs.Empty)

                    'After completed payment updateonline order status
                    If frmMain.bIsOnlineOrderPaymentComplete = True Then
                        frmPayment.bIsOnlineOrderDocument = False
                        frmMain.bIsOnlineOrderPaymentComplete = False
                        bIsOnlineOrderPaymentComplete = True
                        ' sbDefaultSQL keeps growing across the loop, and each completed payment
                        ' executes the whole builder. For example, the second paid order runs both
                        ' UPDATE statements, and each one sets the same PAID value.
                        sbDefaultSQL.AppendLine("UPDATE AcCSM SET SolvaDexPaymentStatus = 'PAID' WHERE DocumentNo = " & stQuotedStr(sDocumentNo) & " ")
                        If Not String.IsNullOrEmpty(sbDefaultSQL.ToString()) Then
                            FuncLib.ExecSQL(sbDefaultSQL.ToString)
                        End If
                    Else
                        'Payment is not completed
                        frmPayment.bIsOnlineOrderDocument = False
                        frmMain.bIsOnlineOrderPaymentComplete = False
                        ' One uncompleted payment stops the batch before any status change, so no
                        ' order with this reference moves to Shipping.
                        bIsOnlineOrderPaymentComplete = False 'PAYMENT IS NOT COMPLETED! Driver Pickup IS NOT ALLOWED!
                        FuncLib.ShowTrxWarningDialog(String.Format("PAYMENT is NOT COMPLETED! " & vbNewLine & "Delivery Order {0} Pickup IS NOT ALLOWED!", sDriverDeliveryRefNo), True)
                        bIsUserActionInProgress = False
                        ResumeTimerRefresh()
                        Exit Sub
                    End If
                End If

            Next

            ' This is reached only when every selected order was paid already or was paid in the
            ' loop above.
            UpdateOrderStatus_Delivery(SmartGivadoOnlineOrderList.TileBarItemOption_Delivery.Shipping.ToString)

            ' The total is the ReadyToShip count taken before the payment loop, followed by the
            ' collected document numbers.
            FuncLib.ShowTrxMemoDialog("Delivery Order " & sDriverDeliveryRefNo & " is now ready for Driver Pickup." & "(Total Order:" & iTotalOrder.ToString & ")" & vbNewLine & sb.ToString, True, False)
            DoRefreshData()
        End If

        bIsUserActionInProgress = False

        ResumeTimerRefresh()
    End Sub

    ''' <summary>
    ''' The countdown is not reset here, so fTimeLeft continues from the value it had when the timer
    ''' was stopped.
    ''' </summary>
    Private Sub ResumeTimerRefresh()
        If DefaultSetting.sSolvaDexIsAutoRefresh = "Y" Then
            Me.TimerRefresh.Start()
        End If
    End Sub

#End Region

#Region "Print SolvaDex Report"
    ''' <summary>
    ''' Each report action stops the auto refresh while the report is open and restarts it
    ''' afterwards when auto refresh is on. The second argument is 0 for preview, 1 for design and 2 for print.
    ''' </summary>
    Private Sub btnOrderList_Design_Click(sender As Object, e As EventArgs) Handles btnOrderList_Design.Click
        Me.TimerRefresh.Stop()
        ' The report key is ORDERLIST, PICKLIST or PICKLISTSUMM. The design, preview and print
        ' handlers for each key differ only in the mode number.
        S2GoOrder("ORDERLIST", 1)
        ResumeTimerRefresh()
    End Sub
    Private Sub btnOrderList_Preview_Click(sender As Object, e As EventArgs) Handles btnOrderList_Preview.Click
        Me.TimerRefresh.Stop()
        S2GoOrder("ORDERLIST", 0)
        ResumeTimerRefresh()
    End Sub
    Private Sub btnOrderList_Print_Click(sender As Object, e As EventArgs) Handles btnOrderList_Print.Click
        Me.TimerRefresh.Stop()
        S2GoOrder("ORDERLIST", 2)
        ResumeTimerRefresh()
    End Sub
    Private Sub btnPickingList_Design_Click(sender As Object, e As EventArgs) Handles btnPickingList_Design.Click
        Me.TimerRefresh.Stop()
        S2GoOrder("PICKLIST", 1)
        ResumeTimerRefresh()
    End Sub

    Private Sub btnPickingList_Preview_Click(sender As Object, e As EventArgs) Handles btnPickingList_Preview.Click
        Me.TimerRefresh.Stop()
        S2GoOrder("PICKLIST", 0)
        ResumeTimerRefresh()
    End Sub
    Private Sub btnPickingList_Print_Click(sender As Object, e As EventArgs) Handles btnPickingList_Print.Click
        Me.TimerRefresh.Stop()
        S2GoOrder("PICKLIST", 2)
        ResumeTimerRefresh()
    End Sub


    ''' <summary>
    ''' The picking summary buttons follow the same stop, report and resume pattern as the other
    ''' report buttons, with PICKLISTSUMM as the key.
    ''' </summary>
    Private Sub btnPrintPickingListSumm_Design_Click(sender As Object, e As EventArgs) Handles btnPrintPickingListSumm_Design.Click
        Me.TimerRefresh.Stop()
        S2GoOrder("PICKLISTSUMM", 1)
        ResumeTimerRefresh()
    End Sub

    Private Sub btnPrintPickingListSumm_Preview_Click(sender As Object, e As EventArgs) Handles btnPrintPickingListSumm_Preview.Click
        Me.TimerRefresh.Stop()
        S2GoOrder("PICKLISTSUMM", 0)
        ResumeTimerRefresh()
    End Sub
    Private Sub btnPrintPickingListSumm_Print_Click(sender As Object, e As EventArgs) Handles btnPrintPickingListSumm_Print.Click
        Me.TimerRefresh.Stop()
        S2GoOrder("PICKLISTSUMM", 2)
        ResumeTimerRefresh()
    End Sub
#End Region

End Class
