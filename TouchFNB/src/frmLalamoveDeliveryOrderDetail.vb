' Shows one stored Lalamove delivery order, keyed by the GUID given to the constructor, and lets
' the user refresh, cancel, reorder, change the driver and view the price breakdown. LoadData
' fills the dataset tables from the database, rebuilds the special-request checkboxes from the
' live city service list, sets the status text and enables buttons by delivery status. Refreshing
' pulls the order from the Lalamove API, writes status, driver and proof-of-delivery values back
' through the nested repository wrapper, then calls LoadData again. Most actions read the order
' reference from txt_LalamoveID and the status from the first row of AcvwLalmoveDeliveryOrderM.
Imports System.Windows.Forms
Imports TouchFNB.SmartLalamoveAPI.V3.POCO
Imports TouchFNB.SmartLalamoveAPI.V3

Public Class frmLalamoveDeliveryOrderDetail
    ''' <summary>
    ''' Key of the order master record, set once in the constructor; every fill and database update
    ''' on this form filters or writes by it.
    ''' </summary>
    Private _AcLalamoveGuid As System.Guid

    Public Sub New(ByVal acLalamoveGuid As System.Guid)

        ' This call is required by the designer.
        InitializeComponent()
        ' Mono's BindingSource drops a DataMember that its parent BindingSource only resolves once its
        ' initialisation ends, so the stops' binding is named again here.
        BS_OrderM_AcLalamoveDeliveryOrderDBindingSource.DataMember = "AcvwLalmoveDeliveryOrderM_AcLalamoveDeliveryOrderD"

        ' Add any initialization after the InitializeComponent() call.
        _AcLalamoveGuid = acLalamoveGuid

        ' The custom theme is applied only when the system theme is not "Default"; otherwise the
        ' designer colours stay.
        If DefaultSetting.sSysTheme <> "Default" Then
            LoadCustomTheme()
        End If

    End Sub

    Private Sub LoadCustomTheme()
        Me.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.TopMainPanel)
        Me.MainPanel.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.PanelType1)
        Me.pnl_BottomDetail.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.PanelType1)
        Me.pnl_FillContent.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.PanelType1)
        Me.pnl_topDetail.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.PanelType1)
        Me.LC_Cost.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.PanelType1)
        Me.ToolStripWait.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.PanelType1)
    End Sub

    Private Sub Form_Close() Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub frm_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode
            Case Keys.Escape
                Me.Close()
        End Select
    End Sub

    ''' <summary>
    ''' Whole-table fills run first, then LoadData refills the same tables filtered to this order
    ''' and its driver.
    ''' </summary>
    Private Sub frmLalamoveDeliveryOrderDetail_Load(sender As Object, e As EventArgs) Handles Me.Load
        Me.FrmLalamoveOrderDetail_DocNoTableAdapter.Fill(Me.LalamoveDS.frmLalamoveOrderDetail_DocNo)
        Me.AcLalamoveDriverTableAdapter.Fill(Me.LalamoveDS.AcLalamoveDriver)
        LoadData()
    End Sub

    ''' <summary>
    ''' Runs after the form is laid out, so the bottom panel width used for sizing is the real one.
    ''' </summary>
    Private Sub frmLalamoveDeliveryOrderDetail_Shown() Handles Me.Shown
        Initialized_IsEnableButtons()
        SetBottomGroupControlWidthByPanelSize()
    End Sub

    Private Sub btn_CopyLink_Click(sender As Object, e As EventArgs) Handles btn_CopyLink.Click
        Dim shareLink As String = txt_ShareLink.Text.Trim()

        If Not String.IsNullOrWhiteSpace(shareLink) Then
            Clipboard.SetText(shareLink)
            ' Nothing is copied or shown when the trimmed link is empty or whitespace.
            ShowWaitDialog("Share link copied!", True, "")
        End If
    End Sub

    Private Sub btnUpdateOrderDetail_Click(sender As Object, e As EventArgs) Handles btnUpdateOrderDetail.Click
        ShowWaitDialog("Getting latest detail...", False, "")

        ' Errors from the API or database are reported inside this call, so LoadData and the
        ' dialog close below still run.
        UpdateDeliveryOrderReportingErrors()

        LoadData()

        CloseWaitDialog(Me)
    End Sub

    Private Sub btn_ReorderDelivery_Click(sender As Object, e As EventArgs) Handles btn_ReorderDelivery.Click
        Dim strDeliveryStatus As String
        Dim dt As DataTable = Me.LalamoveDS.AcvwLalmoveDeliveryOrderM

        If dt.Rows.Count > 0 Then
            ' Reads only the first master row; when no master row is loaded, the click does
            ' nothing.
            strDeliveryStatus = dt.Rows(0)("DeliveryStatus").ToString.Trim
            Dim controller As New LalamoveReorderController
            controller.ReorderDelivery(_AcLalamoveGuid, strDeliveryStatus)
        End If
    End Sub

    Private Sub btn_Pricebreakdown_Click(sender As Object, e As EventArgs) Handles btn_Pricebreakdown.Click
        ' The text is passed untrimmed; the empty and whitespace check happens in
        ' ShowPriceBreakdownForm.
        Dim OrderRefNo As String = txt_LalamoveID.Text

        ShowPriceBreakdownForm(OrderRefNo)
    End Sub

    Private Sub btn_ChangeDriver_Click(sender As Object, e As EventArgs) Handles btn_ChangeDriver.Click
        Dim strDeliveryStatus As String
        Dim deliveryStatusTypeEnum As LalamoveDeliveryStatusEnum = LalamoveDeliveryStatusEnum.NONE
        Dim dt As DataTable = Me.LalamoveDS.AcvwLalmoveDeliveryOrderM

        If (dt.Rows.Count > 0) Then
            strDeliveryStatus = dt.Rows(0)("DeliveryStatus").ToString

            deliveryStatusTypeEnum = LalamoveDeliveryStatusEnum.NONE
            If Not String.IsNullOrWhiteSpace(strDeliveryStatus) Then
                ' TryParse is case-sensitive; when it fails the variable holds the enum's default
                ' value, and any result other than ON_GOING is rejected below.
                [Enum].TryParse(strDeliveryStatus, deliveryStatusTypeEnum)
            End If
        End If

        '<<< Restrict user to able to change drive only when delivery status as "On Going"
        If deliveryStatusTypeEnum <> LalamoveDeliveryStatusEnum.ON_GOING Then
            Dim strMsg As String = String.Format("Driver can not change in {0} state", deliveryStatusTypeEnum.ToString.Replace("_", " "))
            ' The state name is shown with underscores as spaces, e.g. ASSIGNING_DRIVER reads
            ' "ASSIGNING DRIVER".
            ShowWaitDialog(String.Format("Driver can not change in {0} state", deliveryStatusTypeEnum.ToString.Replace("_", " ")), True, "")
            Exit Sub
        End If

        Dim orderId As String = txt_LalamoveID.Text.Trim
        Dim driverId As String = txt_DriverID.Text.Trim
        ' The popup is modal, so the refresh below runs only after it closes. Exceptions from the
        ' refresh are reported here.
        ChangeDriver_ShowForm(orderId, driverId)

        '<<< Force to refresh latest order detail
        UpdateDeliveryOrderReportingErrors()
    End Sub

    ''' <summary>
    ''' ShowDialog blocks until the popup closes, and the popup is disposed right after.
    ''' </summary>
    Private Sub ChangeDriver_ShowForm(orderId As String, driverId As String)
        Dim popupform As New frmPopUpLalamoveChangeDriver(orderId, driverId)
        popupform.ShowDialog()
        popupform.Dispose()
    End Sub

    Private Sub ShowPriceBreakdownForm(OrderRefNo As String)
        ' A blank reference is reported and no request is made.
        If String.IsNullOrWhiteSpace(OrderRefNo) Then
            ShowWaitDialog("OrderRefNo is missing. Unable to show price breakdown.", True, "")
            Exit Sub
        End If

        Try
            Try
                Dim controller As New LalamoveV3GetDetailController()
                Dim ODOD_resp = controller.GetOrderDetail(OrderRefNo)
                ' The popup receives only the data part of the detail response.
                Dim popupform As New frmPopupLalamovePriceBreakdown(ODOD_resp.data)
                popupform.ShowDialog()
                popupform.Dispose()

            Catch ex As AggregateException
                ' Only AggregateException is handled here; other exception types reach the caller
                ' after the Finally below has closed the wait dialog.
                LalamoveV3WebExceptionHandling.HandleAggregateException(ex, "Failed to get quotation detail for price breakdown.")

            End Try

        Finally
            CloseWaitDialog(Me)

        End Try
    End Sub

    Private Sub SetBottomGroupControlWidthByPanelSize()
        Dim panelWidth = pnl_BottomDetail.Size.Width
        ' The group control takes 65% of the panel width, e.g. a 1000-pixel panel gives 650; its
        ' height is kept.
        Dim groupControlWidth As Integer = CInt(panelWidth * 0.65)
        Dim height = GC_AddiontionalServices.Size.Height

        GC_AddiontionalServices.Size = New Size(groupControlWidth, height)
    End Sub

    Private Sub LoadData()
        Try
            ' Master first, then stops and document numbers, all by the same GUID; the driver
            ' lookup below depends on the master row.
            LalamoveDS_AcLalamoveDeliveryOrderMTableAdapter.FillByGUID(Me.LalamoveDS.AcvwLalmoveDeliveryOrderM, _AcLalamoveGuid)

            LalamoveDS_AcLalamoveDeliveryOrderDTableAdapter.FillByAcLalamoveGUID(Me.LalamoveDS.AcLalamoveDeliveryOrderD, _AcLalamoveGuid)

            Acvw_AcLalamoveDODocumentNoTableAdapter1.FillByAcLalamoveGuid(Me.LalamoveDS.acvw_AcLalamoveDODocumentNo, _AcLalamoveGuid)

            Dim MDoc_DeliveryNo = New LalamoveDataSetTableAdapters.frmLalamoveOrderDetail_DocNoTableAdapter

            MDoc_DeliveryNo.FillByAcLalamoveGuid(Me.LalamoveDS.frmLalamoveOrderDetail_DocNo, _AcLalamoveGuid)

            If Me.LalamoveDS.AcvwLalmoveDeliveryOrderM.Rows.Count > 0 Then
                Dim dr_order As LalamoveDataSet.AcvwLalmoveDeliveryOrderMRow
                dr_order = DirectCast(Me.LalamoveDS.AcvwLalmoveDeliveryOrderM.Rows(0), LalamoveDataSet.AcvwLalmoveDeliveryOrderMRow)
                ' A DBNull DriverId (no driver assigned yet) reads as an empty string.
                Dim driverId As String = dr_order("DriverId").ToString()
                ' The driver table is filled only when a master row exists, filtered to that row's
                ' driver id.
                Me.AcLalamoveDriverTableAdapter.FillByDriverID(Me.LalamoveDS.AcLalamoveDriver, driverId)

            End If

            ' Rebuilds the checkboxes, sets the status text and enables buttons from the freshly
            ' loaded master row.
            InitializeServiceType_SpecialRequest_V3()

            ConvertOrderDeliveryStatusToDescription()

            Initialized_IsEnableButtons()

        Catch ex As Exception
            ' Any failure during loading is reported with code 97200 and leaves the form open with
            ' whatever was filled so far.
            CatchError(97200, ex.Message, ex.ToString)

        End Try
    End Sub

    Private Sub Initialized_IsEnableButtons()
        Dim dt As DataTable = Me.LalamoveDS.AcvwLalmoveDeliveryOrderM

        If dt.Rows.Count < 1 Then
            Exit Sub
        End If

        Dim strDeliveryStatus As String = dt.Rows(0)("DeliveryStatus").ToString.Trim
        Dim intdelivertyStatus As LalamoveDeliveryStatusEnum = LalamoveDeliveryStatusEnum.NONE

        If Not String.IsNullOrWhiteSpace(strDeliveryStatus) Then
            ' Parse is case-sensitive; a status text that names no member of the enum makes it
            ' throw.
            intdelivertyStatus = [Enum].Parse(LalamoveDeliveryStatusEnum.ALL.GetType, strDeliveryStatus)
        End If

        Select Case intdelivertyStatus
            Case LalamoveDeliveryStatusEnum.NONE, LalamoveDeliveryStatusEnum.ASSIGNING_DRIVER
                btn_CancelOrder.Enabled = True

            ' A range case: it matches every status whose underlying value lies between CANCELED
            ' and EXPIRED, so it depends on the enum's member order.
            Case LalamoveDeliveryStatusEnum.CANCELED To LalamoveDeliveryStatusEnum.EXPIRED
                btn_ReorderDelivery.Visible = True
                btn_ReorderDelivery.Enabled = True

            Case Else
                btn_CancelOrder.Enabled = False
                btn_ReorderDelivery.Visible = False
                btn_ReorderDelivery.Enabled = False
                btnUpdateOrderDetail.Enabled = False

        End Select

        ' The change-driver button is hidden first and shown only for ON_GOING, whichever Select
        ' branch ran.
        btn_ChangeDriver.Enabled = False
        btn_ChangeDriver.Visible = False

        If intdelivertyStatus = LalamoveDeliveryStatusEnum.ON_GOING Then
            btn_ChangeDriver.Enabled = True
            btn_ChangeDriver.Visible = True
        End If

    End Sub

    Private Sub ConvertOrderDeliveryStatusToDescription()
        Dim dt As DataTable = Me.LalamoveDS.AcvwLalmoveDeliveryOrderM

        If dt.Rows.Count > 0 Then
            Dim strDeliveryStatusKey As String = dt.Rows(0)("DeliveryStatus").ToString
            ' An empty status leaves txt_OrderStatus as it was.
            If String.IsNullOrWhiteSpace(strDeliveryStatusKey) Then Return

            Dim desciption = TouchSeriesLalamoveOrderStatusHelper.GetStatusShortDesciption(strDeliveryStatusKey)

            txt_OrderStatus.Text = desciption
        End If
    End Sub

    Private Sub InitializeServiceType_SpecialRequest_V3()
        Try
            ShowWaitDialog("Get City Market Info...", False, "")
            Dim controller_GetCityInfo = New LalamoveV3_GetCityInfo_Controller()
            Dim cityInfoResponse = controller_GetCityInfo.GetCityInfo()
            ' The city entry is picked from the city info response; when none matches, the office
            ' code read from settings below is used only in the error message.
            Dim cityDataResponse = controller_GetCityInfo.GetCityServiceInfoByLOCODE(cityInfoResponse)

            Dim lalamoveSetting = New LalamoveSetting()
            lalamoveSetting.GetSettingFromDatabase()
            Dim officeLocode = lalamoveSetting.UN_Locode

            If cityDataResponse Is Nothing Then
                ' This DataException is caught by the general handler below and reported with code
                ' 97200.
                Throw New DataException(String.Format("Unable to find city info by state location code('{0}')", officeLocode))
            End If

            Dim mServiceType = txt_ServiceType.Text

            ' Service keys are matched case-insensitively against the service type shown on the
            ' form; the first match is used.
            Dim serviceResponse = cityDataResponse.services.Where(Function(serv) serv.key.ToUpper().Equals(mServiceType.ToUpper())).FirstOrDefault()

            If serviceResponse Is Nothing Then
                Throw New DataException(String.Format("Unable to find list of additional services by service type('{0}')", mServiceType))
            End If
            Dim dt As DataTable = Me.LalamoveDS.AcvwLalmoveDeliveryOrderM
            Dim strAdditionalServices As String = dt.Rows(0)("AdditionalServices").ToString

            ' The stored services are a comma-separated list, e.g. "A,B" becomes {"A","B"};
            ' entries are not trimmed.
            Dim strArr_additionalServices As String() = strAdditionalServices.Split(","c)

            ' Cleared first so repeated LoadData calls do not stack duplicate checkboxes.
            FLP_SpecialRequest.Controls.Clear()

            For Each specialRequest In serviceResponse.specialRequests
                Dim ce_SpecialRequest = New DevExpress.XtraEditors.CheckEdit
                Dim str_specialReq = specialRequest.name
                ' Each control is named "ce_" plus the request name, so a request named P gives
                ' ce_P.
                ce_SpecialRequest.Name = "ce_" & str_specialReq
                ce_SpecialRequest.Text = specialRequest.description
                ce_SpecialRequest.Font = New Font("Tahoma", 12)
                ce_SpecialRequest.ForeColor = Color.Black
                ce_SpecialRequest.Margin = New System.Windows.Forms.Padding(20, 5, 3, 0)
                ' When checked the editor's value is the request name, when unchecked Nothing;
                ' ReadOnly makes the boxes display-only.
                ce_SpecialRequest.Properties.ValueChecked = str_specialReq
                ce_SpecialRequest.Properties.ValueUnchecked = Nothing
                ce_SpecialRequest.Checked = False
                ce_SpecialRequest.AutoSizeInLayoutControl = True
                ce_SpecialRequest.Size = ce_SpecialRequest.CalcBestSize()
                ce_SpecialRequest.ReadOnly = True

                ' Exact, case-sensitive comparison: a request is ticked only if its name equals
                ' one stored entry, so " B" with a leading space would not match "B".
                Dim idx_StrExist = Array.FindIndex(strArr_additionalServices, Function(str) str.Equals(str_specialReq))
                If idx_StrExist >= 0 Then
                    ce_SpecialRequest.Checked = True
                Else
                    ce_SpecialRequest.Checked = False
                End If
                FLP_SpecialRequest.Controls.Add(ce_SpecialRequest)
            Next

        Catch ex As AggregateException
            ' API failures arrive wrapped in AggregateException and get their own handler; other
            ' failures fall to the general handler.
            LalamoveV3WebExceptionHandling.HandleAggregateException(ex, "Failed to get city lalamove market info")

        Catch ex As Exception
            CatchError(97200, "Failed to get city lalamove market info", ex.ToString)

        Finally
            ' Closes the wait dialog opened at the start, whether the rebuild succeeded or not.
            CloseWaitDialog(Me)

        End Try
    End Sub

    ''' <summary>
    ''' Refreshes the order detail and reports what fails.
    ''' </summary>
    Private Sub UpdateDeliveryOrderReportingErrors()
        ' Exceptions from the API call or from the repository's zero-row checks stop the refresh
        ' and are reported here; nothing propagates to the caller.
        Try
            DoUpdateDeliveryOrder()

        Catch ex As AggregateException
            LalamoveV3WebExceptionHandling.HandleAggregateException(ex, "Failed to update order detail.")

        Catch ex As Exception
            ' Reported with the same code 97200 that LoadData uses.
            CatchError(97200, ex.Message, ex.ToString)

        End Try
    End Sub

    Private Sub DoUpdateDeliveryOrder()
        Dim strOrderRef As String = txt_LalamoveID.Text
        Dim controller_GetDetail = New LalamoveV3GetDetailController()
        Dim responseDetail = controller_GetDetail.GetOrderDetail(strOrderRef)

        ' With no response, nothing is written to the database and LoadData is not called.
        If responseDetail Is Nothing Then Return

        Dim responseDetailData As GetOrderDetail_Response.DataResponse = responseDetail.data
        Dim DeliveryStatus = responseDetailData.status
        Dim dbRepo = New LalamoveDBRepo_Controller()

        ' The status is written first and the master table refilled, so the row edited next
        ' already carries the new status.
        dbRepo.UpdateMasterRecordDeliveryStatus(_AcLalamoveGuid, DeliveryStatus)

        '<<< UPDATE including change DriverId.
        Me.LalamoveDS_AcLalamoveDeliveryOrderMTableAdapter.FillByGUID(Me.LalamoveDS.AcvwLalmoveDeliveryOrderM, _AcLalamoveGuid)

        ' Setup view from binding data to data in data table
        Dim currentRowView As DataRowView = BS_OrderDeliveryM.Current
        ' The binding source's current row is the master row just refilled; the API driver id is
        ' written into it.
        Dim dr = currentRowView.Row
        dr("DriverID") = responseDetailData.driverId

        ' Validate and EndEdit commit pending edits from bound controls into the row before it is
        ' saved.
        Me.Validate()
        BS_OrderDeliveryM.EndEdit()

        '<<< Update binding dataset back to SQL DB
        dbRepo.UpdateMasterRecordByDataTable(dr)

        ' updating POD status in DB
        Dim stops = responseDetailData.stops
        If stops IsNot Nothing AndAlso stops.Length > 0 Then
            ' Index 0 is skipped; e.g. with three stops only indexes 1 and 2 are written, each
            ' under its array index, and stops without a POD are left alone.
            For i As Integer = 1 To stops.Length - 1
                Dim stop_Item As GetOrderDetail_Response._Stop = stops(i)
                Dim pod = stop_Item.POD
                If pod IsNot Nothing Then
                    dbRepo.UpdateDetailRecordPOD(_AcLalamoveGuid, i, pod.status)
                End If
            Next
        End If

        ' Reloads every table and rebuilds the controls from the updated database rows.
        LoadData()
    End Sub

    Private Sub TSbtn_CancelOrder_Click(sender As Object, e As EventArgs) Handles btn_CancelOrder.Click
        If btn_CancelOrder.Enabled = False Then
            ' Shown only when the button is disabled; otherwise the user must confirm before the
            ' cancel request is sent.
            ShowWaitDialog("Unable to cancel order when order status is not 'On Going' or 'Assigning Driver'. Please contact Lalamove for further support.", True, "")
            Exit Sub
        End If

        Dim msgFormat_ConfirmCancel As String = "Do you really want to cancel order({0})?"
        Dim str_ConfirmCancel As String = String.Format(msgFormat_ConfirmCancel, txt_LalamoveID.Text)

        Dim dlgResult As DialogResult = ShowConfirmDialog(str_ConfirmCancel)

        ' Any answer other than Yes leaves the order untouched.
        If dlgResult = Windows.Forms.DialogResult.Yes Then
            DoCancelOrder(txt_LalamoveID.Text)
        End If
    End Sub

    Private Sub DoCancelOrder(OrderRef As String)
        Dim IsCancelSuccess As Boolean = False
        Dim strOrderRef As String = OrderRef

        Try

            Dim lalamoveCancelController = New LalamoveV3Cancel_Controller()

            ' If DoCancel throws, IsCancelSuccess stays False, so the refresh below does not run.
            IsCancelSuccess = lalamoveCancelController.DoCancel(strOrderRef)


        Catch ex As AggregateException
            LalamoveV3WebExceptionHandling.HandleAggregateException(ex, "Failed to get order detail.")

        Catch ex As Exception
            CatchError(97200, ex.Message, ex.ToString)

        End Try

        ' The refresh runs only when DoCancel returned True. Exceptions from it are reported
        ' here.
        If IsCancelSuccess Then
            ' On success the order is refreshed from the API, and LoadData then reloads the form
            ' even if that refresh failed or returned early.
            ShowWaitDialog("Order Successfully Cancel.", True, "")
            UpdateDeliveryOrderReportingErrors()

            LoadData()
        End If
    End Sub

    ''' <summary>
    ''' Wraps the shared database calls for this form; the two master-record updates turn a zero
    ''' affected-row count into an InvalidOperationException, which the refresh's error reporting
    ''' then catches.
    ''' </summary>
    Private Class LalamoveDBRepo_Controller

        Public Sub UpdateMasterRecordDeliveryStatus(Guid As Guid, status As String)
            Dim effectRows = LalamoveDBRepo.UpdateMOrderDeliveryStatusByGuid(Guid, status)

            If effectRows < 1 Then
                Throw New InvalidOperationException("Delivery Order Master record failed to update order status into database.")
            End If
        End Sub

        Public Sub UpdateMasterRecordByDataTable(dr As DataRow)
            Dim effectRows = LalamoveDBRepo.UpdateMOrderByDataRow(dr)

            If effectRows < 1 Then
                Throw New InvalidOperationException("Delivery Order Master record failed to update row into database.")
            End If

        End Sub

        ''' <summary>
        ''' toStop is the stop's index in the API response array; unlike the master updates, the
        ''' affected-row count is not checked.
        ''' </summary>
        Friend Sub UpdateDetailRecordPOD(Guid As Guid, toStop As Integer, status As String)
            LalamoveDBRepo.UpdateOrderDetailPodStatus(Guid, toStop, status)
        End Sub
    End Class

End Class
