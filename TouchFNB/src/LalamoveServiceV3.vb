' Wraps the V3 Lalamove manager. The constructor resolves the country code to an enum, falling
' back to MY, and builds SmartLalamoveAPIV3Manager. Each public method calls the manager inside
' Try/Finally, so LogHttpRequest writes the request and response log entries even when the call
' throws, and the exception still reaches the caller. LogHttpRequest reads whatever the shared
' LalamoveV3_WebRequestInfo_Container instance holds at that moment. Its entries therefore
' describe this call only if the manager recorded this call there.
Imports TouchFNB.SmartLalamoveAPI.V3

Public Class LalamoveServiceV3
    Private _manager As SmartLalamoveAPIV3Manager
    Private _lalamoveLogger As New LalamoveLogger

    Public Sub New(ByVal baseUrl As String, ByVal apiVersion As String, ByVal apiKey As String, ByVal apiSecret As String, ByVal UN_Locode As String)

        ' Starting at NONE means a failed parse below leaves NONE, which the fallback then
        ' catches.
        Dim _countryLocodeEnum As SmartLalamoveAPI.V3.LalamoveEnum.CountryUNLocodeEnum = LalamoveEnum.CountryUNLocodeEnum.NONE

        'Parse UN _Locode to Enum for matching
        Try
            ' Enum.Parse matches member names case-sensitively. "MY" gives MY, while "my" or
            ' Nothing throws an ArgumentException (ArgumentNullException derives from it), which
            ' is swallowed here. A numeric string parses to that number even if no member has it.
            _countryLocodeEnum = [Enum].Parse(GetType(SmartLalamoveAPI.V3.LalamoveEnum.CountryUNLocodeEnum), UN_Locode)
        Catch argEx As ArgumentException
            'NO ACTION
        End Try

        'Default to MY if UN _Locode not found
        If _countryLocodeEnum = SmartLalamoveAPI.V3.LalamoveEnum.CountryUNLocodeEnum.NONE Then
            ' Any code that did not parse, such as "my", ends up as MY, so this constructor never
            ' rejects a location.
            _countryLocodeEnum = LalamoveEnum.CountryUNLocodeEnum.MY
        End If

        ' The apiVersion argument is not passed to the V3 manager.
        _manager = New SmartLalamoveAPI.V3.SmartLalamoveAPIV3Manager(baseUrl, apiKey, apiSecret, _countryLocodeEnum)
    End Sub

    Public Function GetQuotation(ByVal serviceType As String,
                                 ByVal pickupStop As SmartLalamoveAPI.V3.POCO.GetQuotation_RequestBody.DeliveryStop,
                                 ByVal deliveryStops As SmartLalamoveAPI.V3.POCO.GetQuotation_RequestBody.DeliveryStop(),
                                 Optional ByVal language As SmartLalamoveAPI.V3.LalamoveEnum.LanguageEnum = LalamoveEnum.LanguageEnum.ms_MY,
                                 Optional ByVal optionalParams As SmartLalamoveAPI.V3.POCO.GetQuotation_Optional_Param = Nothing) As SmartLalamoveAPI.V3.POCO.GetQuotation_Response

        ' A default object is created so the route-optimisation override below always has
        ' something to set.
        If optionalParams Is Nothing Then
            optionalParams = New SmartLalamoveAPI.V3.POCO.GetQuotation_Optional_Param()
        End If

        'Force override to true, so during order place, the order place will follow the stops posted. 
        'This will help to units number should match with old api
        optionalParams.isRouteOptimized = True

        'Lalamove debug request
        Dim qResponse As SmartLalamoveAPI.V3.POCO.GetQuotation_Response = Nothing
        ' There is no Catch, so a manager exception propagates after the Finally has logged.
        ' qResponse is returned only when the call completed.
        Try
            qResponse = _manager.GetQuotation(serviceType, pickupStop, deliveryStops, language, optionalParams)
        Finally
            LogHttpRequest("GetQuotation")
        End Try

        Return qResponse
    End Function

    Public Function GetQuotationDetail(ByVal quotationId As String) As SmartLalamoveAPI.V3.POCO.GetQuotationDetail_Response
        Dim response As SmartLalamoveAPI.V3.POCO.GetQuotationDetail_Response = Nothing
        Try
            response = _manager.GetQuotationDetail(quotationId)
        Finally
            LogHttpRequest("GetQuotationDetail")

        End Try
        Return response
    End Function

    Public Function PlaceOrder(quotationID As String,
                               senderInfo As SmartLalamoveAPI.V3.POCO.PlaceOrder_RequestBody.Sender,
                               recipientList As SmartLalamoveAPI.V3.POCO.PlaceOrder_RequestBody.Recipient(),
                               Optional optionalParam As SmartLalamoveAPI.V3.POCO.PlaceOrder_Optional_RequestParam = Nothing) As SmartLalamoveAPI.V3.POCO.PlaceOrder_Response
        ' Only response is assigned and returned.
        Dim placeOrderResponse As SmartLalamoveAPI.V3.POCO.PlaceOrder_Response = Nothing

        Dim response As SmartLalamoveAPI.V3.POCO.PlaceOrder_Response = Nothing
        Try
            response = _manager.PlaceOrder(quotationID, senderInfo, recipientList, optionalParam)
        Finally
            LogHttpRequest("PlaceOrder")

        End Try
        Return response
    End Function

    Public Function GetOrderDetail(ByVal orderId As String) As SmartLalamoveAPI.V3.POCO.GetOrderDetail_Response

        Dim response As SmartLalamoveAPI.V3.POCO.GetOrderDetail_Response = Nothing
        Try
            response = _manager.GetOrderDetails(orderId)

        Finally
            LogHttpRequest("GetOrderDetail")
        End Try

        Return response
    End Function

    Public Function GetDriverDetail(ByVal orderRefNo As String, ByVal driverID As String) As SmartLalamoveAPI.V3.POCO.GetDriverDetail_Response
        Dim response As SmartLalamoveAPI.V3.POCO.GetDriverDetail_Response = Nothing
        Try
            response = _manager.GetDriverDetail(orderRefNo, driverID)

        Finally
            LogHttpRequest("GetDriverDetail")
        End Try
        Return response
    End Function


    Public Function CancelOrder(orderRefNo As String) As Boolean
        ' Starts False but is returned only if the manager call completes; a throw propagates
        ' instead.
        Dim response As Boolean = False
        Try
            response = _manager.CancelOrder(orderRefNo)

        Finally
            LogHttpRequest("CancelOrder")
        End Try
        Return response
    End Function

    Public Function GetCityInfo() As SmartLalamoveAPI.V3.POCO.GetCityInfo_Response
        Dim response As SmartLalamoveAPI.V3.POCO.GetCityInfo_Response = Nothing
        Try
            response = _manager.GetCityInfo()

        Finally
            LogHttpRequest("GetCityInfo")
        End Try
        Return response
    End Function

    Public Function ChangeDriver(orderId As String, driverId As String, changeDriverReason As LalamoveEnum.ChangeDriverReasonEnum) As Boolean
        Dim response As Boolean = False
        Try
            response = _manager.ChangeDriver(orderId, driverId, changeDriverReason)

        Finally
            LogHttpRequest("ChangeDriver")
        End Try
        Return response
    End Function

    ''' <summary>
    ''' Writes two entries per call, "LalamoveV3 &lt;name&gt; Request" and "LalamoveV3 &lt;name&gt;
    ''' Response". Each holds the message info text, then a line starting "Body:". If
    ''' RequestMessageInfo or ResponseMessageInfo is Nothing, ToString throws here. Because callers
    ''' run this in Finally, that exception would take the place of one from the API call.
    ''' </summary>
    Private Sub LogHttpRequest(logInfoName As String)
        Dim requestInfo As SmartLalamoveAPI.V3.LalamoveV3_WebRequestInfo_Container = LalamoveV3_WebRequestInfo_Container.GetInstance()
        Dim _strRequestInfo As String = String.Format("{0}", requestInfo.RequestMessageInfo.ToString + vbCrLf + "Body:" + requestInfo.RequestBody)
        _lalamoveLogger.WriteLog(String.Format("LalamoveV3 {0} Request", logInfoName), _strRequestInfo)

        Dim _strResponseInfo As String = String.Format("{0}", requestInfo.ResponseMessageInfo.ToString + vbCrLf + "Body:" + requestInfo.ResponseBody)
        _lalamoveLogger.WriteLog(String.Format("LalamoveV3 {0} Response", logInfoName), _strResponseInfo)
    End Sub
End Class
