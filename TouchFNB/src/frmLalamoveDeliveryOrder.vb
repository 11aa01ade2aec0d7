' Lists delivery orders held in a dataset, keeps them in step with the Lalamove service, and lets
' the user create, reorder, cancel, refresh and print them. Clicking a status tile on
' SmartDeliveryOrderList fires two nested controllers in turn. One picks which action button is
' visible. The other swaps `_printButtonCommand`, which the print, preview and design buttons
' delegate to. Each refresh follows the same path: fetch the order detail from the service, write
' it to the local database, update the driver record, decide whether a slip must be auto-printed
' by comparing the old and new status, then reload the grid. A countdown timer repeats this for
' all in-progress rows, and the shared auto-print container's timer is paused while the form is
' open.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraBars.Navigation
Imports DevExpress.XtraGrid.Views.Base
Imports TouchFNB.SmartLalamoveAPI
Imports System.Text

Public Class frmLalamoveDeliveryOrder
    ''' <summary>
    ''' Column names in the master delivery-order rows. The primary key is read as a Guid, the order
    ''' reference and status as strings, all through the DataRow indexer.
    ''' </summary>
    Private Const DELIVERYORDER_M_PK As String = "AcLalamoveGUID"
    Private Const DELIVERYORDER_M_ORDEREF As String = "AcLalamoveDeliveryOrderMID"
    Private Const DELIVERYORDER_M_DELIVERYSTATUS As String = "DeliveryStatus"
    ''' <summary>
    ''' Set only by the overload constructor. When it is not blank, the Shown handler opens the
    ''' new-order dialog for this document instead of selecting the default tile.
    ''' </summary>
    Private _DeliveryOrderCreateWithDocumentNo As String = String.Empty
    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        Dim InitController = New LalamoveDeliveryOrder_TileBarItem_DeliveryEvent_Init_Controller(Me)
        InitController.Init_ToolBarItem_Click_ShowDeliveryAction_AddHandler()
        InitController.ShowCreateDeliveryOrderOnlyVisible()

        ' The field initializer has already set `_printButtonCommand` to a HidePrinterCommand, so
        ' the print dropdown starts hidden until a tile chooses a real command.
        _printButtonCommand.DoChangeButtonInterface()

        Dim PrinterInitController = New LalamoveDeliveryOrder_TileBarItemClick_Printer_Init_Controller(Me)
        PrinterInitController.Init_ToolBarItem_Click_ShowDeliveryAction_AddHandler()
        'LoadCustomTheme

        If Not DefaultSetting.sSysTheme = "Default" Then
            LoadCustomTheme()
        End If
    End Sub

    Sub LoadCustomTheme()
        Me.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.TopMainPanel)
    End Sub

    ''' <summary>
    ''' Creating new Lalamove order based on related DocumentNo (the order that placed from Touch) AFTER user clicked on "Pay".
    ''' </summary>
    ''' <param name="DeliveryOrderCreateWithDocumentNo"></param>
    Public Sub New(ByVal DeliveryOrderCreateWithDocumentNo As String)
        ' Runs the full parameterless setup first, so the document number is stored on a fully
        ' wired form and is read later in the Shown handler.
        Me.New()
        _DeliveryOrderCreateWithDocumentNo = DeliveryOrderCreateWithDocumentNo

    End Sub
    Private Sub frmLalamoveDeliveryOrder_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        ' With a document number, the create dialog opens straight away. Otherwise the
        ' assigning-driver tile is selected, and the print controller is called directly with that
        ' tile as sender, which installs the slip print command because ASSIGNING_DRIVER falls
        ' into its slip branch.
        If Not String.IsNullOrWhiteSpace(_DeliveryOrderCreateWithDocumentNo) Then
            Dim CreateNewOrder = New LalamoveDeliveryOrder_TileBarItem_DeliveryEvent_Init_Controller(Me)
            CreateNewOrder.CreateNewOrderByDocumentNo(_DeliveryOrderCreateWithDocumentNo)
        Else
            SmartDeliveryOrderList.TileBarItem_Clicks(SmartDeliveryOrderList.TileBarItemD1_ASSIGNING_DRIVER, New TileItemEventArgs)
            Dim PrinterInitController = New LalamoveDeliveryOrder_TileBarItemClick_Printer_Init_Controller(Me)
            PrinterInitController.ToolBarItem_ItemClick_Print_Event(SmartDeliveryOrderList.TileBarItemD1_ASSIGNING_DRIVER, Nothing)
        End If
        ' Runs after either branch, so rows still in progress are refreshed from the service each
        ' time the form is shown.
        LoadFromLalamoveServiceGetAllDeliveryOrder()

        ''Auto refresh time is different value for user to setting and store into database
        SetTimerStart()
        LalamoveAutoPrintContainer.GetInstance().StopRefreshTimer()
    End Sub


    ''' <summary>
    ''' Handles FormClosed. It disposes the refresh timer so no further ticks call the service,
    ''' resumes the shared auto-print timer, and disposes the form.
    ''' </summary>
    Private Sub frmLalamoveDeliveryOrder_Closing() Handles Me.FormClosed
        TimerRefresh.Dispose()
        LalamoveAutoPrintContainer.GetInstance().StartTimer()
        MyBase.Dispose()
    End Sub

    Private Sub form_Close() Handles Me.FormClosed
        ' A second FormClosed handler. It runs alongside the one above and hands control back to
        ' the main sales screen.
        frmMain.UndoNewSales()
    End Sub

    Private Sub btnClose_Click() Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub btnCreateDeliveryOrder_Click(sender As Object, e As EventArgs) Handles btnCreateDeliveryOrder.Click
        CreateDeliveryOrder()
    End Sub

    ''' <summary>
    ''' Opens a blank new-order dialog. The reload afterwards brings any saved order into the grid,
    ''' whether or not it succeeded.
    ''' </summary>
    Private Sub CreateDeliveryOrder()
        Dim form = New frmLalamoveNewDeliveryOrder()
        LalamoveShowDialogForm(form)
        ReloadDataFromDatabase()
    End Sub
    Private Sub btnPlaceQuotedPriceOrder_Click(sender As Object, e As EventArgs) Handles btnPlaceQuotedPriceOrder.Click
        ' GetFocusRow_GUID returns Guid.Empty when no row is focused, because `Return Nothing` on
        ' a Guid gives its default value. So with no selection the handler does nothing.
        Dim SelectedGuid = GetFocusRow_GUID()
        If SelectedGuid = Guid.Empty Then Return

        Dim form = New frmLalamoveNewDeliveryOrder(SelectedGuid, False)
        LalamoveShowDialogForm(form)
        ReloadDataFromDatabase()
    End Sub

    Private Sub btnReorderDelivery_Click() Handles btnReOrderDelivery.Click
        ' The focused GUID and status are passed as they are. With no focused row they are
        ' Guid.Empty and an empty string. Errors are reported rather than thrown, the Finally
        ' closes any wait dialog the controller opened, and the grid reloads in every case.
        Try
            Dim controller = New LalamoveReorderController()
            Dim SelectedGUID As Guid = GetFocusRow_GUID()
            Dim selectedStatus As String = GetFocusRow_Status()
            controller.ReorderDelivery(SelectedGUID, selectedStatus)
        Catch ex As Exception
            FuncLib.CatchError("97200", "Reorder Delivery encounter error. Unable to proceed. See detail for more information.", ex.ToString)
        Finally
            FuncLib.CloseWaitDialog(Me)
        End Try
        'Reload Database Listing
        ReloadDataFromDatabase()
    End Sub

    ''' <summary>
    ''' Escape closes the form. Ctrl+W runs the same refresh-selected path as the refresh button and
    ''' the context menu item. `e.Modifiers = Keys.Control` matches only Ctrl on its own, not
    ''' Ctrl+Shift+W.
    ''' </summary>
    Private Sub frm_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown

        Select Case e.KeyCode
            Case Keys.Escape
                Me.Close()

            Case Keys.W
                If e.Modifiers = Keys.Control Then
                    ' CatchError reports and swallows the exception, so CloseWaitDialog after the
                    ' Try still runs on failure.
                    FuncLib.ShowWaitDialog("Getting latest info for selected row...")
                    Try
                        GetLatestLalamoveDeliveryOrder_FocusRow_AndPrintIFOnGoing()
                    Catch ex As Exception
                        FuncLib.CatchError("97200", ex.Message, ex.ToString)
                    End Try
                    FuncLib.CloseWaitDialog(Me)
                End If
        End Select

    End Sub

    'Auto refresh
    '---------------

    Private Sub btnWaitRefresh_Click(sender As Object, e As EventArgs) Handles btnRefreshSelected.Click

        ' Same refresh-selected path as Ctrl+W and the context menu. Any exception is reported and
        ' the wait dialog is closed afterwards.
        FuncLib.ShowWaitDialog("Getting latest info for selected row...")
        Try
            GetLatestLalamoveDeliveryOrder_FocusRow_AndPrintIFOnGoing()
        Catch ex As Exception
            FuncLib.CatchError("97200", ex.Message, ex.ToString)
        End Try
        FuncLib.CloseWaitDialog(Me)

    End Sub

    Private Sub btn_RefreshAll_Click(sender As Object, e As EventArgs) Handles btn_RefreshAll.Click
        GetLatestAllDeliveryOrderFromLalamove()
    End Sub


    'TImer Setting
    '-----------------------
    Private Sub TimerDisplayDateTIm_Tick(sender As Object, e As EventArgs) Handles TimerDisplayDateTIm.Tick
        ' Drives only the clock label. It is unrelated to the auto-refresh countdown.
        lblDateTime.Text = DateTime.Now().ToString()
    End Sub
    Private Sub RefreshSelectedToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RefreshSelectedToolStripMenuItem.Click
        FuncLib.ShowWaitDialog("Getting latest info for selected row...")
        Try
            GetLatestLalamoveDeliveryOrder_FocusRow_AndPrintIFOnGoing()
        Catch ex As Exception
            FuncLib.CatchError("97200", ex.Message, ex.ToString)
        End Try
        FuncLib.CloseWaitDialog(Me)
    End Sub
    Private Sub RefreshAllToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RefreshAllToolStripMenuItem.Click
        GetLatestAllDeliveryOrderFromLalamove()
    End Sub


    ''' <summary>
    ''' Every modal dialog from this form goes through here so the refresh countdown is paused while
    ''' it is open. SetTimerStart afterwards re-reads the auto-refresh settings and restarts the
    ''' countdown from its full length. For a successful new-order dialog, the list jumps to the
    ''' tile matching the saved status and installs the matching print command. Any other status
    ''' leaves the current tile in place.
    ''' </summary>
    Public Function LalamoveShowDialogForm(frm As Form) As Form
        ' Form is a reference type, so this is the same form object, not a copy. The caller gets
        ' back the instance it passed in.
        Dim Clone_frm = frm

        Me.TimerRefresh.Stop()

        Clone_frm.ShowDialog()

        SetTimerStart()

        ' An exact type comparison, so a subclass of frmLalamoveNewDeliveryOrder would not take
        ' this branch.
        If Clone_frm.GetType() Is GetType(frmLalamoveNewDeliveryOrder) Then
            Dim newDeliveryOrderForm = CType(Clone_frm, frmLalamoveNewDeliveryOrder)

            If newDeliveryOrderForm.IsTransactionSuccess Then
                Dim DeliveryEventInitController = New LalamoveDeliveryOrder_TileBarItem_DeliveryEvent_Init_Controller(Me)
                Dim PrinterInitController = New LalamoveDeliveryOrder_TileBarItemClick_Printer_Init_Controller(Me)

                ' QUOTED selects the quoted tile, which installs the quotation print command.
                ' ASSIGNING_DRIVER selects the assigning-driver tile, which installs the slip
                ' command. Both show only the create button.
                Select Case newDeliveryOrderForm.SavedOrderStatus

                    Case LalamoveDeliveryStatusEnum.QUOTED
                        SmartDeliveryOrderList.TileBarItem_Clicks(SmartDeliveryOrderList.TileBarItem_QUOTED, Nothing)
                        DeliveryEventInitController.ShowCreateDeliveryOrderOnlyVisible()
                        PrinterInitController.ToolBarItem_ItemClick_Print_Event(SmartDeliveryOrderList.TileBarItem_QUOTED, Nothing)
                    Case LalamoveDeliveryStatusEnum.ASSIGNING_DRIVER
                        SmartDeliveryOrderList.TileBarItem_Clicks(SmartDeliveryOrderList.TileBarItemD1_ASSIGNING_DRIVER, Nothing)
                        DeliveryEventInitController.ShowCreateDeliveryOrderOnlyVisible()
                        PrinterInitController.ToolBarItem_ItemClick_Print_Event(SmartDeliveryOrderList.TileBarItemD1_ASSIGNING_DRIVER, Nothing)

                End Select

                ' Sets the focused row handle to -1, so the list switches with no row focused.
                CType(Me.SmartDeliveryOrderList.gvMaster, ColumnView).FocusedRowHandle = -1
            End If

        End If

        Return Clone_frm
    End Function

    ''' <summary>
    ''' Each tick takes one second off fTimeLeft and shows it. For example, with a 2 Minutes setting
    ''' the label reads "Refresh In 00:01:59" after the first tick. When the remaining time reaches
    ''' zero, the next tick stops the timer, refreshes every in-progress row, resets the countdown
    ''' to 00:02:00 and starts again.
    ''' </summary>
    Private Sub TimerRefresh_Tick() Handles TimerRefresh.Tick
        If fTimeLeft.TotalSeconds > 0 Then
            fTimeLeft = fTimeLeft.Subtract(TimeSpan.FromSeconds(1))
            btnAutoRefresh.Text = "Refresh In " & fTimeLeft.ToString

        Else
            TimerRefresh.Stop()
            LoadFromLalamoveServiceGetAllDeliveryOrder()
            SetTimerSetting()
            TimerRefresh.Start()

            'Timer will be disposed once the form close event is trigger
        End If
    End Sub
    ''' <summary>
    ''' Only the member names matter here. They are compared with the stored refresh-format setting
    ''' as strings, and the numeric values are never read.
    ''' </summary>
    Public Enum AutoRefreshTimeFormatList
        Seconds = 1
        Minutes = 2
        Hours = 3
    End Enum
    ''' <summary>
    ''' Time left until the next automatic refresh. SetTimerSetting fills it and each TimerRefresh
    ''' tick lowers it.
    ''' </summary>
    Private fTimeLeft As TimeSpan
    ''' <summary>
    ''' Turns the stored format and number into a TimeSpan. For example, "Hours" with 1 gives
    ''' 01:00:00, and "Seconds" with 30 gives 00:00:30. If the format matches no enum name,
    ''' fTimeLeft keeps its previous value. On the first call that is TimeSpan.Zero, so the next
    ''' tick refreshes straight away.
    ''' </summary>
    Private Sub SetTimerSetting()


        Dim _AutoRefreshTimeFormat As String = DefaultSetting.sHomeDeliveryAutoRefreshTimeFormat
        Dim _AutoRefreshTimeValue As Integer = DefaultSetting.fHomeDeliveryAutoRefreshIn

        Select Case _AutoRefreshTimeFormat

            Case AutoRefreshTimeFormatList.Seconds.ToString()
                fTimeLeft = TimeSpan.FromSeconds(_AutoRefreshTimeValue)
                Exit Select
            Case AutoRefreshTimeFormatList.Minutes.ToString()
                fTimeLeft = TimeSpan.FromMinutes(_AutoRefreshTimeValue)
                Exit Select
            Case AutoRefreshTimeFormatList.Hours.ToString()
                fTimeLeft = TimeSpan.FromHours(_AutoRefreshTimeValue)
                Exit Select

        End Select

    End Sub

    ''' <summary>
    ''' Opens the dropdown that holds the start, stop and timer-setting entries.
    ''' </summary>
    Private Sub btnAutoRefresh_Click() Handles btnAutoRefresh.Click
        btnAutoRefresh.ShowDropDown()
    End Sub


    ''' <summary>
    ''' Stops the countdown without resetting fTimeLeft.
    ''' </summary>
    Private Sub btnStopTimer_Click(sender As Object, e As EventArgs) Handles btnStopTimer.Click
        TimerRefresh.Stop()
        btnAutoRefresh.Text = "Manual Refresh."

    End Sub

    ''' <summary>
    ''' Restarts from a fresh full interval. This does not check the auto-refresh flag, so it starts
    ''' even when the setting is off.
    ''' </summary>
    Private Sub btnStartTimer_Click(sender As Object, e As EventArgs) Handles btnStartTimer.Click
        SetTimerSetting()
        TimerRefresh.Start()
    End Sub

    ''' <summary>
    ''' The settings saved by this dialog take effect through SetTimerStart, which re-reads the
    ''' auto-refresh flag, format and value.
    ''' </summary>
    Private Sub btn_TimerSetting_Click(sender As Object, e As EventArgs) Handles btn_TimerSetting.Click
        Dim timerSettingForm = New frmPopupLalamoveTimerSetting()

        LalamoveShowDialogForm(timerSettingForm)

        SetTimerStart()
    End Sub

    ''' <summary>
    ''' Only the exact value "Y" turns auto-refresh on and resets the countdown. Any other value
    ''' stops the timer and shows the manual label.
    ''' </summary>
    Private Sub SetTimerStart()
        If DefaultSetting.sHomeDeliveryIsAutoRefresh = "Y" Then
            TimerRefresh.Enabled = True
            SetTimerSetting()
            TimerRefresh.Start()
        Else
            TimerRefresh.Stop()
            TimerRefresh.Enabled = False
            btnAutoRefresh.Text = "Manual Refresh."
        End If
    End Sub

    ''' <summary>
    ''' Wraps the full service refresh with a wait dialog. Errors that escape it are reported
    ''' instead of propagated.
    ''' </summary>
    Private Sub GetLatestAllDeliveryOrderFromLalamove()
        FuncLib.ShowWaitDialog("Getting latest info...")
        Try
            LoadFromLalamoveServiceGetAllDeliveryOrder()
        Catch ex As Exception
            FuncLib.CatchError("97200", ex.Message, ex.ToString)
        End Try
        FuncLib.CloseWaitDialog(Me)

    End Sub


    ''' <summary>
    ''' Service updates are written to the database first. They appear in the grid only after this
    ''' reload.
    ''' </summary>
    Private Sub ReloadDataFromDatabase()
        SmartDeliveryOrderList.LoadLalamoveDataFromDatabase()
    End Sub

#Region "load from lalamove web service and update to database"

    ''' <summary>
    ''' Works from the rows already loaded in the grid's dataset, not from a fresh query. Only
    ''' ASSIGNING_DRIVER, ON_GOING and PICKED_UP rows are sent to the service. For each one, the
    ''' master row and driver are updated and the old-versus-new status decides whether to
    ''' auto-print a slip. An empty table or no matching rows returns early, without the reload at
    ''' the end.
    ''' </summary>
    Private Sub LoadFromLalamoveServiceGetAllDeliveryOrder()
        Dim dt As DataTable = SmartDeliveryOrderList.Lalamove_DataSet.AcvwLalmoveDeliveryOrderM

        If dt.Rows.Count <= 0 Then Return

        ' DataTable.Select filter syntax. Enum ToString gives the member names, producing a filter
        ' like `DeliveryStatus IN ('ASSIGNING_DRIVER','ON_GOING','PICKED_UP')`.
        Dim filterString = String.Format("DeliveryStatus IN ('{0}','{1}','{2}')", LalamoveDeliveryStatusEnum.ASSIGNING_DRIVER.ToString, LalamoveDeliveryStatusEnum.ON_GOING.ToString, LalamoveDeliveryStatusEnum.PICKED_UP.ToString)

        Dim dr = dt.Select(filterString)

        If dr.Length < 1 Then Return

        Dim docNo_WebExceptionDic = New Dictionary(Of String, AggregateException)

        For index = 0 To dr.Length - 1 Step 1
            Dim r As DataRow = dr(index)

            ' These reads are outside the Try. An exception here ends the loop and propagates to
            ' the caller, skipping the error summary and the reload.
            Dim PK As Guid = CType(r(DELIVERYORDER_M_PK), Guid)

            Dim OrderRef As String = CType(r(DELIVERYORDER_M_ORDEREF), String)

            ' Captured before UpdateDataIntoDB overwrites the row. The print check then compares
            ' the status the grid had with the status the service returns now.
            Dim CurrentStatus As String = r(DELIVERYORDER_M_DELIVERYSTATUS).ToString

            Dim showProgressDialogMsg As String = String.Format("Updating info for {0}, {1} of {2}", OrderRef, (index + 1).ToString, dr.Length.ToString)
            ' Updates the same wait dialog per row, for example "Updating info for X, 2 of 5".
            FuncLib.ShowWaitDialog(showProgressDialogMsg)

            Try
                Dim orderDetail = GetOrderDetailFromService(OrderRef)

                ' A failed fetch returns Nothing after its own error handling. That row is skipped
                ' and the loop goes on.
                If orderDetail Is Nothing Then Continue For

                UpdateDataIntoDB(PK, orderDetail)

                UpdateDriverIntoDB(OrderRef, orderDetail.data.driverId)

                Dim autoPrintHelper = New LalamoveAutoPrintSlipHelper()
                Dim isRequiredPrint As Boolean = autoPrintHelper.IsRequiredPrintDeliverySlip(OrderRef, CurrentStatus, orderDetail.data.status.ToString)

                If isRequiredPrint Then
                    PrintDeliverySlip(OrderRef)
                End If

            Catch exWebException As AggregateException
                ' AggregateExceptions that reach this point are collected by order reference and
                ' shown together after the loop. Other exceptions are reported at once, and the
                ' loop continues with the next row.
                docNo_WebExceptionDic.Add(OrderRef, exWebException)
            Catch ex As Exception
                FuncLib.CatchError("97200", "Error when trying to update order." & ex.GetType.ToString(), ex.ToString)
            End Try

        Next

        FuncLib.CloseWaitDialog(Me)

        ' Shows nothing when the dictionary is empty, so a clean pass ends straight in the reload.
        ShowMemoTrxDialogForWebException(docNo_WebExceptionDic)

        ReloadDataFromDatabase()
    End Sub

    ''' <summary>
    ''' Fetches the driver's details for this order and inserts or updates the local driver record.
    ''' When the lookup returns Nothing, nothing is written.
    ''' </summary>
    Private Sub UpdateDriverIntoDB(orderRef As String, driverId As String)

        Dim _controller = New LalamoveV3DriverController()

        Dim response = _controller.DoGetDriverDetail(orderRef, driverId)

        If response Is Nothing Then
            Return
        End If

        Dim driverDBParam = New Lalamove_AcLalamoveDriver_DBParam(driverId, response)
        LalamoveDBRepo.InsertNewUpdateExistLalamoveDriver(driverDBParam)
    End Sub

    ''' <summary>
    ''' There is no Try here, so a print failure propagates to the caller. In the refresh loop it is
    ''' caught per row.
    ''' </summary>
    Private Sub PrintDeliverySlip(orderRef As String)
        Dim PrintController = New LalamoveDeliveryOrderPrintSlip_Controller()

        FuncLib.ShowWaitDialog(String.Format("Printing Slip for {0}", orderRef))
        PrintController.PrintSlip(orderRef)
        FuncLib.CloseWaitDialog(Me)
    End Sub

    ''' <summary>
    ''' For each failed order, the first LalamoveAPIWebException in the flattened inner exceptions
    ''' supplies the service's error body. Entries without one, or without a parsed body, are
    ''' skipped, but the counter has already advanced, so numbering can have gaps. For example, with
    ''' three failures where the second has no API exception, the memo shows Error#1 and Error#3.
    ''' </summary>
    Private Sub ShowMemoTrxDialogForWebException(docNo_WebExceptionDic As Dictionary(Of String, AggregateException))
        If docNo_WebExceptionDic.Count <= 0 Then Return

        Dim LLogger = New LalamoveLogger()

        Dim errorString As StringBuilder = New StringBuilder("There are errors when trying to update list: ")
        Dim key As Integer = 0

        For Each itemInWebException As KeyValuePair(Of String, AggregateException) In docNo_WebExceptionDic
            key += 1

            Dim DODocumentNo As String = itemInWebException.Key
            Dim WebException As AggregateException = itemInWebException.Value

            Dim apiWebException As SmartLalamoveAPI.V3.LalamoveAPIWebException = Nothing
            For Each ex As Exception In WebException.Flatten().InnerExceptions
                If TypeOf (ex) Is SmartLalamoveAPI.V3.LalamoveAPIWebException Then
                    apiWebException = CType(ex, SmartLalamoveAPI.V3.LalamoveAPIWebException)
                    Exit For
                End If
            Next

            If apiWebException Is Nothing Then Continue For

            Dim lalamoveErrorPOCO As SmartLalamoveAPI.V3.POCO.LalamoveAPIErrorResponse = apiWebException.GetLalamoveErrorPOCO()

            If lalamoveErrorPOCO Is Nothing Then Continue For

            Dim errorDetail As String = String.Empty
            For Each ErrorItem In lalamoveErrorPOCO.errors
                ' All error items of one response are joined on one line with no separator between
                ' them.
                errorDetail += String.Format("id:{0} | Message:{1} | Detail: {2}", ErrorItem.id, ErrorItem.message, ErrorItem.detail)
            Next

            errorString.AppendLine(String.Format("Error#{0}, header message: {1}", key, lalamoveErrorPOCO.message))
            errorString.AppendLine(String.Format("{0}", errorDetail))
            errorString.AppendLine()

        Next

        FuncLib.CloseWaitDialog(Me.ParentForm)
        FuncLib.ShowTrxMemoDialog(errorString.ToString, True, True)

    End Sub

    ''' <summary>
    ''' Using Lalamove orderRef to query from API, get detail and Update into Local DB based on focusedrow order ref.
    ''' </summary>
    Private Sub GetLatestLalamoveDeliveryOrder_FocusRow_AndPrintIFOnGoing()
        ' Refreshes only the focused row. The status is read before the update, so the print check
        ' sees the change. The grid reloads at the end even though
        ' UpdateFocusRowFromLalamove_OrderRefNo has already reloaded it once.
        Dim SelectedGrid = SmartDeliveryOrderList.gvMaster

        Dim SelectedDataRow = SelectedGrid.GetFocusedDataRow()
        If SelectedDataRow Is Nothing Then

            Return
        End If
        Dim LalamoveOrderRef = GetFocusRow_OrderRefNo()

        Dim CurrentStatus As String = GetFocusRow_Status()

        ' Nothing comes back for a blank reference, a failed fetch, or a quoted row. In those
        ' cases nothing is printed and the method returns without the final reload.
        Dim orderDetail = UpdateFocusRowFromLalamove_OrderRefNo(LalamoveOrderRef)
        If orderDetail Is Nothing Then
            Return
        End If

        Dim autoPrintHelper = New LalamoveAutoPrintSlipHelper()

        Dim isRequiredPrint As Boolean = autoPrintHelper.IsRequiredPrintDeliverySlip(LalamoveOrderRef, CurrentStatus, orderDetail.data.status.ToString)

        If isRequiredPrint Then
            PrintDeliverySlip(LalamoveOrderRef)
        End If

        ReloadDataFromDatabase()
    End Sub

    ''' <summary>
    ''' Return POCO as Lalamove response after successfully lookup and update into database
    ''' </summary>
    ''' <param name="orderRefNo"></param>
    ''' <returns></returns>
    Private Function UpdateFocusRowFromLalamove_OrderRefNo(orderRefNo As String) As SmartLalamoveAPI.V3.POCO.GetOrderDetail_Response
        ' Rows not yet sent to the service have no order reference. The user is told so instead of
        ' a call being made.
        If String.IsNullOrWhiteSpace(orderRefNo) Then

            FuncLib.ShowWaitDialog("Order is not Lalamove Order yet. Nothing is selected Or missing Lalamove order id.", True)
            Return Nothing
        End If

        Dim OrderDetail = GetOrderDetailFromService(orderRefNo)

        If OrderDetail Is Nothing Then
            Return Nothing
        End If

        ' This check runs after the service call. QUOTED and QUOTED_PAID rows are still fetched,
        ' but their database rows and drivers are left untouched and Nothing is returned.
        Dim status As String = GetFocusRow_Status()
        If status.ToUpper.Equals("QUOTED") Or status.ToUpper.Equals("QUOTED_PAID") Then
            Return Nothing
        End If

        Dim SelectedGuid = GetFocusRow_GUID()
        ' Writes the service data against the focused row's primary key, then updates the driver
        ' and reloads the grid before returning the fetched detail.
        UpdateDataIntoDB(SelectedGuid, OrderDetail)

        UpdateDriverIntoDB(orderRefNo, OrderDetail.data.driverId)

        ReloadDataFromDatabase()

        Return OrderDetail
    End Function
    ''' <summary>
    ''' Returns an empty string when nothing is focused. DBNull's ToString also gives an empty
    ''' string, so a row without a reference reads as blank.
    ''' </summary>
    Private Function GetFocusRow_OrderRefNo() As String
        Dim SelectedGrid = SmartDeliveryOrderList.gvMaster

        Dim SelectedDataRow = SelectedGrid.GetFocusedDataRow()
        If SelectedDataRow Is Nothing Then

            Return String.Empty
        End If

        Return SelectedDataRow(DELIVERYORDER_M_ORDEREF).ToString
    End Function
    ''' <summary>
    ''' `Return Nothing` on a Guid gives Guid.Empty, which callers test for to mean no selection.
    ''' </summary>
    Private Function GetFocusRow_GUID() As Guid
        Dim SelectedGrid = SmartDeliveryOrderList.gvMaster

        Dim SelectedDataRow = SelectedGrid.GetFocusedDataRow()
        If SelectedDataRow Is Nothing Then
            Return Nothing
        End If

        Return CType(SelectedDataRow(DELIVERYORDER_M_PK), Guid)
    End Function
    ''' <summary>
    ''' Return String represent Delivery Status
    ''' </summary>
    ''' <returns></returns>
    Private Function GetFocusRow_Status() As String
        Dim SelectedGrid = SmartDeliveryOrderList.gvMaster

        Dim SelectedDataRow = SelectedGrid.GetFocusedDataRow()
        If SelectedDataRow Is Nothing Then
            Return String.Empty
        End If

        Return CType(SelectedDataRow(DELIVERYORDER_M_DELIVERYSTATUS), String)
    End Function
    Private Sub UpdateDataIntoDB(lalamoveGUID As Guid, orderDetail As SmartLalamoveAPI.V3.POCO.GetOrderDetail_Response)
        LalamoveDBRepo.UpdateOrderDetailIntoDB(lalamoveGUID, orderDetail)
    End Sub
    ''' <summary>
    ''' Opens the detail dialog for the focused row's key through LalamoveShowDialogForm, so the
    ''' refresh timer pauses. The grid reloads when the dialog closes.
    ''' </summary>
    Private Sub OpenFrmDeliveryOrderDetail()
        Dim SelectedGrid = SmartDeliveryOrderList.gvMaster

        Dim SelectedDataRow = SelectedGrid.GetFocusedDataRow()
        If SelectedDataRow Is Nothing Then
            Return
        End If

        Dim PK As Guid = CType(SelectedDataRow(DELIVERYORDER_M_PK), Guid)

        Dim frmDODetail As New frmLalamoveDeliveryOrderDetail(PK)

        LalamoveShowDialogForm(frmDODetail)

        ReloadDataFromDatabase()
    End Sub

    ''' <summary>
    ''' AggregateExceptions from the service call are handled by the shared handler, and Nothing is
    ''' returned. Any other exception propagates to the caller, where the refresh loop's general
    ''' Catch reports it.
    ''' </summary>
    Private Function GetOrderDetailFromService(orderRefNo As Object) As SmartLalamoveAPI.V3.POCO.GetOrderDetail_Response
        Dim orderDetail As SmartLalamoveAPI.V3.POCO.GetOrderDetail_Response = Nothing

        Try
            Dim LGD_Controller As New LalamoveV3GetDetailController
            orderDetail = LGD_Controller.GetOrderDetail(orderRefNo)
            Return orderDetail
        Catch ex As AggregateException
            LalamoveV3WebExceptionHandling.HandleAggregateException(ex, "Failed to get order detail.")
        End Try

        Return orderDetail
    End Function

#End Region
#Region "Print Function"

    ''' <summary>
    ''' The current print strategy. It starts as the hide command, and each tile click replaces it
    ''' through the printer controller. The print and preview handlers test its runtime type to
    ''' decide whether to refresh the row first.
    ''' </summary>
    Private _printButtonCommand As IPrinterCommand = New HidePrinterCommand(Me)

    ''' <summary>
    ''' With the slip command active, the focused row is first refreshed from the service so the
    ''' printed slip shows current data. A blank reference stops here. The key passed to DoPrint
    ''' depends on the command type. With the hide command it is empty and DoPrint does nothing.
    ''' </summary>
    Private Sub btn_PrintDOSlip_Click(sender As Object, e As EventArgs) Handles btn_PrintDOSlip.Click
        If _printButtonCommand.GetType Is GetType(LalamoveSlipPrinterCommand) Then
            Dim LalamoveOrderRef = GetFocusRow_OrderRefNo()
            If String.IsNullOrWhiteSpace(LalamoveOrderRef) Then
                FuncLib.ShowWaitDialog("No order selected.", True)
                Return
            End If

            Try

                FuncLib.ShowWaitDialog("Getting latest info for selected row...")
                Dim orderdetail = UpdateFocusRowFromLalamove_OrderRefNo(LalamoveOrderRef)

            Catch ex As Exception
                FuncLib.CatchError("97200", ex.Message, ex.ToString)
            Finally
                FuncLib.CloseWaitDialog(Me)
            End Try

        End If

        FuncLib.ShowWaitDialog("Printing...")

        Try

            Dim ID As String = GetDocumentKeyForPrintCommand()
            _printButtonCommand.DoPrint(ID)

        Catch ex As Exception
            FuncLib.CatchError("97200", ex.Message, ex.ToString)
        Finally
            FuncLib.CloseWaitDialog(Me)
        End Try

    End Sub
    ''' <summary>
    ''' Follows the same refresh-then-delegate steps as the print handler, but calls DoPreview.
    ''' </summary>
    Private Sub btn_PreviewDOSlip_Click(sender As Object, e As EventArgs) Handles btn_PreviewDOSlip.Click

        If _printButtonCommand.GetType Is GetType(LalamoveSlipPrinterCommand) Then
            Dim LalamoveOrderRef = GetFocusRow_OrderRefNo()
            If String.IsNullOrWhiteSpace(LalamoveOrderRef) Then
                FuncLib.ShowWaitDialog("No order selected.", True)
                Return
            End If

            Try

                FuncLib.ShowWaitDialog("Getting latest info for selected row...")
                Dim orderdetail = UpdateFocusRowFromLalamove_OrderRefNo(LalamoveOrderRef)

            Catch ex As Exception
                FuncLib.CatchError("97200", ex.Message, ex.ToString)
            Finally
                FuncLib.CloseWaitDialog(Me)
            End Try

        End If

        FuncLib.ShowWaitDialog("Previewing...")

        Try

            Dim ID As String = GetDocumentKeyForPrintCommand()
            _printButtonCommand.DoPreview(ID)

        Catch ex As Exception
            FuncLib.CatchError("97200", ex.Message, ex.ToString)
        Finally
            FuncLib.CloseWaitDialog(Me)
        End Try

    End Sub
    ''' <summary>
    ''' Unlike print and preview, no service refresh is done. The Return inside the Try still runs
    ''' the Finally, so the wait dialog closes.
    ''' </summary>
    Private Sub btn_DesignDOSlip_Click(sender As Object, e As EventArgs) Handles btn_DesignDOSlip.Click
        FuncLib.ShowWaitDialog("Preparing design...")

        Try

            Dim ID As String = GetDocumentKeyForPrintCommand()
            If String.IsNullOrWhiteSpace(ID) Then
                FuncLib.ShowWaitDialog("No order selected.", True)
                Return
            End If
            _printButtonCommand.DoDesign(ID)

        Catch ex As Exception
            FuncLib.CatchError("97200", ex.Message, ex.ToString)
        Finally
            FuncLib.CloseWaitDialog(Me)
        End Try

    End Sub

    ''' <summary>
    ''' Has no As clause, so it returns Object. The quotation command gets the first linked document
    ''' number. The slip command gets the order reference. Any other command gets an empty string.
    ''' </summary>
    Private Function GetDocumentKeyForPrintCommand()

        Dim definedKey As String = String.Empty

        Dim CurrntPrintCommandType As Type = _printButtonCommand.GetType

        If CurrntPrintCommandType Is GetType(QuotationPrinterCommand) Then
            definedKey = GetFirstDocumentNoByMasterRowFocused()
        ElseIf CurrntPrintCommandType Is GetType(LalamoveSlipPrinterCommand) Then
            definedKey = GetFocusRow_OrderRefNo()
            If String.IsNullOrWhiteSpace(definedKey) Then
                Return String.Empty
            End If
        End If
        Return definedKey
    End Function

    ''' <summary>
    ''' Looks up the document numbers linked to the focused master row and takes the first row
    ''' returned. With no focus the lookup runs for Guid.Empty. An empty result gives an empty
    ''' string.
    ''' </summary>
    Private Function GetFirstDocumentNoByMasterRowFocused() As String
        Dim AcLalamoveGUID As Guid = GetFocusRow_GUID()

        Dim dbtb As New LalamoveDataSetTableAdapters.acvw_AcLalamoveDODocumentNoTableAdapter
        Dim dt As LalamoveDataSet.acvw_AcLalamoveDODocumentNoDataTable = dbtb.GetDataByAcLalamoveGuid(AcLalamoveGUID)
        If dt.Rows.Count > 0 Then
            Dim first As LalamoveDataSet.acvw_AcLalamoveDODocumentNoRow = CType(dt.Rows(0), LalamoveDataSet.acvw_AcLalamoveDODocumentNoRow)
            Return first.DocumentNo
        Else
            Return String.Empty
        End If

    End Function


#End Region

    Private Sub btnCheckOrderDetail_Click(sender As Object, e As EventArgs) Handles btnCheckOrderDetail.Click
        OpenFrmDeliveryOrderDetail()
    End Sub

    Private Sub btnUserLock_Click(sender As Object, e As EventArgs) Handles btnUserLock.Click
        frmMain.btnUserLock_Click(Nothing, Nothing)
    End Sub

    ''' <summary>
    ''' Quoted and quoted-paid orders exist only locally, so they are cancelled by changing the
    ''' focused row's status and saving it, with no service call. Every other status is cancelled
    ''' through the service and the grid is reloaded. The user must confirm first, and the order
    ''' reference is shown in the prompt.
    ''' </summary>
    Private Sub TSBtn_CancelOrder_Click(sender As Object, e As EventArgs) Handles TSBtn_CancelOrder.Click

        Dim SelectedGuid = GetFocusRow_GUID()

        If SelectedGuid = Nothing Then Return

        Dim selectedOrderRef = GetFocusRow_OrderRefNo()
        Dim selectedStatus As String = GetFocusRow_Status()

        If Not FuncLib.ShowConfirmDialog(String.Format("Do you really want to cancel this order({0})?", selectedOrderRef)) = DialogResult.Yes Then
            Return
        End If

        If selectedStatus.ToUpper.Equals("QUOTED") Or selectedStatus.ToUpper.Equals("QUOTED_PAID") Then
            Dim currentDataRow As DataRow = SmartDeliveryOrderList.gvMaster.GetFocusedDataRow()
            DoQuotedCancelSelectedOrder(SelectedGuid, currentDataRow)
        Else
            DoLalamoveCancelSelectedOrder(selectedOrderRef)
            ReloadDataFromDatabase()
        End If

    End Sub

    ''' <summary>
    ''' Changes the grid's own DataRow in place before saving it. If no database row is affected,
    ''' UpdateMasterRecordByDataRow throws, and nothing in this path catches it.
    ''' </summary>
    Private Sub DoQuotedCancelSelectedOrder(guid As Guid, currentdataRow As DataRow)
        Dim lalamoveDBRepo = New LalamoveDBRepo_Controller()
        currentdataRow(DELIVERYORDER_M_DELIVERYSTATUS) = LalamoveDeliveryStatusEnum.CANCELED.ToString
        lalamoveDBRepo.UpdateMasterRecordByDataRow(currentdataRow)

    End Sub

    ''' <summary>
    ''' `result` stays False on any error, so the follow-up runs only after a successful cancel. The
    ''' detail is fetched directly here, not through GetOrderDetailFromService, and saved against
    ''' whichever row is focused at that moment. The item counts are recalculated in every case.
    ''' </summary>
    Private Sub DoLalamoveCancelSelectedOrder(selectedOrderRef As String)
        Dim result As Boolean = False
        Try
            Dim cancelController = New LalamoveV3Cancel_Controller()
            result = cancelController.DoCancel(selectedOrderRef)

        Catch ex As AggregateException
            LalamoveV3WebExceptionHandling.HandleAggregateException(ex, "Failed to cancel order.")
        Catch ex As Exception
            FuncLib.CatchError("97200", ex.Message, ex.ToString)
        End Try

        If result Then
            FuncLib.ShowWaitDialog("Order Successfully Cancel.", True)
            Try
                Dim LGD_Controller As New LalamoveV3GetDetailController
                Dim orderDetail = LGD_Controller.GetOrderDetail(selectedOrderRef)
                If orderDetail Is Nothing Then
                    FuncLib.ShowWaitDialog("Unable to get order detail from Lalamove server. Unable to update detail into database", True)
                    Return
                End If
                Dim SelectedGuid = GetFocusRow_GUID()
                UpdateDataIntoDB(SelectedGuid, orderDetail)
            Catch ex As AggregateException
                LalamoveV3WebExceptionHandling.HandleAggregateException(ex, "Failed to Get Order detail.")
            Catch ex As Exception
                FuncLib.CatchError("97200", ex.Message, ex.ToString)
            End Try

        End If

        SmartDeliveryOrderList.DoCountItem()


    End Sub

    ''' <summary>
    ''' Thin wrapper over the shared repository. Saving a master row throws
    ''' InvalidOperationException when zero rows are affected, and passes on any other result.
    ''' </summary>
    Private Class LalamoveDBRepo_Controller
        Public Sub UpdateMasterRecordByDataRow(dataRow As DataRow)
            Dim affectedRow As Integer = LalamoveDBRepo.UpdateMOrderByDataRow(dataRow)
            If affectedRow < 1 Then
                Throw New InvalidOperationException("Delivery Order Master record failed to update row into database.")
            End If
        End Sub
        Public Sub UpdateDetailRecordPOD(OrderMID As Guid, toStop As Integer, status As String)
            LalamoveDBRepo.UpdateOrderDetailPodStatus(OrderMID, toStop, status)
        End Sub

    End Class
    ''' <summary>
    ''' Keeps the three action buttons in step with the selected tile. Each Show method makes
    ''' exactly one of create, place-quoted-order or reorder visible.
    ''' </summary>
    Private Class LalamoveDeliveryOrder_TileBarItem_DeliveryEvent_Init_Controller
        Private _frm As frmLalamoveDeliveryOrder
        Public Sub New(frm As frmLalamoveDeliveryOrder)
            _frm = frm
        End Sub

        ''' <summary>
        ''' v2 need enough simplicity to forget automapper and goes Here.
        ''' </summary>
        Public Sub Init_ToolBarItem_Click_ShowDeliveryAction_AddHandler()
            ' Attaches the handler to every tile in both groups. It is called once, from the
            ' form's constructor.
            For Each TileBarItemObject As TileBarItem In _frm.SmartDeliveryOrderList.TileBarGroup_CustomerStatus.Items
                AddHandler TileBarItemObject.ItemClick, AddressOf Me.ToolBarItem_ItemClick_Event
            Next
            For Each TileBarItemObject As TileBarItem In _frm.SmartDeliveryOrderList.TileBarGroupDelivery.Items
                AddHandler TileBarItemObject.ItemClick, AddressOf Me.ToolBarItem_ItemClick_Event
            Next

        End Sub

        ''' <summary>
        ''' Tiles are matched by their Name, not by reference. QUOTED_PAID shows the
        ''' place-quoted-order button. EXPIRED, CANCELED and REJECTED show the reorder button. Every
        ''' other tile shows only the create button.
        ''' </summary>
        Private Sub ToolBarItem_ItemClick_Event(sender As Object, e As TileItemEventArgs)

            Dim itemTile As TileBarItem = CType(sender, TileBarItem)

            Dim QUOTED_PAID As String = CType(_frm.SmartDeliveryOrderList.TileBarItem_QUOTED_PAID, TileItem).Name
            Dim EXPIRED As String = CType(_frm.SmartDeliveryOrderList.TileBarItem_EXPIRED, TileItem).Name
            Dim CANCELED As String = CType(_frm.SmartDeliveryOrderList.TileBarItem_CANCELED, TileItem).Name
            Dim REJECTED As String = CType(_frm.SmartDeliveryOrderList.TileBarItem_REJECTED, TileItem).Name
            Select Case CType(itemTile, TileItem).Name

                Case QUOTED_PAID
                    ShowPlaceQuotedPriceOrderButton()
                Case EXPIRED, CANCELED, REJECTED
                    ShowReorderButton()
                Case Else
                    ShowCreateDeliveryOrderOnlyVisible()
            End Select

        End Sub

        Public Sub ShowCreateDeliveryOrderOnlyVisible()

            Dim showCreateDeliveryOrder As Boolean = True
            _frm.btnCreateDeliveryOrder.Visible = showCreateDeliveryOrder
            _frm.btnPlaceQuotedPriceOrder.Visible = Not showCreateDeliveryOrder
            _frm.btnReOrderDelivery.Visible = Not showCreateDeliveryOrder

        End Sub
        Public Sub ShowPlaceQuotedPriceOrderButton()
            Dim showPlacePriceOrder As Boolean = True

            _frm.btnPlaceQuotedPriceOrder.Visible = showPlacePriceOrder
            _frm.btnReOrderDelivery.Visible = Not showPlacePriceOrder
            _frm.btnCreateDeliveryOrder.Visible = Not showPlacePriceOrder
        End Sub
        Public Sub ShowReorderButton()
            Dim showReorderButton As Boolean = True

            _frm.btnReOrderDelivery.Visible = showReorderButton
            _frm.btnCreateDeliveryOrder.Visible = Not showReorderButton
            _frm.btnPlaceQuotedPriceOrder.Visible = Not showReorderButton
        End Sub


        ''' <summary>
        ''' Public entry point used by the Shown handler for the document-number constructor.
        ''' </summary>
        Public Sub CreateNewOrderByDocumentNo(deliveryOrderCreateWithDocumentNo As String)
            CreateDeliveryOrderWithDocumentNo(deliveryOrderCreateWithDocumentNo)
        End Sub


        ''' <summary>
        ''' Opens the new-order dialog seeded with the document number, through the form's dialog
        ''' helper so the timer pauses. The grid reloads afterwards.
        ''' </summary>
        Private Sub CreateDeliveryOrderWithDocumentNo(DocumentNo As String)
            Dim form = New frmLalamoveNewDeliveryOrder(DocumentNo)
            _frm.LalamoveShowDialogForm(form)
            _frm.ReloadDataFromDatabase()
        End Sub

    End Class

    ''' <summary>
    ''' Chooses the print strategy for the selected tile and installs it on the form.
    ''' </summary>
    Private Class LalamoveDeliveryOrder_TileBarItemClick_Printer_Init_Controller
        Private _frm As frmLalamoveDeliveryOrder

        Public Sub New(frm As frmLalamoveDeliveryOrder)
            _frm = frm
        End Sub

        ''' <summary>
        ''' v2 need enough simplicity to forget automapper and goes Here.
        ''' </summary>
        Public Sub Init_ToolBarItem_Click_ShowDeliveryAction_AddHandler()
            For Each TileBarItemObject As TileBarItem In _frm.SmartDeliveryOrderList.TileBarGroup_CustomerStatus.Items
                AddHandler TileBarItemObject.ItemClick, AddressOf Me.ToolBarItem_ItemClick_Print_Event
            Next
            For Each TileBarItemObject As TileBarItem In _frm.SmartDeliveryOrderList.TileBarGroupDelivery.Items
                AddHandler TileBarItemObject.ItemClick, AddressOf Me.ToolBarItem_ItemClick_Print_Event
            Next

        End Sub

        ''' <summary>
        ''' Public so the form can call it with a tile as sender, without a real click. The sender
        ''' must be a TileBarItem or the cast throws. QUOTED installs the quotation command.
        ''' ON_GOING, ASSIGNING_DRIVER and PICKED_UP install the slip command. Every other tile
        ''' hides printing.
        ''' </summary>
        Public Sub ToolBarItem_ItemClick_Print_Event(sender As Object, e As TileItemEventArgs)
            Dim itemTile As TileBarItem = CType(sender, TileBarItem)

            Dim QUOTED As String = CType(_frm.SmartDeliveryOrderList.TileBarItem_QUOTED, TileItem).Name
            Dim ON_GOING As String = CType(_frm.SmartDeliveryOrderList.TileBarItemD2_ON_GOING, TileItem).Name
            Dim ASSIGNING_DRIVER As String = CType(_frm.SmartDeliveryOrderList.TileBarItemD1_ASSIGNING_DRIVER, TileItem).Name
            Dim PICKED_UP As String = CType(_frm.SmartDeliveryOrderList.TileBarItemD3_PICKED_UP, TileItem).Name

            Dim _printButtonCommandTemp As IPrinterCommand = New HidePrinterCommand(_frm)

            Select Case CType(itemTile, TileItem).Name
                Case QUOTED
                    _printButtonCommandTemp = New QuotationPrinterCommand(_frm)

                Case ON_GOING, ASSIGNING_DRIVER, PICKED_UP
                    _printButtonCommandTemp = New LalamoveSlipPrinterCommand(_frm)
                Case Else
                    _printButtonCommandTemp = New HidePrinterCommand(_frm)

            End Select

            ' The dropdown is restyled before the field is replaced. Later button clicks then use
            ' the command whose label is showing.
            _printButtonCommandTemp.DoChangeButtonInterface()

            'Hook back to frm object to make sure button print relay on this command
            _frm._printButtonCommand = _printButtonCommandTemp

        End Sub

    End Class
#Region "Printing Function"
    ''' <summary>
    ''' Prints the quotation report for an order's first linked document number.
    ''' </summary>
    Public Class QuotationPrinterCommand
        Implements IPrinterCommand

        Private _frm As frmLalamoveDeliveryOrder

        'Sub DO's stuff goes to button
        Public Sub New(frm As frmLalamoveDeliveryOrder)
            _frm = frm
        End Sub

        Public Sub DoChangeButtonInterface() Implements IPrinterCommand.DoChangeButtonInterface
            _frm.btn_dropdown_PrintSlipOption.Enabled = True
            _frm.btn_dropdown_PrintSlipOption.Visible = True
            _frm.btn_dropdown_PrintSlipOption.Text = "Print Quotation Option"
            ' Resizes the dropdown to fit its new caption.
            _frm.btn_dropdown_PrintSlipOption.Size = _frm.btn_dropdown_PrintSlipOption.GetPreferredSize(Size.Empty)
        End Sub

        Sub DoPrint(DocumentNo As String) Implements IPrinterCommand.DoPrint
            ' Print, preview and design pass the option values 2, 0 and 1 respectively to the same
            ' report call.
            CallPrintReportAction(DocumentNo, 2)
        End Sub
        Sub DoPreview(DocumentNo As String) Implements IPrinterCommand.DoPreview
            CallPrintReportAction(DocumentNo, 0)
        End Sub
        Sub DoDesign(DocumentNo As String) Implements IPrinterCommand.DoDesign
            CallPrintReportAction(DocumentNo, 1)
        End Sub

        Sub CallPrintReportAction(DocumentNo As String, PrinterOption As Integer)
            If String.IsNullOrWhiteSpace(DocumentNo) Then
                FuncLib.ShowWaitDialog("No order selected.", True)
                Return
            End If

            ' The document number goes through stQuotedStr before it is added to the procedure
            ' call.
            FuncLib.GenerateReport("Exec pfRpPosCashSales " & FuncLib.stQuotedStr(DocumentNo), "HoldSales", "HoldSalesQuo.mrt", PrinterOption, "")
        End Sub
    End Class
    ''' <summary>
    ''' Sends print, preview and design to the delivery-slip controller. Each action first rejects a
    ''' blank order reference with a message.
    ''' </summary>
    Public Class LalamoveSlipPrinterCommand
        Implements IPrinterCommand

        Private _frm As frmLalamoveDeliveryOrder
        Private _printController As LalamoveDeliveryOrderPrintSlip_Controller

        'Sub DO's stuff goes to button
        Public Sub New(frm As frmLalamoveDeliveryOrder)
            _printController = New LalamoveDeliveryOrderPrintSlip_Controller()
            _frm = frm
        End Sub

        Public Sub DoChangeButtonInterface() Implements IPrinterCommand.DoChangeButtonInterface
            _frm.btn_dropdown_PrintSlipOption.Enabled = True
            _frm.btn_dropdown_PrintSlipOption.Visible = True
            _frm.btn_dropdown_PrintSlipOption.Text = "Print Delivery Slip Option"
            _frm.btn_dropdown_PrintSlipOption.Size = _frm.btn_dropdown_PrintSlipOption.GetPreferredSize(Size.Empty)
        End Sub

        Sub DoPrint(OrderRef As String) Implements IPrinterCommand.DoPrint
            If String.IsNullOrWhiteSpace(OrderRef) Then
                FuncLib.ShowWaitDialog("No order selected.", True)
                Return
            End If

            _printController.PrintSlip(OrderRef)
        End Sub
        Sub DoPreview(OrderRef As String) Implements IPrinterCommand.DoPreview
            If String.IsNullOrWhiteSpace(OrderRef) Then
                FuncLib.ShowWaitDialog("No order selected.", True)
                Return
            End If

            _printController.PreviewPrintSlip(OrderRef)
        End Sub
        Sub DoDesign(OrderRef As String) Implements IPrinterCommand.DoDesign
            If String.IsNullOrWhiteSpace(OrderRef) Then
                FuncLib.ShowWaitDialog("No order selected.", True)
                Return
            End If

            _printController.DesignPrintSlip(OrderRef)
        End Sub
    End Class

    ''' <summary>
    ''' Used when the selected tile has nothing to print. It hides and disables the dropdown, and
    ''' its three actions do nothing.
    ''' </summary>
    Public Class HidePrinterCommand
        Implements IPrinterCommand
        Private _frm As frmLalamoveDeliveryOrder

        'Sub DO's stuff goes to button
        Public Sub New(frm As frmLalamoveDeliveryOrder)
            _frm = frm
        End Sub

        Public Sub DoChangeButtonInterface() Implements IPrinterCommand.DoChangeButtonInterface
            _frm.btn_dropdown_PrintSlipOption.Visible = False
            _frm.btn_dropdown_PrintSlipOption.Enabled = False
        End Sub
        Sub DoPrint(ID As String) Implements IPrinterCommand.DoPrint
        End Sub
        Sub DoPreview(ID As String) Implements IPrinterCommand.DoPreview
        End Sub
        Sub DoDesign(ID As String) Implements IPrinterCommand.DoDesign
        End Sub

    End Class

    ''' <summary>
    ''' The meaning of ID depends on the implementation. The quotation command expects a document
    ''' number and the slip command an order reference, which GetDocumentKeyForPrintCommand
    ''' supplies.
    ''' </summary>
    Public Interface IPrinterCommand
        Sub DoChangeButtonInterface()
        Sub DoPrint(ID As String)
        Sub DoPreview(ID As String)
        Sub DoDesign(ID As String)
    End Interface
#End Region

End Class
