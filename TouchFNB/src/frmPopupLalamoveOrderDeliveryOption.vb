' Places a Lalamove delivery order for a quotation chosen on the parent new-delivery-order form,
' then records the order in the database. The constructor fetches the quotation detail and shows
' its price. The place-order button builds sender and recipient data from the parent form's stop
' controls, sends the order, fetches the resulting order detail, and writes master, detail,
' document-number and quotation rows. The parent form is kept as a shared reference, so both
' nested helper classes read stop controls, special requests and the schedule date from it at save
' time. A non-empty existing GUID switches saving from inserting new rows to updating rows already
' keyed by that GUID.
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors
Imports Newtonsoft.Json
Imports LalamoveAPI
Imports TouchFNB.SmartLalamoveAPI
Imports TouchFNB.SmartLalamoveAPI.V3.POCO

Public Class frmPopupLalamoveOrderDeliveryOption


    'Delivery Order Details
#Region "Private Fields"

    ''' <summary>
    ''' Maps each selected document number to the stop index it belongs to; written as DODoc rows
    ''' only on the new-record path.
    ''' </summary>
    Private _SelectedDocNoWithStopsDic As Dictionary(Of String, Integer)
    ''' <summary>
    ''' Stays Guid.Empty when the form is built without a GUID, which selects the insert path when
    ''' saving; any other value selects the update path.
    ''' </summary>
    Private _Guid_Existing As Guid
    Private _quotationID As String
    ''' <summary>
    ''' Fetched once in the constructor and reused three times: for the price label, for ServiceType
    ''' in the master row, and as the serialized quotation row.
    ''' </summary>
    Private _quotationDetailResponse As GetQuotationDetail_Response
    ''' <summary>
    ''' The parent form; stop controls, special requests and the schedule date are read from it only
    ''' when the order is placed and saved, not when this form is built.
    ''' </summary>
    Private _frmLalamoveNewDeliveryOrder As frmLalamoveNewDeliveryOrder
#End Region

    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub

    ''' <summary>
    ''' Requests the quotation detail immediately, so building this form makes a network call and
    ''' fails if that call throws. The label shows currency and total price joined by a space, e.g.
    ''' currency X and price 25.00 give "X 25.00".
    ''' </summary>
    Public Sub New(QuotationID As String,
                   SelectedDocNoWithStopsDic As Dictionary(Of String, Integer),
                   lalamoveNewDeliveyrOrderForm As frmLalamoveNewDeliveryOrder)
        ' Runs InitializeComponent first, so lbl_DeliveryCost exists before its Text is assigned
        ' below.
        Me.New()

        'Delivery Order Info
        _quotationID = QuotationID

        'Document No With stops
        _SelectedDocNoWithStopsDic = SelectedDocNoWithStopsDic

        Dim apiController = New LalamoveV3_GetQuotationDetail_Controller
        _quotationDetailResponse = apiController.GetQuotationDetail(QuotationID)

        'Display Price Amount
        Dim currencyString = _quotationDetailResponse.data.GetCurrency
        Dim priceAmount = _quotationDetailResponse.data.GetTotalPrice
        Dim displayPriceString = $"{currencyString} {priceAmount}"
        lbl_DeliveryCost.Text = displayPriceString

        'Use for 2 way passing information
        _frmLalamoveNewDeliveryOrder = lalamoveNewDeliveyrOrderForm

    End Sub

    ''' <summary>
    ''' Chains to the three-argument constructor, so the quotation fetch and label setup happen
    ''' before the existing GUID is stored.
    ''' </summary>
    Public Sub New(QuotationID As String,
                   SelectedDocNoWithStopsDic As Dictionary(Of String, Integer),
                   lalamoveNewDeliveyrOrderForm As frmLalamoveNewDeliveryOrder,
                   Guid As Guid)
        Me.New(QuotationID, SelectedDocNoWithStopsDic, lalamoveNewDeliveyrOrderForm)
        _Guid_Existing = Guid

    End Sub

    ''' <summary>
    ''' Set True only at the end of DoSaveOrderToDatabase_V3, just before the form closes itself;
    ''' closing by Escape or Cancel leaves it False.
    ''' </summary>
    Public Property IsSuccessfullyPlaceOrder As Boolean = False

    ''' <summary>
    ''' Escape closes the popup without placing an order.
    ''' </summary>
    Private Sub frmOnlineOrderPopup_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode
            Case Keys.Escape
                Me.Close()
        End Select
    End Sub

#Region "UI Form Cancel And Place Order"
    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub btn_PlaceDeliveryOrder_Click(sender As Object, e As EventArgs) Handles btn_PlaceDeliveryOrder.Click

        ' DoPlaceOrder and the save step change the wait dialog's text along the way; this call
        ' and the close after it bracket the whole operation.
        FuncLib.ShowWaitDialog("Placing Order...", False, "")
        DoPlaceOrder()
        FuncLib.CloseWaitDialog(Me)

    End Sub
#End Region

    ''' <summary>
    ''' Sends the order using the parent form's current stop controls and the SMS and
    ''' proof-of-delivery checkboxes, then saves the result when a response came back.
    ''' </summary>
    Private Sub DoPlaceOrder()

        'Place Order
        Dim placeOrder_Controller = New frmPopupLalamoveOrderDeliveryOption_PlaceOrderController_V3(_frmLalamoveNewDeliveryOrder.GetSmartucLalamoveStopControls())
        Dim IsSms = chk_SMS.Checked
        Dim IsPOD = chk_POD.Checked
        Dim placeOrderResponse As PlaceOrder_Response = Nothing

        ' Only AggregateException is handled here; it is passed to the shared handler with a
        ' failure message, and exceptions of other types propagate out of the click handler.
        Try
            placeOrderResponse = placeOrder_Controller.DoPlaceOrder(_quotationID, sms:=IsSms, IsRequireProofOfDelivery:=IsPOD)
            ' Reads orderId from the response, so the message shows the Lalamove order reference.
            FuncLib.ShowWaitDialog("Delivery Order Placed. Order Ref: " & placeOrderResponse.data.orderId, True, "")
        Catch ex As AggregateException
            LalamoveV3WebExceptionHandling.HandleAggregateException(ex, "Failed to place order.")
        End Try

        ' The response stays Nothing when the call failed with an AggregateException, so nothing
        ' is saved and the popup stays open for another attempt or cancel.
        If placeOrderResponse IsNot Nothing Then
            DoSaveOrderToDatabase_V3(placeOrderResponse, IsSms, IsPOD)
        End If

    End Sub

#Region "Save datbase methods"

    ''' <summary>
    ''' Save Information to AcLalamoveDeliveryOrderM And AcLalamoveDeliveryOrderD tables
    ''' </summary>
    ''' <param name="response"></param>
    ''' <param name="IsSms"></param>
    ''' <param name="IsPOD"></param>
    Private Sub DoSaveOrderToDatabase_V3(ByVal response As PlaceOrder_Response,
                                         ByVal IsSms As Boolean,
                                         ByVal IsPOD As Boolean)

        ' Both variables hold the same Lalamove order ID; one is used for the detail lookup.
        Dim responseData = response.data
        Dim customerOrderId = responseData.orderId

        Dim orderId = responseData.orderId

        FuncLib.ShowWaitDialog("Getting delivery order detail from server...", False, "")

        Try

            'Get Order ID
            Dim lalamoveOrderDetailController = New LalamoveV3GetDetailController
            ' The order detail fetched after placement supplies the status, driver ID, share link,
            ' price and per-stop POD statuses used by the database rows.
            Dim orderDetailResponse = lalamoveOrderDetailController.GetOrderDetail(customerOrderId)

            'Insert Record And Save Result
            FuncLib.ShowWaitDialog("Saving detail into Database...", False, "")
            ' Gets the parent form and the quotation fetched in the constructor, so the saved rows
            ' match what was shown and placed.
            Dim dbController As New frmPopupLalamoveOrderDeliveryOption_LalamoveDBRepo_Controller_V3(_frmLalamoveNewDeliveryOrder, _quotationDetailResponse)

            ' Guid.Empty means no existing record, so four kinds of rows are inserted; otherwise
            ' the existing master and detail rows are updated.
            If _Guid_Existing = Guid.Empty Then
                ' One new GUID links the master, detail, document-number and quotation rows; the
                ' master row is written first.
                Dim newGuid = Guid.NewGuid()
                dbController.SaveNewMasterRecordV3(newGuid, response, IsSms, IsPOD, orderDetailResponse)
                dbController.SaveNewDetailRecordV3(newGuid, orderDetailResponse)
                dbController.SaveNewDODocumentNoRecord(newGuid, _SelectedDocNoWithStopsDic)
                dbController.SaveNewQuotationRecordV3(newGuid, _quotationDetailResponse)
            Else
                ' The update path rewrites master and detail rows only; document-number and
                ' quotation rows already stored under this GUID are left as they are.
                dbController.UpdateMasterRecordV3(_Guid_Existing, response, IsSms, IsPOD, orderDetailResponse)
                dbController.UpdateDetailRecordV3(_Guid_Existing, orderDetailResponse)
            End If

        Catch ex As Exception

            ' Catches any failure, including the InvalidOperationException raised when a
            ' repository call affects fewer than one row, and logs it under code 97200. Rows
            ' written before the failing step are not undone here.
            FuncLib.CatchError(97200, ex.GetType().ToString(), ex.ToString())

        Finally
            ' Runs on success and on failure, so the wait dialog never stays open.
            FuncLib.CloseWaitDialog(Me)

        End Try

        ' Reached whether or not saving raised, because the Catch only logs; by this point the
        ' order already exists at Lalamove.
        IsSuccessfullyPlaceOrder = True

        Me.Close()

    End Sub

#End Region

#Region "Get Enum From Combo Box"
    Private Function GetEnumFromComboBox() As fleetOptionEnum

        Select Case cbe_FleetOption.SelectedIndex
            Case 0
                Return fleetOptionEnum.PRIORITY_ALL_DRIVERS

            Case 1
                Return fleetOptionEnum.PRIORITY_FOLLOW

            Case 2
                Return fleetOptionEnum.PRIORITY_ONLYFAV

            Case Else
                Throw New InvalidOperationException("No Corresponding Fleet Option to Combobox selection")
        End Select

    End Function
#End Region

    ''' <summary>
    ''' Turns the ordered stop controls into the Lalamove place-order request and sends it.
    ''' </summary>
    Private Class frmPopupLalamoveOrderDeliveryOption_PlaceOrderController_V3
        ''' <summary>
        ''' Index 0 is the pickup stop and sender; every later index is a delivery stop and
        ''' recipient.
        ''' </summary>
        Private _SmartUcLalamoveStops As SmartucLalamoveStop()


        Public Sub New(ucLalamoveStops As SmartucLalamoveStop())
            _SmartUcLalamoveStops = ucLalamoveStops
        End Sub

        ''' <summary>
        ''' With three stop controls, index 0 becomes the sender and indexes 1 and 2 become two
        ''' recipients, in that order. At least one control is required, since index 0 is read
        ''' without a check. Only recipients carry the generated remark.
        ''' </summary>
        Public Function DoPlaceOrder(
                quotationID As String,
                sms As Boolean,
                IsRequireProofOfDelivery As Boolean) As PlaceOrder_Response

            Dim placeOrderSms = sms
            Dim placeOrderIsRequireProofOfDelivery = IsRequireProofOfDelivery

            'Top Level
            Dim firstStopUc = _SmartUcLalamoveStops(0)

            Dim senderInfo As New PlaceOrder_RequestBody.Sender With {
                .name = firstStopUc.ContactName,
                .phone = firstStopUc.ContactPhoneNumber,
                .stopId = firstStopUc.LalamoveStopId
            }

            ' Recipients are added in stop order, so their positions match the stop indexes used
            ' later for POD status.
            Dim recipientlist As New List(Of PlaceOrder_RequestBody.Recipient)

            'Loop and set recipientList
            For stopIndex = 1 To _SmartUcLalamoveStops.Length - 1
                Dim stopUc = _SmartUcLalamoveStops(stopIndex)

                Dim recipientObj As New PlaceOrder_RequestBody.Recipient With {
                    .name = stopUc.ContactName,
                    .phone = stopUc.ContactPhoneNumber,
                    .remarks = stopUc.LalamoveGeneratedRemark,
                    .stopId = stopUc.LalamoveStopId
                }

                recipientlist.Add(recipientObj)

            Next

            Dim recipientlistArray = recipientlist.ToArray
            ' The sender, the recipient array and both flags are forwarded together with the
            ' quotation ID the order is based on.
            Dim placeOrderResponse = DoManagerRequest(
                quotationID,
                senderInfo,
                recipientlistArray,
                placeOrderSms,
                placeOrderIsRequireProofOfDelivery)

            Return placeOrderResponse

        End Function

        Private Function DoManagerRequest(
                        quotationID As String,
                        senderInfo As PlaceOrder_RequestBody.Sender,
                        recipientList As PlaceOrder_RequestBody.Recipient(),
                        IsSms As Boolean,
                        IsPOD As Boolean) As PlaceOrder_Response

            'Create Service
            Dim lalamoveSetting As New LalamoveSetting()
            ' Settings are read from the database on each place-order call, so changed credentials
            ' take effect without restarting the app.
            lalamoveSetting.GetSettingFromDatabase()

            ' Recipient SMS and proof of delivery come from the popup checkboxes and travel as
            ' optional request parameters.
            Dim options As New PlaceOrder_Optional_RequestParam With {
                  .isPODEnabled = IsPOD,
                  .isRecipientSMSEnabled = IsSms
              }

            ' The service is built from the stored base URL, API version, key, secret and
            ' UN/LOCODE market code.
            Dim lalamoveservice = New LalamoveServiceV3(
            lalamoveSetting.baseUrl,
            lalamoveSetting.apiVersion,
            lalamoveSetting.apiKey,
            lalamoveSetting.secret,
            lalamoveSetting.UN_Locode)
            'Get Result
            Dim placeOrderResponse = lalamoveservice.PlaceOrder(quotationID, senderInfo, recipientList, options)

            Return placeOrderResponse


        End Function
    End Class

    'Save into databse
    Private Class frmPopupLalamoveOrderDeliveryOption_LalamoveDBRepo_Controller_V3
        ''' <summary>
        ''' The parent form is read at save time for stop controls, special requests and the
        ''' schedule date.
        ''' </summary>
        Private _frmLalamoveNewDeliveryOrder As frmLalamoveNewDeliveryOrder
        Private _quotationDetailResponse As GetQuotationDetail_Response


        ''' <summary>
        ''' Keeps the quotation so that the master row can copy its service type.
        ''' </summary>
        Public Sub New(frm As frmLalamoveNewDeliveryOrder, quotationDetailResponse As GetQuotationDetail_Response)
            MyBase.New()
            _frmLalamoveNewDeliveryOrder = frm
            _quotationDetailResponse = quotationDetailResponse
        End Sub

        Public Sub SaveNewMasterRecordV3(
                    guid As Guid,
                    response As PlaceOrder_Response,
                    IsSms As Boolean,
                    IsPOD As Boolean,
                    orderDetail As GetOrderDetail_Response)

            ' Builds its parameters with the same builder the update path uses, so inserted and
            ' updated master rows carry the same fields.
            Dim MOrderParam = orderMParamBuilderV3(guid, response, IsSms, IsPOD, orderDetail)
            Dim masterResult = LalamoveDBRepo.InsertNewLalamoveNewDeliveryOrderM(MOrderParam)

            ' The repository returns an affected-row count; below 1 is treated as failure and
            ' raises, which stops the remaining save steps.
            If masterResult < 1 Then
                Throw New InvalidOperationException("Delivery Order Master record failed to insert into database.")
            End If

        End Sub


        ''' <summary>
        ''' Writes one detail row per stop control, with the GUID and the stop's index i as the link
        ''' to the master row.
        ''' </summary>
        Public Sub SaveNewDetailRecordV3(Guid As Guid, orderDetail As GetOrderDetail_Response)

            Dim stopControls = _frmLalamoveNewDeliveryOrder.GetSmartucLalamoveStopControls()

            'Save Detail
            For i = 0 To stopControls.Length - 1

                'i = 0 : Pickup Stop
                'i = 1 : Delivery Stop

                Dim stopLalamoveControl = stopControls(i)
                Dim detailMOrderParam = New Lalamove_DeliveryOrderD_DBParam
                detailMOrderParam.AcLalamoveGUID = Guid
                detailMOrderParam.DeliveryInfoToStopIndex = i

                Dim latitude = stopLalamoveControl.Latitude
                Dim longitude = stopLalamoveControl.Longitude

                ' Coordinates are set only when both are non-blank, so a stop with one missing
                ' value stores neither.
                If Not String.IsNullOrWhiteSpace(latitude) AndAlso
                    Not String.IsNullOrWhiteSpace(longitude) Then

                    detailMOrderParam.StopLatitude = latitude
                    detailMOrderParam.StopLongitude = longitude

                End If

                detailMOrderParam.StopAddress = stopLalamoveControl.Address

                ' Settings are reloaded for every stop; the stop country is always the configured
                ' UN/LOCODE, not a per-stop value.
                Dim lalamoveSetting As New LalamoveSetting()
                lalamoveSetting.GetSettingFromDatabase()

                detailMOrderParam.StopCountry = lalamoveSetting.UN_Locode

                detailMOrderParam.DeliveryInfoToContactName = stopLalamoveControl.ContactName
                detailMOrderParam.DeliveryInfoToContactNumber = stopLalamoveControl.ContactPhoneNumber
                detailMOrderParam.Remark = stopLalamoveControl.UserRemark


                ' The pickup stop at index 0 gets no POD status. A delivery stop reads the status
                ' of the order-detail stop at the same index, and the null-conditional chain
                ' yields an empty string when data, stops, POD or status is missing.
                If i > 0 Then
                    'Set pop status for delivery stop
                    'Link ot the right recpipient (by stop index)
                    detailMOrderParam.PODStatus = If(orderDetail?.data?.stops?(i)?.POD?.status, String.Empty)
                End If


                detailMOrderParam.StopId = stopLalamoveControl.LalamoveStopId

                ' Any stop whose insert affects no rows raises, leaving the earlier stops' rows
                ' already written.
                Dim detailresult = LalamoveDBRepo.InsertNewLalamoveNewDeliveryOrderD(detailMOrderParam)

                If detailresult < 1 Then
                    Throw New InvalidOperationException("Delivery Order detail record failed to insert as new record.")
                End If

            Next

        End Sub

        ''' <summary>
        ''' Writes one row per dictionary entry: document number, stop index and GUID; an empty
        ''' dictionary writes none. Keys are unique, so each document number is stored once.
        ''' </summary>
        Public Sub SaveNewDODocumentNoRecord(Guid As Guid, SelectedDocNoInStops As Dictionary(Of String, Integer))

            For Each stopDocNo In SelectedDocNoInStops

                Dim dodocNo = stopDocNo.Key
                Dim stopIndex = stopDocNo.Value
                Dim result = LalamoveDBRepo.InsertNewLalamoveNewDODoc(Guid, dodocNo, stopIndex)

                If result < 1 Then
                    Throw New InvalidOperationException("Delivery Order DODocumentNo record failed to insert as new record.")
                End If
            Next

        End Sub

        Public Sub SaveNewQuotationRecord(newGuid As Guid, quotationParamAndResponse As GetQuotationParamAndResponse)

            'Quotation Record, only for reference
            Dim quotationParam = quotationParamAndResponse.GetQuotationRequestParam
            Dim jsonQuotationParam = JsonConvert.SerializeObject(quotationParam)

            Dim response = quotationParamAndResponse.GetQuotationResponse
            Dim response_TotalPriceDecimal As Decimal = 0

            If Decimal.TryParse(response.totalFee, response_TotalPriceDecimal) = False Then
                FuncLib.ShowWaitDialog("Failed to parse totalfee. string amount:" & response.totalFee, True, "")
            End If

            Dim quotationresult As Integer = LalamoveDBRepo.InsertNewLalamoveQuotationRecord(newGuid, jsonQuotationParam, response_TotalPriceDecimal, response.totalFeeCurrency)
            If quotationresult < 1 Then
                Throw New InvalidOperationException("Delivery Order Quotation record record failed to insert as new record.")
            End If

        End Sub

        ''' <summary>
        ''' Stores the whole quotation detail response as JSON together with its parsed total and
        ''' currency.
        ''' </summary>
        Public Sub SaveNewQuotationRecordV3(newGuid As Guid, quotationDetailResponse As GetQuotationDetail_Response)

            'Quotation Record, only for reference
            Dim jsonQuotationParam = JsonConvert.SerializeObject(quotationDetailResponse)
            Dim response = quotationDetailResponse.data
            Dim response_TotalPriceDecimal As Decimal = 0

            ' If the total price is not a valid decimal, a message shows the raw string and the
            ' row is still saved with a price of 0.
            If Decimal.TryParse(response.GetTotalPrice, response_TotalPriceDecimal) = False Then
                FuncLib.ShowWaitDialog("Failed to parse totalfee. string amount:" + response.GetTotalPrice, True, "")
            End If

            ' The null-conditional call and the fallback store an empty currency instead of
            ' Nothing.
            Dim currencyString As String = response?.GetCurrency()
            If currencyString Is Nothing Then currencyString = String.Empty

            Dim quotationresult As Integer = LalamoveDBRepo.InsertNewLalamoveQuotationRecord(newGuid, jsonQuotationParam, response_TotalPriceDecimal, currencyString)
            If quotationresult < 1 Then
                Throw New InvalidOperationException("Delivery Order Quotation record record failed to insert as new record.")
            End If

        End Sub

        ''' <summary>
        ''' Updates the master row keyed by the existing GUID with freshly built parameters, using
        ''' the same builder as the insert path.
        ''' </summary>
        Public Sub UpdateMasterRecordV3(existingGuid As Guid, response As PlaceOrder_Response, isSms As Boolean, isPOD As Boolean, orderDetail As GetOrderDetail_Response)
            Dim MOrderParam = orderMParamBuilderV3(existingGuid, response, isSms, isPOD, orderDetail)

            Dim masterResult = LalamoveDBRepo.UpdateMOrderByGuid(MOrderParam)

            If masterResult < 1 Then
                Throw New InvalidOperationException("Delivery Order Master record failed to update into database.")
            End If
        End Sub

        ''' <summary>
        ''' Uses the same per-stop field rules as SaveNewDetailRecordV3, but calls the update
        ''' method, and raises when any stop affects no rows.
        ''' </summary>
        Public Sub UpdateDetailRecordV3(guidExisting As Guid, orderDetail As GetOrderDetail_Response)
            Dim stopControls = _frmLalamoveNewDeliveryOrder.GetSmartucLalamoveStopControls()

            For i = 0 To stopControls.Length - 1

                Dim stopLalamoveControl = stopControls(i)
                Dim detailMOrderParam = New Lalamove_DeliveryOrderD_DBParam
                detailMOrderParam.AcLalamoveGUID = guidExisting
                detailMOrderParam.DeliveryInfoToStopIndex = i

                Dim latitude = stopLalamoveControl.Latitude
                Dim longitude = stopLalamoveControl.Longitude

                If Not String.IsNullOrWhiteSpace(latitude) AndAlso
                  Not String.IsNullOrWhiteSpace(longitude) Then

                    detailMOrderParam.StopLatitude = latitude
                    detailMOrderParam.StopLongitude = longitude

                End If

                detailMOrderParam.StopAddress = stopLalamoveControl.Address

                Dim lalamoveSetting As New LalamoveSetting()
                lalamoveSetting.GetSettingFromDatabase()

                detailMOrderParam.StopCountry = lalamoveSetting.UN_Locode

                detailMOrderParam.DeliveryInfoToContactName = stopLalamoveControl.ContactName
                detailMOrderParam.DeliveryInfoToContactNumber = stopLalamoveControl.ContactPhoneNumber
                detailMOrderParam.Remark = stopLalamoveControl.UserRemark

                If i > 0 Then
                    'Set pop status for delivery stop
                    'Link ot the right recpipient (by stop index)
                    detailMOrderParam.PODStatus = If(orderDetail?.data?.stops?(i)?.POD?.status, String.Empty)
                End If

                detailMOrderParam.StopId = stopLalamoveControl.LalamoveStopId
                Dim detailresult = LalamoveDBRepo.UpdateOrderDetailByGuid(detailMOrderParam)

                If detailresult < 1 Then
                    Throw New InvalidOperationException("Delivery Order detail record failed to update record.")
                End If
            Next
        End Sub

        ''' <summary>
        ''' Builds master-row parameters from three sources: the place-order response, the fetched
        ''' order detail and the parent form. Row 0 of the stop controls supplies the requester name
        ''' and contact.
        ''' </summary>
        Private Function orderMParamBuilderV3(guid As Guid, response As PlaceOrder_Response, isSms As Boolean, isPOD As Boolean, orderDetail As GetOrderDetail_Response) As Lalamove_DeliveryOrderM_DBParam
            Dim lalamoveStopControls = _frmLalamoveNewDeliveryOrder.GetSmartucLalamoveStopControls()

            Dim responseData As PlaceOrder_Response.DataResponse = response.data
            Dim orderDetailData As GetOrderDetail_Response.DataResponse = orderDetail.data

            Dim MOrderParam = New Lalamove_DeliveryOrderM_DBParam
            MOrderParam.AcLalamoveGuid = guid
            ' The same Lalamove orderId is written to the master ID, the order reference and the
            ' customer-order-ID columns.
            MOrderParam.AcLalamoveDeliveryOrderMID = responseData.orderId 'This ultimately saves orderID to AcLalamoveDeliveryOrderMID. If 2 lalamove orders happens to have same CustomerOrderID, both will be able to save (whereas there will be internal error if we do currentCustomerOrderID.Equals(result.CustomerOrderID)
            MOrderParam.LalamoveOrderRef = responseData.orderId 'Ref from lalamove side
            MOrderParam.LalamoveCustomerOrderId = responseData.orderId 'The ID Sent - Redundant, however, we keep it here
            MOrderParam.DeliveryStatus = orderDetailData.status 'This stores ASSIGNING_DRIVER
            ' Decimal.Parse raises on a non-numeric price, unlike the TryParse used for the
            ' quotation row; the exception reaches the Catch in DoSaveOrderToDatabase_V3.
            MOrderParam.Price = Decimal.Parse(orderDetailData.GetTotalPrice) 'Assume price doesnt change throughout
            MOrderParam.DriverId = orderDetailData.driverId
            MOrderParam.ServiceType = _quotationDetailResponse?.data?.serviceType 'From quotation
            MOrderParam.RequesterName = lalamoveStopControls(0).ContactName
            MOrderParam.RequesterContact = lalamoveStopControls(0).ContactPhoneNumber
            MOrderParam.AdditionalServices = _frmLalamoveNewDeliveryOrder.GetFormSpecialRequest()
            MOrderParam.IsRequireProofOfDelivery = isPOD
            MOrderParam.IsSMSNotification = isSms

            ' Always stored as PRIORITY_UNSET, whatever the fleet option combo box shows.
            MOrderParam.FleetOption = fleetOptionEnum.PRIORITY_UNSET
            MOrderParam.ShareLink = orderDetailData.shareLink

            ' The schedule date is taken from the parent form at save time.
            Dim scheduledAtDate = _frmLalamoveNewDeliveryOrder.GetScheduleDate
            MOrderParam.ScheduleAt = scheduledAtDate

            Return MOrderParam
        End Function


    End Class
End Class
