' Builds and places a Lalamove delivery order from this form, and can also refill the form from an
' order that was saved earlier under a guid. When refilling, InitializationWithGuidControllerV3
' reads the master, detail and quotation records and copies them into the form's stop controls.
' For a new quote, the stop controls are validated, turned into a quotation request, and the
' returned stop ids are written back onto the controls. Several members share two fields:
' _quotationID, set by a successful quotation and later read by the place-order popup and the
' price breakdown, and _selectedDocumentNoDR, set by the order selection popup and read by every
' document check. Placing an order only goes ahead while btnPlaceOrder is visible and enabled, and
' it first runs the same document-assignment check that quotation uses.
Imports LalamoveAPI
Imports TouchFNB.SmartLalamoveAPI.Enums
Imports TouchFNB.SmartLalamoveAPI.FleetType
Imports TouchFNB.SmartLalamoveAPI.V3.Enums
Imports TouchFNB.SmartLalamoveAPI.V3.Enums.CODOptions
Imports TouchFNB.SmartLalamoveAPI.V3.Enums.DeliveryStatusV3
Imports TouchFNB.SmartLalamoveAPI.V3.Enums.ServiceType

Partial Public Class frmLalamoveNewDeliveryOrder
    Inherits System.Windows.Forms.Form

#Region "Init By Guid V3"
    Partial Private Class InitializationWithGuidControllerV3
        ''' <summary>
        ''' The form whose controls this controller fills; every Set step writes through it.
        ''' </summary>
        Private _frm As frmLalamoveNewDeliveryOrder
        Sub New(frm As frmLalamoveNewDeliveryOrder)
            _frm = frm
        End Sub

        '''Initialized user form data by guid from master and detail record.
        Public Sub InitializedValueByGuid(guid As Guid)
            ' The Finally closes the wait dialog even when a missing master or detail record
            ' throws, and the exception still reaches the caller.
            Try
                ' For example, step 3 shows as "(3/7) Set scheduled time...".
                Dim typicalLoadingMessageFormat As String = "({0}/7) {1}..."
                Dim lalamoveDOMTa = New LalamoveDataSetTableAdapters.lalamoveDS_AcLalamoveDeliveryOrderMTableAdapter()
                Dim lalamoveDOMDataTable = lalamoveDOMTa.GetDataByGUID(guid)
                If lalamoveDOMDataTable.Rows.Count < 1 Then
                    Throw New DataException($"No Lalamove Master Order with Guid {guid.ToString()}")
                End If
                ' Only the first row returned for the guid is used.
                Dim lalamoveDOM As LalamoveDataSet.AcvwLalmoveDeliveryOrderMRow = lalamoveDOMDataTable.Rows(0)

                ShowWaitDialog(String.Format(typicalLoadingMessageFormat, "1", "Set Service Type Value"), False, "")
                Dim serviceType = lalamoveDOM.ServiceType
                _frm.SetServiceTypeValueV3(serviceType)

                ShowWaitDialog(String.Format(typicalLoadingMessageFormat, "2", "Set previous selected Document"), False, "")
                ' Builds a map from document number to stop index. The map is used twice: step 2
                ' marks the chosen documents, and step 4 gives each destination its own documents.
                Dim selectedDocumentNoToStopIndex = GetSelectedDocumentNoStopIndex(guid)
                SetDocumentNoSelected(selectedDocumentNoToStopIndex)

                ShowWaitDialog(String.Format(typicalLoadingMessageFormat, "3", "Set scheduled time"), False, "")
                SetScheduleTime(lalamoveDOM.ScheduleAt)

                'Get stop info in detail record table
                Dim lalamoveDODTa = New LalamoveDataSetTableAdapters.lalamoveDS_AcLalamoveDeliveryOrderDTableAdapter()
                ' Detail rows are in stop order: row 0 is the pickup and the rows after it are
                ' destinations.
                Dim lalamoveDODDataTable = lalamoveDODTa.GetDataByAcLalamoveGUID(guid)
                If lalamoveDODDataTable.Rows.Count < 1 Then
                    Throw New DataException($"No Lalamove Detail Order with Guid {guid.ToString()}")
                End If

                ' Copied to an array so that each row position can be used directly as the stop
                ' index.
                Dim araryDetailRecord = lalamoveDODDataTable.AsEnumerable().ToArray()

                ShowWaitDialog(String.Format(typicalLoadingMessageFormat, "4", "Setting each destination info"), False, "")
                SetAddressInfoByDetailRecords(araryDetailRecord, selectedDocumentNoToStopIndex)

                ShowWaitDialog(String.Format(typicalLoadingMessageFormat, "5", "Set special request"), False, "")
                SetAddtionalServices(lalamoveDOM.AdditionalServices)

                ' The quotation record can be missing; the price label is then left as it was.
                Dim lalamoveDOQ = LalamoveDBRepo.GetLalamoveQuotationRecordByGuid_V3(guid)
                ShowWaitDialog(String.Format(typicalLoadingMessageFormat, "6", "Set Quoted Price and currency"), False, "")
                If lalamoveDOQ IsNot Nothing Then
                    _frm.SetPriceAndCurrency(lalamoveDOQ.TotalFeeCurrency, lalamoveDOQ.TotalFee)
                End If
                ShowWaitDialog(String.Format(typicalLoadingMessageFormat, "7", "Almost ready"), False, "")
                If lalamoveDOM IsNot Nothing Then
                    _frm.IsDeliveryOrderAllow(True)
                End If
                _frm.CheckDocumentQuoteOrPlaceOrder()

            Finally
                CloseWaitDialog(_frm)
            End Try
        End Sub

        '''Set read only data of each stop from lalamove detail record
        Private Sub SetAddressInfoByDetailRecords(detailRows() As LalamoveDataSet.AcLalamoveDeliveryOrderDRow, selectedDocumentNoToStopIndex As Dictionary(Of String, Integer))
            ' Adds stop controls until there are as many as detail rows, counting again after each
            ' add. For example, 3 rows and 2 existing controls cause one FormAddStopUserControl(2)
            ' call. Extra controls that already exist are never removed.
            Dim ctrlStops = detailRows.Length
            Dim currentStopCount = _frm.CountStopInControl()
            Do While currentStopCount < ctrlStops
                Me.FormAddStopUserControl(currentStopCount)
                currentStopCount = _frm.CountStopInControl()
            Loop

            'Set first stops
            SetPickUpLocationInformation(detailRows(0))

            'Set all destination info
            For i = 1 To detailRows.Length - 1
                ' Each destination control is found by its StopIndex, so a control with StopIndex
                ' i must exist for every row i.
                SetUserControlAddressInfoByStopByIndex(detailRows(i), i)
            Next

            'Set document selection
            For i = 1 To detailRows.Length - 1
                ' Scans the whole map for each stop. For example, {INV1:1, INV2:2, INV3:1} gives
                ' stop 1 {INV1, INV3} and stop 2 {INV2}.
                Dim selectedDocumentList = New List(Of String)
                For Each stopDocument In selectedDocumentNoToStopIndex
                    Dim [DocumentNumber] = stopDocument.Key
                    Dim iStop = stopDocument.Value
                    If iStop = i Then
                        selectedDocumentList.Add([DocumentNumber])
                    End If
                Next
                Dim stop_ = _frm.GetSmartucLalamoveStopControlByIndex(i)
                ' Replaces the stop's earlier drop-off selection rather than adding to it.
                stop_.SelectedDocNoDropOff = selectedDocumentList.ToArray

            Next

        End Sub
        ''' <summary>
        ''' Creates a destination control labelled "Destination#n" and hooks it to the form's remove
        ''' and pop-up callbacks.
        ''' </summary>
        Private Sub FormAddStopUserControl(numberUserControl As Integer)
            With _frm
                Dim stopControl As New SmartucLalamoveStop(String.Format("Destination#{0}", numberUserControl.ToString),
                                                           False, numberUserControl, AddressOf .RemoveDestinationAction, AddressOf .DoRaiseEventAfterSmartucLalamoveStopPopUp)

                ' Handlers are attached before the control is shown in the panel.
                .AddActionHandlerToUCStop(stopControl)

                .FlowPanel_Stops.Controls.Add(stopControl)
                ' The flow break puts each stop on its own row of the panel.
                .FlowPanel_Stops.SetFlowBreak(stopControl, True)
            End With
        End Sub

        '''Set read only data of stop from lalamove detail record
        Private Sub SetUserControlAddressInfoByStopByIndex(detailRecord As LalamoveDataSet.AcLalamoveDeliveryOrderDRow, stopIndex As Integer)
            ' Both coordinates stay Nothing unless both stored values are present.
            Dim latitude As String = Nothing
            Dim longitude As String = Nothing

            With DirectCast(detailRecord.Table, LalamoveDataSet.AcLalamoveDeliveryOrderDDataTable)

                ' Read through the column indexer first because a typed row property throws when
                ' the field is DBNull.
                Dim DMSLat = detailRecord(.StopLatitudeColumn)
                Dim DMSLng = detailRecord(.StopLongitudeColumn)

                Dim dmsStopLatitude As String = If(IsDBNull(DMSLat), Nothing, detailRecord.StopLatitude)
                Dim dmsStopLongitude As String = If(IsDBNull(DMSLng), Nothing, detailRecord.StopLongitude)

                ' If only one coordinate is stored, both are dropped, so a stop never gets half a
                ' position.
                If Not String.IsNullOrWhiteSpace(dmsStopLongitude) AndAlso Not String.IsNullOrWhiteSpace(dmsStopLatitude) Then
                    latitude = dmsStopLatitude
                    longitude = dmsStopLongitude
                End If

                Dim address = detailRecord.StopAddress

                Dim contactNumber As String = String.Empty
                Dim contactName As String = String.Empty


                ' Nothing if no control has this StopIndex, and the property assignments below
                ' would then fail.
                Dim stop_ = _frm.GetSmartucLalamoveStopControlByIndex(stopIndex)

                Dim remarkTextOnly As String = String.Empty
                Dim remarkCleaned As String = String.Empty

                '-----SET DESTINATION INFORMATION
                contactNumber = detailRecord.DeliveryInfoToContactNumber
                contactName = detailRecord.DeliveryInfoToContactName

                'Set company and remark
                Dim InternalRemark = detailRecord(.RemarkColumn)
                Dim val = If(IsDBNull(InternalRemark), String.Empty, InternalRemark.ToString)
                ' The same cleaned remark fills both the user remark and the generated remark.
                remarkCleaned = stop_.CleanGeneratedRemark(val)
                remarkTextOnly = remarkCleaned

                stop_.Latitude = latitude
                stop_.Longitude = longitude
                stop_.Address = address
                stop_.ContactName = contactName
                stop_.ContactPhoneNumber = contactNumber
                stop_.UserRemark = remarkTextOnly
                stop_.LalamoveGeneratedRemark = remarkCleaned

                Dim _StopId = detailRecord(.StopIdColumn)
                ' A null StopId leaves the id as Nothing; the next quotation fills it by matching
                ' addresses.
                stop_.LalamoveStopId = If(IsDBNull(_StopId), Nothing, detailRecord.StopId)
                stop_.btnEdit_Address.Text = address
                ' Called after all the properties are set, so the address pop-up receives the
                ' values just assigned.
                stop_.SetPropertiesIntoPopUpAddressInfo()
            End With


        End Sub

    End Class
#End Region


#Region "Getting Quoatation and Show Price Breadown"

    ''' <summary>
    ''' Runs a quotation and turns ordering on or off from its result. A validation error is raised
    ''' as InvalidProgramException, is not caught, and reaches the caller.
    ''' </summary>
    Private Sub DobtnGetQuoatationClick()
        ShowWaitDialog("Getting order quotation...", False, "")

        Dim b = GetDeliveryOrderQuotationV3()
        If b = True Then
            Me.IsDeliveryOrderAllow(True)
        Else
            Me.IsDeliveryOrderAllow(False)
        End If

        CloseWaitDialog(Me)
    End Sub

    ''' <summary>
    ''' Returns True when every document picked in the order selection popup is assigned to some
    ''' stop, or when the user agrees to continue without them. No selected documents also gives
    ''' True.
    ''' </summary>
    Private Function CheckAllDocNoIsAssign() As Boolean
        ' Keyed by document number, which is why ContainsKey is checked against each selected
        ' number.
        Dim dictStopIndexDocumentDR = Me.GetDocumentOrderSelectedInStopsDictionary
        Dim sltDocuments As String() = GetSelectDocumentNoArray()

        Dim nonExistInDestination = New List(Of String)
        For Each doc In sltDocuments
            If Not dictStopIndexDocumentDR.ContainsKey(doc) Then
                nonExistInDestination.Add(doc)
            End If
        Next

        If nonExistInDestination.Count < 1 Then
            Return True
        End If

        ' For example, if INV2 and INV3 are unassigned, the message reads "INV2 INV3 did not
        ' assign to any destination...".
        Dim str = String.Join(" ", nonExistInDestination.ToArray)
        Dim msg = "{0} did not assign to any destination. Do you wish to continue?"
        Dim msgText = String.Format(msg, str)

        Dim mbs = ShowConfirmDialog(msgText)

        Return If(mbs = Windows.Forms.DialogResult.Yes, True, False)

    End Function

    Private Function GetDeliveryOrderQuotationV3() As Boolean
        ' Stops before any request is sent if the user declines to continue with unassigned
        ' documents.
        If Not Me.CheckAllDocNoIsAssign() Then
            Return False
        End If

        Try
            Dim quotationController = New LalamoveNewDeliveryOrder_QuotationControllerV3(Me)
            Dim quotationResponse = quotationController.GetQuotation()

            ' A Nothing response also covers an AggregateException that DoQuotationRequest already
            ' handled.
            If quotationResponse Is Nothing OrElse quotationResponse.data Is Nothing Then
                ShowWaitDialog("Quotation failed. No response data.", True, "")
                Return False
            End If

            ' Kept in the form, because the place-order popup and the price breakdown both need
            ' this id.
            _quotationID = quotationResponse?.data?.quotationId

            Dim responseData = quotationResponse.data
            Dim currency = responseData.GetCurrency()
            Dim totalPrice = responseData.GetTotalPrice()
            ' The label text is the currency and the price joined by a single space.
            SetPriceAndCurrency(currency, totalPrice.ToString())

            Return True

        Catch ae As AggregateException
            ' Only AggregateException is caught here; other exceptions propagate once the Finally
            ' has closed the dialog.
            LalamoveV3WebExceptionHandling.HandleAggregateException(ae, "Get Quotation Error")
            Return False
        Finally
            CloseWaitDialog(Me)
        End Try
    End Function

    ''' <summary>
    ''' Turns the form's stop controls into a quotation request and copies the returned stop ids
    ''' back onto the controls.
    ''' </summary>
    Private Class LalamoveNewDeliveryOrder_QuotationControllerV3
        Private _frmLalamoveNewDeliveryOrder As frmLalamoveNewDeliveryOrder

        Sub New(frm As frmLalamoveNewDeliveryOrder)
            _frmLalamoveNewDeliveryOrder = frm
        End Sub
        Public Function GetQuotation() As SmartLalamoveAPI.V3.POCO.GetQuotation_Response
            Dim validator = New LalamoveNewDeliveryOrder_Quotation_Validator(Me._frmLalamoveNewDeliveryOrder)
            ' If validation fails, all collected errors are thrown together in one
            ' InvalidProgramException message.
            validator.ValidateUserInput()

            Dim ErrorString As String = validator.ErrorStringBuilder.ToString()

            If Not validator.IsValid Then
                Dim sb = New Text.StringBuilder("There is error found in form: ")
                sb.AppendLine()
                sb.AppendLine(ErrorString)
                Throw New InvalidProgramException(sb.ToString())
            End If

            ' EditValue holds the service type string that SetServiceTypeValueV3 assigns.
            Dim serviceType As String = _frmLalamoveNewDeliveryOrder.rg_FleetTypeSelection.EditValue

            ' Position 0 is the pickup and the rest are destinations, which matches how the two
            ' request-parameter methods below split the array.
            Dim wayPoint = _frmLalamoveNewDeliveryOrder.GetSmartucLalamoveStopControls

            Dim wayPointPickup = Me.GetFormFirstWayPointParam(wayPoint)
            Dim wayPointDest = Me.GetFormDestinationWayPointParam(wayPoint)

            Dim scheduleDateTime = _frmLalamoveNewDeliveryOrder.GetFormDeliveryDateTime

            Dim specialRequest = _frmLalamoveNewDeliveryOrder.GetFormSpecialRequest

            Dim quotationResponse = DoQuotationRequest(serviceType, wayPointPickup, wayPointDest, scheduleDateTime, specialRequest)

            If quotationResponse Is Nothing OrElse quotationResponse.data Is Nothing Then
                Return quotationResponse
            End If


            '---- Assign the stop id from quotation result
            Dim stopsReturns = quotationResponse.data.stops
            ' Matches each control to a returned stop by exact address text. Controls with no
            ' match keep their old id, and controls with duplicate addresses all get the first
            ' match.
            For Each stop_ In wayPoint
                Dim corresponding As SmartLalamoveAPI.V3.POCO.GetQuotation_Response.DeliveryStop = (From deliveryStop In stopsReturns
                                                                                                    Where deliveryStop.address.Equals(stop_.Address)
                                                                                                    ).FirstOrDefault
                If corresponding Is Nothing Then
                    Continue For
                Else
                    stop_.LalamoveStopId = corresponding.stopId
                End If
            Next

            Return quotationResponse

        End Function

        Private Function DoQuotationRequest(serviceType As String, pickupStop As SmartLalamoveAPI.V3.POCO.GetQuotation_RequestBody.DeliveryStop, deliveryStops_toPutInArray As SmartLalamoveAPI.V3.POCO.GetQuotation_RequestBody.DeliveryStop(), scheduleDateTime As Date, specialRequest() As String) As SmartLalamoveAPI.V3.POCO.GetQuotation_Response
            Dim lalamoveSetting = New LalamoveSetting()

            Dim quotationResponse As SmartLalamoveAPI.V3.POCO.GetQuotation_Response = Nothing

            Dim scheduleAt As Date?
            scheduleAt = Nothing
            ' GetFormDeliveryDateTime returns Nothing for deliver-now, so scheduleAt stays null
            ' and no scheduled time is sent.
            If scheduleDateTime <> Nothing Then
                scheduleAt = scheduleDateTime
            End If

            ' Route optimisation is always requested.
            Dim optionalParam = New SmartLalamoveAPI.V3.POCO.GetQuotation_Optional_Param() With {
                .scheduleAt = scheduleAt,
                .isRouteOptimized = True,
                .specialRequests = specialRequest
            }

            Try
                ' Connection settings are read from the database on every quotation call.
                lalamoveSetting.GetSettingFromDatabase()
                Dim srv As New LalamoveServiceV3(lalamoveSetting.baseUrl, lalamoveSetting.apiVersion, lalamoveSetting.apiKey, lalamoveSetting.secret, lalamoveSetting.UN_Locode)

                ' The response language is fixed to ms_MY.
                quotationResponse =
                    srv.GetQuotation(
                        serviceType,
                        pickupStop,
                        deliveryStops_toPutInArray,
                        SmartLalamoveAPI.V3.LalamoveEnum.LanguageEnum.ms_MY,
                        optionalParam)

            Catch ae As AggregateException
                ' After handling, the method returns Nothing, and the caller treats that as a
                ' failed quotation.
                LalamoveV3WebExceptionHandling.HandleAggregateException(ae, "Get Quotation Failed")
            Catch ex As Exception
                Throw ex
            End Try

            Return quotationResponse
        End Function

        '''Get the input of quotation request of first stop
        Private Function GetFormFirstWayPointParam(wayPoint As SmartucLalamoveStop()) As SmartLalamoveAPI.V3.POCO.GetQuotation_RequestBody.DeliveryStop
            ' Expects at least one stop; an empty array throws here.
            Dim firstStop As SmartucLalamoveStop = wayPoint(0)

            Dim latCoordinate = firstStop.Latitude
            Dim longCoordinate = firstStop.Longitude

            Dim deliveryStop As New SmartLalamoveAPI.V3.POCO.GetQuotation_RequestBody.DeliveryStop(latCoordinate, longCoordinate, firstStop.Address)


            Return deliveryStop
        End Function

        '''Get the input of quotation request destination stops
        Private Function GetFormDestinationWayPointParam(wayPoint As SmartucLalamoveStop()) As SmartLalamoveAPI.V3.POCO.GetQuotation_RequestBody.DeliveryStop()
            ' With 4 stops, endIndex is 3 and dest holds 3 slots filled from wayPoint(1) to
            ' wayPoint(3). With only the pickup, dest is empty and no destinations are sent.
            Dim endIndex = wayPoint.Length - 1
            Dim userControlDestLen = endIndex - 1
            Dim dest(userControlDestLen) As SmartucLalamoveStop

            'adjust copy index because user control start from 0
            Array.ConstrainedCopy(wayPoint, 1, dest, 0, endIndex)

            Dim deliveryStops_asInputParam As New List(Of SmartLalamoveAPI.V3.POCO.GetQuotation_RequestBody.DeliveryStop)

            For Each st In dest
                Dim DeliveryStopParam = New SmartLalamoveAPI.V3.POCO.GetQuotation_RequestBody.DeliveryStop(st.Latitude, st.Longitude, st.Address)
                deliveryStops_asInputParam.Add(DeliveryStopParam)
            Next

            Return deliveryStops_asInputParam.ToArray
        End Function

    End Class

    ''' <summary>
    ''' Collects every problem with the form instead of stopping at the first one.
    ''' </summary>
    Public Class LalamoveNewDeliveryOrder_Quotation_Validator
        Private _frmLalamoveNewDeliveryOrder As frmLalamoveNewDeliveryOrder

        Public Property IsValid As Boolean
        Public Property ErrorStringBuilder As Text.StringBuilder

        Sub New(frm As frmLalamoveNewDeliveryOrder)
            _frmLalamoveNewDeliveryOrder = frm
            ErrorStringBuilder = New Text.StringBuilder()
        End Sub

        Public Function ValidateUserInput() As Boolean
            ' Resets the state so that the same validator can be run again.
            IsValid = True
            ErrorStringBuilder = New Text.StringBuilder()

            ' Each check only ever sets IsValid to False and returns the current value, so one
            ' failure keeps the overall result False.
            IsValid = ValidateDriver()
            IsValid = ValidateStops()
            IsValid = Validate_DestinationStopMustHave_DocNoAssigned()

            Return IsValid
        End Function

        Private Function ValidateStops() As Boolean
            Dim stops = _frmLalamoveNewDeliveryOrder.GetSmartucLalamoveStopControls
            For i = 0 To stops.Length - 1
                Dim stop_ = stops(i)
                If String.IsNullOrWhiteSpace(stop_.Address) Then
                    IsValid = False
                    ' Stop numbers in the messages are array positions, so Stop#0 is the pickup.
                    ErrorStringBuilder.AppendFormat("Stop#{0}: Address missing." & vbCrLf, i)
                End If
                If String.IsNullOrWhiteSpace(stop_.ContactName) Then
                    IsValid = False
                    ErrorStringBuilder.AppendFormat("Stop#{0}: Contact Name missing." & vbCrLf, i)
                End If
                If String.IsNullOrWhiteSpace(stop_.ContactPhoneNumber) Then
                    IsValid = False
                    ErrorStringBuilder.AppendFormat("Stop#{0}: Phone Number missing." & vbCrLf, i)
                End If
            Next

            Return IsValid
        End Function

        Private Function ValidateDriver() As Boolean
            If _frmLalamoveNewDeliveryOrder.rg_FleetTypeSelection.EditValue Is Nothing Then
                IsValid = False
                ErrorStringBuilder.AppendLine("Driver transport type is not chosen.")
            End If

            Return IsValid
        End Function

        Private Function Validate_DestinationStopMustHave_DocNoAssigned() As Boolean
            Dim stops = _frmLalamoveNewDeliveryOrder.GetSmartucLalamoveStopControls
            For i = 0 To stops.Length - 1
                ' Skips the pickup, which is recognised either by StopIndex 0 or by array position
                ' 0.
                If stops(i).StopIndex = 0 Or i = 0 Then
                    Continue For
                End If

                Dim stop_ = stops(i)
                If stop_.SelectedDocNoDropOff Is Nothing OrElse stop_.SelectedDocNoDropOff.Length < 1 Then
                    IsValid = False
                    Dim errorText = String.Format("Stop#{0} do not have any DocumentNo/Order selected.", i)
                    ErrorStringBuilder.AppendLine(errorText)
                End If
            Next

            Return IsValid
        End Function
    End Class

    ''' <summary>
    ''' For example, "MYR" and "12.50" are shown as "MYR 12.50".
    ''' </summary>
    Private Sub SetPriceAndCurrency(totalFeeCurrency As String, totalFee As String)
        Dim priceAndCurrency = String.Format("{0} {1}", totalFeeCurrency, totalFee)
        Me.lbl_DeliveryCost.Text = priceAndCurrency
    End Sub
#End Region

    Private Sub popUp_OrderSelection()
        ' The current selection is passed in so that the popup opens with it.
        Dim select_form As New frmPopUpOrderSelectionForDelivery(_selectedDocumentNoDR)
        select_form.ShowDialog()

        '=== ConfirmedSelectedDocumentDataRows will be null if user clicked the UC close or cancel button
        _selectedDocumentNoDR = select_form.ConfirmedSelectedDocumentDataRows
        select_form.Dispose()

        ' Runs even when the user cancelled, so the count falls to 0 and every stop's selection is
        ' cleared.
        SetSelectedDocumentNoToForm(_selectedDocumentNoDR)

    End Sub
    ''' <summary>
    ''' Updates the order count, passes the selected document list to each stop, and clears each
    ''' stop's drop-off choice, so documents must be assigned to stops again after the selection
    ''' changes.
    ''' </summary>
    Private Sub SetSelectedDocumentNoToForm(selectedDocumentNoDR() As DataRow)
        Dim count As Integer
        If selectedDocumentNoDR IsNot Nothing Then
            count = selectedDocumentNoDR.Length
            lbl_OrderCount.Text = String.Format("Order count: {0}", count.ToString())
        Else
            lbl_OrderCount.Text = String.Format("Order count: {0}", 0.ToString())
        End If

        Dim sltDocuments As String() = GetSelectDocumentNoArray()
        Dim Stops = Me.GetSmartucLalamoveStopControls
        For i = 0 To Stops.Length - 1
            Dim userCtrl = Stops(i)
            userCtrl.UpdateDocumentSelection(sltDocuments)
            userCtrl.SelectedDocNoDropOff = New String() {}
        Next

    End Sub


    Private Sub DoPlaceOrderRequest()

        ' A hidden button ends the request without any message.
        If btnPlaceOrder.Visible = False Then
            Exit Sub
        End If

        ' The button is disabled until a quotation succeeds, so a disabled button means there is
        ' no valid quote yet.
        If btnPlaceOrder.Enabled = False Then
            ShowWaitDialog("Must make quotation before placing order.", True, "")
            Exit Sub
        End If

        If _selectedDocumentNoDR Is Nothing OrElse _selectedDocumentNoDR.Length < 1 Then
            ShowWaitDialog("No Document/Order is selected for this delivery. Please select at least one.", True, "")
            Exit Sub
        End If


        '' Should put validation right here
        If Not Me.CheckAllDocNoIsAssign() Then
            Exit Sub
        End If

        '--Here store all DocumentNo that appears in the Control to a string array.
        Dim doNo = New List(Of String)
        For Each dr In _selectedDocumentNoDR
            doNo.Add(dr("DocumentNo").ToString)
        Next

        '' Here require get user input of order option like schedule pickup time, favorite driver, contact etc.
        Dim fleetType As String = rg_FleetTypeSelection.EditValue
        ' The popup receives the quotation id and the document-to-stop-index map.
        Dim formData_Form = New frmPopupLalamoveOrderDeliveryOption(_quotationID, Me.GetDocumentOrderSelectedInStopsIndexDictionary, Me)
        ' When an existing order guid is loaded, the first popup is disposed and replaced by one
        ' that also receives that guid.
        If _lalamoveGUID_current <> Guid.Empty Then
            SetQuotationScheduleDateTime()
            formData_Form.Dispose()
            formData_Form = New frmPopupLalamoveOrderDeliveryOption(_quotationID, Me.GetDocumentOrderSelectedInStopsIndexDictionary, Me, _lalamoveGUID_current)
        End If


        formData_Form.ShowDialog()

        ' On success, the form records the transaction and an ASSIGNING_DRIVER status before
        ' closing.
        If formData_Form.IsSuccessfullyPlaceOrder = True Then

            Me.IsTransactionSuccess = True
            SavedOrderStatus = LalamoveDeliveryStatusEnum.ASSIGNING_DRIVER
            Me.Close()

        End If
        formData_Form.Dispose()

    End Sub

    Private Sub SetQuotationScheduleDateTime()
        Dim deliveryTime = Me.GetFormDeliveryDateTime
        ' Gives a UTC ISO 8601 string for a scheduled time and Nothing for deliver-now.
        Dim dtStr = If(deliveryTime <> Nothing, DateTimeHelper.GetUniversalTimezone_ISO8601_String(deliveryTime), Nothing)


    End Sub

    ''' <summary>
    ''' Returns True at the first selected document whose status starts with "O" in either case.
    ''' Empty statuses are skipped, and _selectedDocumentNoDR must not be Nothing here.
    ''' </summary>
    Private Function CheckHasHoldBillInSelectedDocumentNo() As Boolean
        Dim hasHoldBill As Boolean = False
        For Each dr In _selectedDocumentNoDR
            Dim sStatus As String = dr("Status").ToString()
            If sStatus.Length < 1 Then
                Continue For
            End If

            Dim stat As Char = sStatus.ToUpper()(0)

            If stat.Equals("O"c) Then
                hasHoldBill = True
                Exit For
            End If
        Next

        Return hasHoldBill
    End Function

    ''' <summary>
    ''' Returns an empty array when nothing is selected, so callers can loop over the result without
    ''' a null check.
    ''' </summary>
    Private Function GetSelectDocumentNoArray() As String()
        Dim stringLs = New List(Of String)
        If _selectedDocumentNoDR IsNot Nothing AndAlso _selectedDocumentNoDR.Length > 0 Then
            For Each dr In _selectedDocumentNoDR
                stringLs.Add(dr("DocumentNo").ToString)
            Next
        End If

        Return stringLs.ToArray
    End Function


    ''' <summary>
    ''' Linear search by StopIndex rather than by panel position; returns Nothing when no control
    ''' matches.
    ''' </summary>
    Private Function GetSmartucLalamoveStopControlByIndex(stopIndex As Integer) As SmartucLalamoveStop
        Dim smartucLalamoveStops = Me.GetSmartucLalamoveStopControls
        Dim result As SmartucLalamoveStop = Nothing

        For Each smartucLalamoveStop_loop In smartucLalamoveStops
            If smartucLalamoveStop_loop.StopIndex = stopIndex Then
                result = smartucLalamoveStop_loop
                Exit For
            End If
        Next

        Return result
    End Function

    ''' <summary>
    ''' Nothing converts to the default Date, which callers compare against to mean deliver now.
    ''' </summary>
    Private Function GetFormDeliveryDateTime() As Date
        If chk_IsDeliveryNow.Checked Then
            Return Nothing
        Else
            Return dateEdit_ScheduleDeliveryDate.DateTime
        End If


    End Function

    ''' <summary>
    ''' Converts the stored string through the Malaysia enum helper; the V3 variant below assigns
    ''' the raw string instead.
    ''' </summary>
    Private Sub SetServiceTypeValue(serviceType As String)
        Dim valHelper = New ServiceTypeMalaysiaEnumHelper
        Dim enumVal = valHelper.GetEnumByStringValue(serviceType)
        rg_FleetTypeSelection.EditValue = enumVal
    End Sub

    Private Sub SetServiceTypeValueV3(serviceType As String)
        rg_FleetTypeSelection.EditValue = serviceType
    End Sub


#Region "Get Quotation Detail Price Breakdown"

    Private Sub ShowPriceBreakdownForm(quotationID As String)

        ' This guard checks the argument, but the detail request below uses the _quotationID
        ' field.
        If String.IsNullOrWhiteSpace(quotationID) Then
            ShowWaitDialog("Quotation haven't been made. Unable to show price breakdown.", True, "")
            Exit Sub
        End If

        Try

            Dim srv As New LalamoveV3_GetQuotationDetail_Controller()
            Dim quotationDetailResponse = srv.GetQuotationDetail(_quotationID)
            ' The popup is given the response data and disposed once it closes.
            Dim pricebreadownForm As New frmPopupLalamovePriceBreakdown(quotationDetailResponse.data)
            pricebreadownForm.ShowDialog()
            pricebreadownForm.Dispose()

        Catch ae As AggregateException
            LalamoveV3WebExceptionHandling.HandleAggregateException(ae, "Failed to get quotation detail for price breakdown.")
            Exit Sub
        Finally
            ' Closes the wait dialog whether the detail request succeeded or failed.
            CloseWaitDialog(Me)

        End Try


    End Sub

#End Region

End Class
