' Sets up the Lalamove delivery order form and manages its list of stops, its vehicle service
' choices and its special-request checkboxes, then reads them back for quoting and saving. Each
' constructor chains to the parameterless one, which builds the pickup and first destination,
' loads the service types from the city info call and selects the default vehicle. Edits to stops,
' service type or special requests funnel into DoQuotationIfValid, which quotes only when the
' validator accepts the form. Stop controls share a document-to-stop map that is rebuilt and
' pushed to every stop after any stop change, and the same selections are later saved by stop
' position.
Imports DevExpress.XtraEditors
Imports TouchFNB.SmartLalamoveAPI.V3.POCO
Imports TouchFNB.SmartLalamoveAPI.V3.POCO.GetCityInfo_Response

Partial Public Class frmLalamoveNewDeliveryOrder
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Set to True together with QUOTED once a quotation is saved in btn_AddAcCSD_V3_Click, so the
    ''' caller can read the outcome after the form closes.
    ''' </summary>
    Public Property IsTransactionSuccess As Boolean = False
    Public Property SavedOrderStatus As LalamoveDeliveryStatusEnum = LalamoveDeliveryStatusEnum.NONE

    ''' <summary>
    ''' Recounted from the panel on every read, so it always matches the stop controls currently
    ''' shown.
    ''' </summary>
    Private ReadOnly Property StopCount As Integer
        Get
            Return CountStopInControl()
        End Get
    End Property


#Region "InitializationForm"
    ''' <summary>
    ''' Order matters: the stops must exist and the service types must be loaded before defaults
    ''' select MOTORCYCLE, and both must be in place before the first quotation attempt.
    ''' </summary>
    Public Sub New()

        InitializeComponent()

        Initialized_PickUpStopAndFirstStop()
        ' A failed city info call is reported and swallowed, so the form still opens with an empty
        ' service type list.
        Try
            InitializeServiceTypeV3()
        Catch ex As AggregateException
            LalamoveV3WebExceptionHandling.HandleAggregateException(ex, "Initialize Service Type Failed.")

        End Try
        ' Selecting the default vehicle changes the radio group's EditValue, which runs the
        ' fleet-type handler and builds the special requests for that service.
        InitializedUserFormDefaultValues()

        ' Runs the quotation check directly, since no control event has fired yet to do it.
        DeliveryOrderValueChanged_Handler()

        CalculateAndDisplayStopCount()

        ' No orders are selected on a new form, so the count starts at zero.
        lbl_OrderCount.Text = String.Format("Order count: {0}", 0.ToString)

        If DefaultSetting.sSysTheme <> "Default" Then
            LoadCustomTheme()
        End If
    End Sub

    ''' <summary>
    ''' Only called when the configured theme is not "Default"; the designer colours stay otherwise.
    ''' </summary>
    Private Sub LoadCustomTheme()
        Me.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.TopMainPanel)
        TableLayout_MainRoot.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.PanelType1)
        LayoutControl_UserForm.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.PanelType1)
        ToolStripWait.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.PanelType1)
    End Sub

    ''' <summary>
    ''' Reopens an existing Lalamove record: the base form is built first, then the GUID controller
    ''' fills its controls from the stored record.
    ''' </summary>
    Public Sub New(lalamoveGUID As Guid, IsAllowEdit As Boolean)
        Me.New()

        ' The wait dialog is closed in Finally, so it does not stay open if loading by GUID
        ' throws.
        FuncLib.ShowWaitDialog("Preparing delivery ordering page...", False, "")
        Try
            Me._lalamoveGUID_current = lalamoveGUID

            Dim quotationRecord = LalamoveDBRepo.GetLalamoveQuotationRecordByGuid(lalamoveGUID)

            Dim initializerV3 As New InitializationWithGuidControllerV3(Me)
            initializerV3.InitializedValueByGuid(lalamoveGUID)

        Finally
            FuncLib.CloseWaitDialog(Me)
        End Try
        If DefaultSetting.sSysTheme <> "Default" Then
            LoadCustomTheme()
        End If
    End Sub


    ''' <summary>
    ''' For initialization of any new delivery order with specified DocumentNo
    ''' </summary>
    ''' <param name="CreateOrderWithDocumentNo">THe DocumentNo to be ordered</param>
    ''' <remarks></remarks>
    Public Sub New(ByVal CreateOrderWithDocumentNo As String)

        'NOTES: THIS WHOLE BLOCK MUST BE ABLE TO BE CALL SEPARATELY TO REINITIALIZE/CLEAN UP CONTROL.
        Me.New()

        ' Fills the freshly built form from the given DocumentNo, relying on the stop controls and
        ' service types created by Me.New().
        Dim initializerV3 As New InitializationWithDocumentNoController(Me)
        initializerV3.InitializeNewOrderWithDocumentNo(CreateOrderWithDocumentNo)

        If DefaultSetting.sSysTheme <> "Default" Then
            LoadCustomTheme()
        End If

    End Sub


    ''' <summary>
    ''' Quotes once the form is visible, after the constructor that was used has filled in its
    ''' values.
    ''' </summary>
    Public Sub frm_Shown() Handles Me.Shown
        DoQuotationIfValid()
    End Sub


#End Region


#Region "frmLalamoveNewDeliveryOrder get all frmLalamoveStops Value"



    ''' <summary>
    ''' Returns the stops in panel order; the DirectCast relies on the panel holding only
    ''' SmartucLalamoveStop controls, which holds for everything added in this file.
    ''' </summary>
    Public Function GetSmartucLalamoveStopControls() As SmartucLalamoveStop()

        Dim resultSmartucLalamoveStopsList As New List(Of SmartucLalamoveStop)
        For Each ctrl As Control In Me.FlowPanel_Stops.Controls
            resultSmartucLalamoveStopsList.Add(DirectCast(ctrl, SmartucLalamoveStop))

        Next

        Return resultSmartucLalamoveStopsList.ToArray

    End Function


    ''' <summary>
    ''' Each checkbox's EditValue is its request name when checked and Nothing when unchecked, so
    ''' this returns the names of the ticked requests in panel order.
    ''' </summary>
    Public Function GetFormSpecialRequest() As String()

        Dim resultString As New List(Of String)

        With Me.FLP_SpecialRequest

            For Each ctrl As DevExpress.XtraEditors.CheckEdit In .Controls
                If ctrl.Checked = True AndAlso Not String.IsNullOrWhiteSpace(ctrl.EditValue) Then

                    resultString.Add(ctrl.EditValue?.ToString)

                End If
            Next

        End With

        Return resultString.ToArray

    End Function

    Public Function GetScheduleDate() As Date

        ' A delivery now is scheduled now; the date editor then holds no date.
        Return If(chk_IsDeliveryNow.Checked, Date.Now, Me.dateEdit_ScheduleDeliveryDate.DateTime)

    End Function


#End Region

#Region "Form Control Event Handler"

    ''' <summary>
    ''' Builds a removable destination, gives it the current document selection, adds it below the
    ''' others, then refreshes the count label and the document map shared by all stops.
    ''' </summary>
    Private Sub btn_AddDestination_Click(sender As Object, e As EventArgs) Handles btn_AddDestination.Click

        Dim intCurrentStopCount = CountStopInControl()
        ' The count includes the pickup stop, so at most nine destinations can exist. The new
        ' stop's title and index follow the highest index held: with pickup (0) and Destination#1
        ' (1) present, the new one becomes "Destination#2" with index 2.
        If intCurrentStopCount = 10 Then
            MessageBox.Show("Maximum of 10 stops (including pick up) limited reach! Can not add another stop.")
            Exit Sub
        End If

        Dim intNewStopIndex As Integer = GetSmartucLalamoveStopControls().Max(Function(s) s.StopIndex) + 1
        Dim strStopTitle = String.Format("Destination#{0}", intNewStopIndex.ToString)
        ' RemoveDestinationAction is passed as the remove callback, so deleting this stop later
        ' recounts and re-quotes.
        Dim stopControl As New SmartucLalamoveStop(strStopTitle, False, intNewStopIndex, AddressOf RemoveDestinationAction, AddressOf DoRaiseEventAfterSmartucLalamoveStopPopUp)

        AddActionHandlerToUCStop(stopControl)


        ' A new stop starts with the same list of selected documents as the existing stops.
        Dim selectedDocNo() As String = GetSelectDocumentNoArray()
        stopControl.UpdateDocumentSelection(selectedDocNo)

        Me.FlowPanel_Stops.Controls.Add(stopControl)

        ' The flow break keeps each stop on its own row.
        FlowPanel_Stops.SetFlowBreak(stopControl, True)

        CalculateAndDisplayStopCount()

        GetSelectedOrderIn_AllUcLalamoveStops_AndUpdateAllControl()

    End Sub

    Private Sub frm_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode
            Case Keys.Escape
                Me.Close()
        End Select

    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub


    Private Sub btnPlaceOrder_Click(sender As Object, e As EventArgs) Handles btnPlaceOrder.Click

        DoPlaceOrderRequest()

    End Sub


#End Region


    ''' <summary>
    ''' A service type change rebuilds the special requests for that service, then re-quotes with
    ''' the new vehicle.
    ''' </summary>
    Private Sub rg_FleetTypeSelection_EditValueChanged(sender As Object, e As EventArgs) Handles rg_FleetTypeSelection.EditValueChanged

        Try
            ChangeSpecialRequest_OnChangeServiceTypeSelection_V3()
            DoQuotationIfValid()

        Catch ex As AggregateException
            LalamoveV3WebExceptionHandling.HandleAggregateException(ex, "Failed to get order detail.")

        End Try

    End Sub

    ''' <summary>
    ''' Besides the Add Destination click, this is wired to each stop's address button and to each
    ''' special-request checkbox, so any of those edits triggers a quotation attempt.
    ''' </summary>
    Private Sub DeliveryOrderValueChanged_Handler() Handles btn_AddDestination.Click


        DoQuotationIfValid()

    End Sub


    ''' <summary>
    ''' A scheduled date is only editable when delivery is not immediate; GetScheduleDate ignores
    ''' the editor otherwise.
    ''' </summary>
    Private Sub ce_IsDeliveryNow_CheckedChanged(sender As Object, e As EventArgs) Handles chk_IsDeliveryNow.CheckedChanged
        Me.dateEdit_ScheduleDeliveryDate.Enabled = Not chk_IsDeliveryNow.Checked
    End Sub

    ''' <summary>
    ''' Choosing orders again resets the DocumentNo choices at the destinations, so the user
    ''' confirms first when a selection already exists.
    ''' </summary>
    Private Sub btn_ChooseOrder_Click(sender As Object, e As EventArgs) Handles btn_ChooseOrder.Click

        If _selectedDocumentNoDR IsNot Nothing AndAlso _selectedDocumentNoDR.Count > 0 Then

            Dim result = FuncLib.ShowConfirmDialog("Selecting order will reset DocumentNo selection in destination info. Are you sure you want to proceed?")
            If result <> Windows.Forms.DialogResult.Yes Then
                Exit Sub
            End If
        End If

        popUp_OrderSelection()

        ' Nothing after the popup means no orders were chosen; the ordering buttons are then
        ' disabled.
        If _selectedDocumentNoDR IsNot Nothing Then

            CheckDocumentQuoteOrPlaceOrder()

            Dim documentNoSelected() As String = GetSelectDocumentNoArray()
            ' Service type and schedule time are taken from the stored defaults of the chosen
            ' documents.
            SetDefaultValueBySelectedDocumentNo(documentNoSelected)

        Else

            IsDeliveryOrderAllow(False)

        End If


    End Sub

    Private Sub btnGetQuotation_Click(sender As Object, e As EventArgs) Handles btnGetQuotation.Click

        DobtnGetQuoatationClick()

    End Sub




    ''' <summary>
    ''' Looks up the total price of the current quotation, lets the user split it into per-document
    ''' customer fees, and saves the result as a QUOTED record.
    ''' </summary>
    Private Sub btn_AddAcCSD_V3_Click(sender As Object, e As EventArgs) Handles btnAddAcCSD.Click


        Dim customerFee As Decimal

        Dim getQuotationResponse As GetQuotationDetail_Response = Nothing


        Try
            Dim getQuotationController As New LalamoveV3_GetQuotationDetail_Controller

            getQuotationResponse = getQuotationController.GetQuotationDetail(_quotationID)
        Catch ex As AggregateException
            LalamoveV3WebExceptionHandling.HandleAggregateException(ex, "Failed to get quotation detail.")

        End Try

        ' Any missing response or data, including a failed call above, gives 0 here.
        customerFee = If(getQuotationResponse?.data?.GetTotalPrice(), 0D)

        ' A zero price is treated as no quotation, so the popup is never opened without a fee.
        If customerFee = 0 Then
            FuncLib.ShowWaitDialog(String.Format("No Quotation response from quotation ID({0})", _quotationID), True, "")
            Exit Sub
        End If

        Dim frmPopupLalamove = New frmPopupLalamoveInsertDeliveryFee(_selectedDocumentNoDR, customerFee)
        frmPopupLalamove.ShowDialog()


        If frmPopupLalamove.IsSaveAcCSDRecord = True Then

            Dim dbSaverV3 As New frmLalamoveNewDeliveryOrder_QuotedDbRepo_V3(Me)

            Try
                ' Saves the document-to-stop-position map together with the per-document fees
                ' entered in the popup.
                dbSaverV3.DoSaveQuotationInfo(_quotationID, GetDocumentOrderSelectedInStopsIndexDictionary(), frmPopupLalamove.DocNo_CustomerFee_Dictionary)
                Me.IsTransactionSuccess = True
                Me.SavedOrderStatus = LalamoveDeliveryStatusEnum.QUOTED
                FuncLib.ShowWaitDialog("Order quoted. Please confirm payment with customer.", True, "")
                ' Closing only after a successful save leaves the form open for another try when
                ' saving fails.
                Me.Close()

            Catch ex As AggregateException
                LalamoveV3WebExceptionHandling.HandleAggregateException(ex, "Failed to save quotation Detail.")
            End Try
        End If
        ' Disposed on every path through this branch, since ShowDialog does not dispose the popup.
        frmPopupLalamove.Dispose()

    End Sub

    Private Sub btn_Pricebreakdown_Click(sender As Object, e As EventArgs) Handles btn_Pricebreakdown.Click
        ShowPriceBreakdownForm(_quotationID)
    End Sub

#Region "Form Initialization"

    ''' <summary>
    ''' Pickup (index 0) and Destination#1 (index 1) are always created and cannot be deleted; the
    ''' pickup gets no popup callback and Destination#1 gets no remove callback.
    ''' </summary>
    Private Sub Initialized_PickUpStopAndFirstStop()

        Dim uc_PickupStops As New SmartucLalamoveStop("Pickup", True, 0)
        uc_PickupStops.CanBeDelete = False

        AddActionHandlerToUCStop(uc_PickupStops)

        Me.FlowPanel_Stops.Controls.Add(uc_PickupStops)
        Me.FlowPanel_Stops.SetFlowBreak(uc_PickupStops, True)

        Dim uc_StopDestination_1 As New SmartucLalamoveStop("Destination#1", False, 1, Nothing, AddressOf DoRaiseEventAfterSmartucLalamoveStopPopUp)

        uc_StopDestination_1.CanBeDelete = False

        AddActionHandlerToUCStop(uc_StopDestination_1)
        Me.FlowPanel_Stops.Controls.Add(uc_StopDestination_1)
        Me.FlowPanel_Stops.SetFlowBreak(uc_StopDestination_1, True)
    End Sub

    ''' <summary>
    ''' Fills the vehicle radio group from the city info response; when that response, its data or
    ''' the city's service info is missing, the group stays empty.
    ''' </summary>
    Private Sub InitializeServiceTypeV3()

        rg_FleetTypeSelection.Properties.Items.Clear()

        Dim getcity As New LalamoveV3_GetCityInfo_Controller

        Try
            FuncLib.ShowWaitDialog("Getting City Market Info.", False, "")
            _cityInfoResponse = getcity.GetCityInfo


        Finally
            FuncLib.CloseWaitDialog(Me)
        End Try

        If _cityInfoResponse Is Nothing OrElse _cityInfoResponse.data Is Nothing Then
            Exit Sub

        End If

        Dim cityInfoCanOrderService = getcity.GetCityServiceInfoByLOCODE(_cityInfoResponse)

        If cityInfoCanOrderService Is Nothing Then
            Exit Sub
        End If

        Dim serviceOrders As New List(Of String)
        For Each cityService As Service In cityInfoCanOrderService.services
            Dim serviceKeyName = cityService.key

            serviceOrders.Add(serviceKeyName)
        Next

        ' MOTORCYCLE goes first and CAR second, then the remaining keys in response order; for
        ' VAN, CAR, MOTORCYCLE the list becomes MOTORCYCLE, CAR, VAN.
        Dim reOrder = New List(Of String)
        If serviceOrders.Contains("MOTORCYCLE") Then
            serviceOrders.Remove("MOTORCYCLE")
            reOrder.Add("MOTORCYCLE")
        End If

        If serviceOrders.Contains("CAR") Then
            serviceOrders.Remove("CAR")
            reOrder.Add("CAR")
        End If

        reOrder.AddRange(serviceOrders)

        For Each serviceKey In reOrder

            ' The service key is both the item value and its caption, so EditValue holds the key
            ' read elsewhere.
            Dim rgItem As New DevExpress.XtraEditors.Controls.RadioGroupItem(serviceKey, serviceKey)

            rg_FleetTypeSelection.Properties.Items.Add(rgItem)

        Next

    End Sub

    Private Sub InitializedUserFormDefaultValues()

        Me.chk_IsDeliveryNow.Checked = True
        Me.dateEdit_ScheduleDeliveryDate.Enabled = False
        ' Past dates cannot be picked; SetDefaultValueBySelectedDocumentNo also applies only
        ' future default times.
        Me.dateEdit_ScheduleDeliveryDate.Properties.MinValue = Date.Now

        ' If MOTORCYCLE is not offered the index is -1 and no vehicle is selected.
        Dim indexOfMotorSelected = rg_FleetTypeSelection.Properties.Items.GetItemIndexByValue("MOTORCYCLE")

        rg_FleetTypeSelection.SelectedIndex = indexOfMotorSelected


    End Sub

#End Region

#Region "General Form Method"

    ''' <summary>
    ''' Editing a stop's address triggers a quotation attempt.
    ''' </summary>
    Private Sub AddActionHandlerToUCStop(userControlStop As SmartucLalamoveStop)
        AddHandler userControlStop.btnEdit_Address.Click, AddressOf DeliveryOrderValueChanged_Handler
    End Sub


    Private Sub CalculateAndDisplayStopCount()

        Dim lblString As String

        lblString = "Stop Count: {0}"

        Me.lbl_StopCount.Text = String.Format(lblString, StopCount.ToString)

    End Sub

    ''' <summary>
    ''' Callback run by a destination stop on removal: refreshes the count, re-quotes with the
    ''' remaining stops, then rebuilds the shared document map.
    ''' </summary>
    Private Sub RemoveDestinationAction()
        CalculateAndDisplayStopCount()
        Me.DeliveryOrderValueChanged_Handler()
        GetSelectedOrderIn_AllUcLalamoveStops_AndUpdateAllControl()
    End Sub


    ''' <summary>
    ''' Counts only SmartucLalamoveStop controls, so the pickup is included in the total.
    ''' </summary>
    Private Function CountStopInControl() As Integer
        Dim intStopCount = 0

        For Each ctrl As Control In Me.FlowPanel_Stops.Controls
            If TypeOf (ctrl) Is SmartucLalamoveStop Then
                intStopCount += 1
            End If

        Next

        Return intStopCount
    End Function

    ''' <summary>
    ''' A valid form is quoted by the same path as the Get Quotation button; an invalid one disables
    ''' placing an order and saving AcCSD, and shows that nothing is quoted.
    ''' </summary>
    Private Sub DoQuotationIfValid()

        Dim quotationValidator As New LalamoveNewDeliveryOrder_Quotation_Validator(Me)

        Dim isValid = quotationValidator.ValidateUserInput

        If isValid = True Then
            DobtnGetQuoatationClick()
        Else

            IsDeliveryOrderAllow(False)

            Me.lbl_DeliveryCost.Text = "Order not quoted."
        End If

    End Sub


    Private Sub DoRaiseEventAfterSmartucLalamoveStopPopUp()


        GetSelectedOrderIn_AllUcLalamoveStops_AndUpdateAllControl()

    End Sub

#End Region

#Region "Get Selected Drop Off DocumentNo"

    ''' <summary>
    ''' Builds the DocumentNo-to-stop map once and hands the same map to every stop control.
    ''' </summary>
    Private Sub GetSelectedOrderIn_AllUcLalamoveStops_AndUpdateAllControl()

        Dim dicSelectedOrderInStops = GetDocumentOrderSelectedInStopsDictionary()

        Dim stop_controlArray = GetSmartucLalamoveStopControls()

        For Each stopCtrl In stop_controlArray
            stopCtrl.SetOrderSelected_ucLalamoveForms_Dic(dicSelectedOrderInStops)

        Next

    End Sub


    ''' <summary>
    ''' Get the Selected DocumentNo of the currently selected LalamoveDropOffStops.
    ''' Return Format Dictionary(Of String:DocumentNo, SmartucLalamoveStop:Control)
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function GetDocumentOrderSelectedInStopsDictionary() As Dictionary(Of String, SmartucLalamoveStop)


        Dim stop_controlArray = GetSmartucLalamoveStopControls()
        Dim DocNo_StopDictionary As New Dictionary(Of String, SmartucLalamoveStop)



        For Each controlStop As SmartucLalamoveStop In stop_controlArray
            ' Stops with no selected documents add nothing to the map.
            If controlStop.SelectedDocNoDropOff IsNot Nothing AndAlso controlStop.SelectedDocNoDropOff.Length > 0 Then

                For Each documentNo In controlStop.SelectedDocNoDropOff
                    ' Each DocumentNo may be selected at only one stop; a duplicate across stops
                    ' makes Add throw ArgumentException.
                    DocNo_StopDictionary.Add(documentNo, controlStop)
                Next

            End If
        Next

        Return DocNo_StopDictionary
    End Function
    ''' <summary>
    ''' Same walk as the map above, but it records each document's position in the panel instead of
    ''' the control, for saving the quotation.
    ''' </summary>
    Private Function GetDocumentOrderSelectedInStopsIndexDictionary() As Dictionary(Of String, Integer)


        Dim stop_controlArray = GetSmartucLalamoveStopControls()
        Dim DocNo_StopIndex_Dictionary As New Dictionary(Of String, Integer)



        For Each controlStop As SmartucLalamoveStop In stop_controlArray
            If controlStop.SelectedDocNoDropOff IsNot Nothing AndAlso controlStop.SelectedDocNoDropOff.Length > 0 Then

                ' The stop's position, which is the index its stop is saved under.
                Dim stopIndex As Integer = Array.IndexOf(stop_controlArray, controlStop)

                For Each documentNo In controlStop.SelectedDocNoDropOff
                    ' As above, a DocumentNo selected at two stops makes Add throw.
                    DocNo_StopIndex_Dictionary.Add(documentNo, stopIndex)
                Next

            End If
        Next

        Return DocNo_StopIndex_Dictionary
    End Function

#End Region


#Region "Initialize frmLalamoveNewDeliveryOrder Environment"

    ''' <summary>
    ''' Uses the cached city info when it exists and only calls the API when it is missing, then
    ''' swaps the special-request checkboxes for those of the selected service.
    ''' </summary>
    Private Sub ChangeSpecialRequest_OnChangeServiceTypeSelection_V3()

        Dim Controller = New LalamoveV3_GetCityInfo_Controller

        Try
            FuncLib.ShowWaitDialog("Getting City Market info...", False, "")
            If _cityInfoResponse Is Nothing Then
                _cityInfoResponse = Controller.GetCityInfo
            End If

        Finally
            FuncLib.CloseWaitDialog(Me)
        End Try


        If _cityInfoResponse Is Nothing Then
            Exit Sub
        End If

        Dim cityInfo_Selected As GetCityInfo_Response.DataResponse = Controller.GetCityServiceInfoByLOCODE(_cityInfoResponse)

        Dim strServiceType_Selected As String = Me.rg_FleetTypeSelection.EditValue
        ' A service key missing from the city info leaves the old checkboxes in place.
        Dim service_Selected = cityInfo_Selected.services.Where(Function(row) row.key = strServiceType_Selected).FirstOrDefault

        If service_Selected Is Nothing Then
            Exit Sub

        End If

        Dim specialRequests = service_Selected.specialRequests


        ' Controls.Clear does not dispose the removed checkboxes, so they are copied out first and
        ' disposed here.
        Dim oldRequestControls = Me.FLP_SpecialRequest.Controls.Cast(Of Control)().ToArray()
        Me.FLP_SpecialRequest.Controls.Clear()
        For Each oldCtrl In oldRequestControls
            oldCtrl.Dispose()
        Next

        For Each sr In specialRequests

            Dim ceSpecialRequE As New CheckEdit

            Dim sr_name = sr.name
            ceSpecialRequE.Name = $"ce_{sr_name}"
            ceSpecialRequE.Text = sr.description
            ceSpecialRequE.Font = New Font("Tahoma", 12)
            ceSpecialRequE.ForeColor = Color.Black

            ceSpecialRequE.Margin = New Padding(left:=20, top:=5, right:=3, bottom:=0)
            ' Checked gives the request name as EditValue and unchecked gives Nothing, which is
            ' what GetFormSpecialRequest reads.
            ceSpecialRequE.Properties.ValueChecked = sr_name
            ceSpecialRequE.Properties.ValueUnchecked = Nothing

            ceSpecialRequE.Checked = False
            ceSpecialRequE.AutoSizeInLayoutControl = True
            ceSpecialRequE.Size = ceSpecialRequE.CalcBestSize()

            Me.FLP_SpecialRequest.Controls.Add(ceSpecialRequE)

            ' Ticking or clearing a request triggers a quotation attempt.
            AddHandler ceSpecialRequE.EditValueChanged, AddressOf DeliveryOrderValueChanged_Handler
        Next

    End Sub
#End Region


#Region "SetUserInterface Following with Document Process"

    ''' <summary>
    ''' Controls whether the buttons can be clicked; which of the two is visible is set in
    ''' CheckDocumentQuoteOrPlaceOrder.
    ''' </summary>
    Private Sub IsDeliveryOrderAllow(IsAllowed As Boolean)
        btnPlaceOrder.Enabled = IsAllowed
        btnAddAcCSD.Enabled = IsAllowed
    End Sub

    ''' <summary>
    ''' Takes the first default row of each document, skipping documents that have none, then
    ''' applies the defaults of the row with the latest CreateDate; if documents A (10:00) and B
    ''' (12:00) both have rows, B's service type is used.
    ''' </summary>
    Private Sub SetDefaultValueBySelectedDocumentNo(documentArray As String())

        Dim dtCreateDeliveryOrend As New LalamoveDataSet.AcLalamoveCreateDeliveryOrderWithDefaultValueDataTable

        For Each document In documentArray
            Dim dtLalamoveDelivery As LalamoveDataSet.AcLalamoveCreateDeliveryOrderWithDefaultValueDataTable = LalamoveDBRepo.GetLalamoveDODefaultValueByDocNo(document)

            If dtLalamoveDelivery.Rows.Count > 0 Then

                dtCreateDeliveryOrend.ImportRow(dtLalamoveDelivery.Rows(0))
            End If

        Next

        ' The imported rows are marked unchanged, since the table is only read afterwards.
        dtCreateDeliveryOrend.AcceptChanges()

        If dtCreateDeliveryOrend.Rows.Count > 0 Then

            Dim orderRows = From col In dtCreateDeliveryOrend Order By CDate(col("CreateDate")) Descending

            Dim latestRows = orderRows.First

            Dim latestSetServiceType = latestRows.DefaultVehicleServiceType
            SetServiceTypeValue(latestSetServiceType)


            Dim datetimeDefaultDeliveryTime = latestRows.DefaultDeliveryScheduleTime
            ' A stored time that is not in the future is ignored and the editor keeps its value.
            If datetimeDefaultDeliveryTime > Date.Now Then
                dateEdit_ScheduleDeliveryDate.DateTime = datetimeDefaultDeliveryTime
            End If


        End If
    End Sub


    ''' <summary>
    ''' Check if any of the selected DocumentNo have AcCSD (Document_CustomerDeliveryAccount_Source_Info) record(s).
    ''' If yes, do not show button Placed Order, instead show Insert AcCSD button.
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub CheckDocumentQuoteOrPlaceOrder()

        ' Only one of the two buttons is visible at a time: a hold bill in the selection shows the
        ' AcCSD button, otherwise Place Order is shown.
        Dim isAnyHoldBill = CheckHasHoldBillInSelectedDocumentNo()

        If isAnyHoldBill Then
            btnPlaceOrder.Visible = False
            btnAddAcCSD.Visible = True
        Else
            btnPlaceOrder.Visible = True
            btnAddAcCSD.Visible = False
        End If


    End Sub

#End Region


End Class
