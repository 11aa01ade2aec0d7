' Wraps the v2 Lalamove API manager so that each call is logged before and after it. GetQuotation,
' DoPlaceOrder, GetOrderDetail, GetDriverDetail and CancelOrder each log the request through
' LalamoveLogger, forward it to LalamoveAPIManager, log the result and return it unchanged.
' GetDriverLocation forwards without logging. The constructor rejects an unsupported country code
' before it builds the manager. Quoting must come first: DoPlaceOrder takes the
' GetQuotationParamAndResponse that GetQuotation returned and reuses its fee and request
' parameters.
Imports LalamoveAPI
Imports TouchFNB.SmartLalamoveAPI.V3.LalamoveEnum

''' <summary>
''' Responsible to format and output message. Not responsible for any verification of call result
''' </summary>
''' <remarks></remarks>
Public Class LalamoveService
    ''' <summary>
    ''' Created once in the constructor and shared by every call on this instance.
    ''' </summary>
    Dim _manager As LalamoveAPIManager
    Dim _lalamoveLogger As LalamoveLogger = New LalamoveLogger()

    ''' <summary>
    ''' Kept so that GetQuotation can stamp the country onto every waypoint address.
    ''' </summary>
    Dim _UN_Locode As String = String.Empty

    Sub New(ByVal baseUrl As String, ByVal apiVersion As String, ByVal apiKey As String, ByVal apiSecret As String, ByVal UN_Locode As String)
        _UN_Locode = UN_Locode
        Dim _country_UN_LOCODE_Enum As Country_UN_LOCODE_Enum
        _country_UN_LOCODE_Enum = Country_UN_LOCODE_EnumHelper.ParseStringToEnum(UN_Locode)
        ' Comparing the enum to Nothing tests for its zero value, so a code that parses to zero is
        ' treated as unsupported and throws DataException.
        If _country_UN_LOCODE_Enum = Nothing Then
            Dim errMsg As String = "UN_Locode: {0} Not supported. Please verify your Lalamove location setting."
            Throw New DataException(String.Format(errMsg, UN_Locode))
        End If

        ' The manager always receives the literal version "v2".
        _manager = New LalamoveAPIManager(baseUrl, "v2", apiKey, apiSecret, _country_UN_LOCODE_Enum)
    End Sub

    Public Function GetQuotation(ByVal ServiceType As LalamoveAPI.ServiceTypeMalaysiaEnum,
                    ByVal quotationFirstStopParam As QuotationRequestFirstWayPointParam,
                    ByVal stopsWayPoints As QuotationRequestStopsWayPointParam(),
                    Optional ByVal scheduleAt_UTCDateTime As DateTime = Nothing,
                    Optional ByVal specialRequests As SpecialRequestMalaysiaEnum() = Nothing) As GetQuotationParamAndResponse

        ' The parameters are logged before the country override below, so the log shows them as
        ' the caller passed them.
        _lalamoveLogger.LogQuotationParam(ServiceType, quotationFirstStopParam, stopsWayPoints, scheduleAt_UTCDateTime, specialRequests)

        ' This writes to the caller's own waypoint objects, so they still carry the configured
        ' country after the call. A Nothing stopsWayPoints makes the For Each throw.
        quotationFirstStopParam.WayPoint.addresses.ms_MY.country = _UN_Locode
        For Each st As QuotationRequestStopsWayPointParam In stopsWayPoints
            st.WayPoint.addresses.ms_MY.country = _UN_Locode
        Next


        ' The request parameters come back together with the response, so DoPlaceOrder can later
        ' reuse the exact request that was quoted.
        Dim respAndParam As GetQuotationParamAndResponse = _manager.DoGetQuotation(ServiceType, quotationFirstStopParam, stopsWayPoints, scheduleAt_UTCDateTime, specialRequests)

        _lalamoveLogger.LogQuotationResponse(respAndParam)

        Return respAndParam
    End Function

    Public Function DoPlaceOrder(ByVal paramAndresponse As GetQuotationParamAndResponse, ByVal IsSms As Boolean, ByVal IsPOD As Boolean, ByVal FleetOption As fleetOptionEnum) As PlaceOrderResponse

        Dim qretResp As GetQuotationResponse = paramAndresponse.GetQuotationResponse

        ' The fee and currency are passed back as the quotation returned them, with no
        ' recalculation.
        Dim totalFee As String = qretResp.totalFee
        Dim totalFeeCurrency As String = qretResp.totalFeeCurrency

        _lalamoveLogger.LogPlaceOrderParam(totalFee, totalFeeCurrency, paramAndresponse.GetQuotationRequestParam, IsSms, IsPOD, FleetOption)

        Dim resp As PlaceOrderResponse = _manager.DoPlaceOrder(totalFee, totalFeeCurrency, paramAndresponse.GetQuotationRequestParam, IsSms, IsPOD, FleetOption)

        _lalamoveLogger.LogPlaceOrderResponse(resp)

        Return resp
    End Function

    Public Function GetOrderDetail(ByVal orderRefNo As String) As GetOrderDetailResponse
        _lalamoveLogger.LogGetOrderDetailRequest(orderRefNo)

        Dim gETOrderDetailResponse As GetOrderDetailResponse = _manager.DoGetOrderDetails(orderRefNo)

        _lalamoveLogger.LogGetOrderDetailResponse(gETOrderDetailResponse)

        Return gETOrderDetailResponse
    End Function

    Public Function GetDriverDetail(ByVal orderRefNo As String, ByVal driverID As String) As GetDriverDetailResponse

        _lalamoveLogger.LogGetDriverDetailRequest(orderRefNo, driverID)

        Dim getDriverD As GetDriverDetailResponse = _manager.DoGetDriverDetails(orderRefNo, driverID)

        _lalamoveLogger.LogGetDriverDetailResponse(getDriverD)

        Return getDriverD
    End Function

    ''' <summary>
    ''' This is the only call here that is not logged.
    ''' </summary>
    Public Function GetDriverLocation(ByVal orderRefNo As String, ByVal driverID As String) As GetDriverLocationResponse
        Return _manager.DoGetDriverLocation(orderRefNo, driverID)
    End Function

    Public Function CancelOrder(ByVal orderRefNo As String) As Boolean
        _lalamoveLogger.LogCancelRequest(orderRefNo)

        Dim canResp As Boolean = _manager.DoCancelOrder(orderRefNo)

        ' The log entry gets the order reference and the Boolean result the manager returned.
        _lalamoveLogger.LogCancelResponse(orderRefNo, canResp)

        Return canResp
    End Function

End Class
