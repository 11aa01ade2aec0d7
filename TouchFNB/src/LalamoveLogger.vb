' Records Lalamove API traffic to a database log. Each method puts its arguments into a
' VbJsonLogger's LogInfoDictionary under fixed keys, turns them into text with WriteToLog, and
' passes that text to a new LalamoveDBLogger built with a level and a title. The methods pair up
' by name into request and response loggers for quotation, place order, order detail, driver
' detail and cancel calls, plus a WebException logger and a free-form WriteLog. No state is kept
' between calls, since every method builds fresh logger objects, so the methods can be called in
' any order.
Imports System.Net
Imports System.Net.Http
Imports LalamoveAPI

Public Class LalamoveLogger

    ''' <summary>
    ''' Skips the JSON dictionary step: logInfo becomes the entry title and LogContent is written
    ''' exactly as given, at INFO level.
    ''' </summary>
    Public Sub WriteLog(logInfo As String, LogContent As String)
        Dim dbWriter As New LalamoveDBLogger(LoggingInfoLevel.INFO, logInfo)
        dbWriter.LoggingData(LogContent)
    End Sub

#Region "LOGIC CALL and response LOGGING"

#Region "PRE-CALL"

    ''' <summary>
    ''' The service type is stored as its enum name through ToString, while the waypoint objects,
    ''' the arrays and the DateTime are stored as they are and left to WriteToLog to serialize.
    ''' </summary>
    Public Sub LogQuotationParam(ServiceType As ServiceTypeMalaysiaEnum, quotationFirstStopParam As QuotationRequestFirstWayPointParam, stopsWayPoints() As QuotationRequestStopsWayPointParam, scheduleAt_UTCDateTime As DateTime, specialRequests() As SpecialRequestMalaysiaEnum)
        Dim logger As New VbJsonLogger
        logger.LogInfoDictionary.Add("ServiceType", ServiceType.ToString)
        logger.LogInfoDictionary.Add("quotationFirstStopParam", quotationFirstStopParam)
        logger.LogInfoDictionary.Add("stopsWayPoints", stopsWayPoints)
        logger.LogInfoDictionary.Add("scheduleAt_UTCDateTime", scheduleAt_UTCDateTime)
        logger.LogInfoDictionary.Add("specialRequests", specialRequests)
        Dim contentString As String = logger.WriteToLog
        Dim dbWriter As New LalamoveDBLogger(LoggingInfoLevel.INFO, "POST Quotation Request")
        dbWriter.LoggingData(contentString)
    End Sub

    ''' <summary>
    ''' The whole response object goes in under one key, so the log shows every field the response
    ''' carries rather than a chosen subset.
    ''' </summary>
    Public Sub LogQuotationResponse(response As GetQuotationParamAndResponse)
        Dim logger As New VbJsonLogger
        logger.LogInfoDictionary.Add("Quotation Response", response)
        Dim dbWriter As New LalamoveDBLogger(LoggingInfoLevel.INFO, "POST Quotation Response")

        Dim contentString As String = logger.WriteToLog

        dbWriter.LoggingData(contentString)
    End Sub


    ''' <summary>
    ''' This is the only method here that logs at FATAL_ERROR; every other entry in this class is
    ''' written at INFO.
    ''' </summary>
    Public Sub LogWebException(webException As WebException, apiError As LalamoveWebExApiError)
        Dim logger As New VbJsonLogger
        logger.LogInfoDictionary.Add("Web Exception Api Error", apiError)
        logger.LogInfoDictionary.Add("Web Exception Message", webException.Message)
        logger.LogInfoDictionary.Add("Web Exception Stack", webException.StackTrace)
        ' The raw response body is read and added only when the exception carries a response, so a
        ' failure that produced no HTTP response is logged with just the parsed error, message and
        ' stack.
        If Not webException.Response Is Nothing Then
            logger.LogInfoDictionary.Add("Web Exception Response content", LalamoveWebExceptionHandling.ReadResponseContent(webException.Response))
        End If

        Dim dbWriter As New LalamoveDBLogger(LoggingInfoLevel.FATAL_ERROR, "WebException")

        Dim contentString As String = logger.WriteToLog

        dbWriter.LoggingData(contentString)
    End Sub

    ''' <summary>
    ''' totalFee.ToString throws if totalFee is Nothing, so no entry is written in that case; the
    ''' other arguments, including fleetOption as an enum value, are stored as given.
    ''' </summary>
    Public Sub LogPlaceOrderParam(ByVal totalFee As String, ByVal totalCurrency As String, ByVal getQuotationRequestParam As LalamoveAPI.GetQuotationRequestParam, ByVal isSms As Boolean, ByVal isPOD As Boolean, ByVal fleetOption As LalamoveAPI.fleetOptionEnum)
        Dim logger As New VbJsonLogger
        logger.LogInfoDictionary.Add("totalFee", totalFee.ToString)
        logger.LogInfoDictionary.Add("totalCurrency", totalCurrency)
        logger.LogInfoDictionary.Add("getQuotationRequestParam", getQuotationRequestParam)
        logger.LogInfoDictionary.Add("isSms", isSms)
        logger.LogInfoDictionary.Add("isPOD", isPOD)
        logger.LogInfoDictionary.Add("fleetOption", fleetOption)


        Dim contentstring As String = logger.WriteToLog
        Dim dbWriter As New LalamoveDBLogger(LoggingInfoLevel.INFO, "POST Place Order Request")
        dbWriter.LoggingData(contentstring)

    End Sub

    ''' <summary>
    ''' The request loggers for order detail, driver detail and cancel record only the identifiers
    ''' sent, under key names that tell the calls apart in the log.
    ''' </summary>
    Public Sub LogGetOrderDetailRequest(orderId As String)
        Dim logger As New VbJsonLogger
        logger.LogInfoDictionary.Add("GetOrderDetail.Request.OrderID", orderId)
        Dim contentstring As String = logger.WriteToLog
        Dim dbWriter As New LalamoveDBLogger(LoggingInfoLevel.INFO, "GET order detail Request")
        dbWriter.LoggingData(contentstring)
    End Sub

    Public Sub LogGetOrderDetailResponse(response As LalamoveAPI.GetOrderDetailResponse)
        Dim logger As New VbJsonLogger
        logger.LogInfoDictionary.Add("GetOrderDetailResponse", response)
        Dim contentstring As String = logger.WriteToLog
        Dim dbWriter As New LalamoveDBLogger(LoggingInfoLevel.INFO, "GET order detail response")
        dbWriter.LoggingData(contentstring)
    End Sub

    ''' <summary>
    ''' Both IDs are stored as separate keys so the entry shows which order the driver lookup was
    ''' made for.
    ''' </summary>
    Public Sub LogGetDriverDetailRequest(orderRefNo As String, driverID As String)
        Dim logger As New VbJsonLogger
        logger.LogInfoDictionary.Add("LogGetDriverDetailRequest.Request.orderRefNo", orderRefNo)
        logger.LogInfoDictionary.Add("LogGetDriverDetailRequest.Request.driverID", driverID)
        Dim contentstring As String = logger.WriteToLog
        Dim dbWriter As New LalamoveDBLogger(LoggingInfoLevel.INFO, "GET Driver detail Request")
        dbWriter.LoggingData(contentstring)
    End Sub

    ''' <summary>
    ''' Like the other response loggers, it stores the response object whole under a single key.
    ''' </summary>
    Public Sub LogGetDriverDetailResponse(driverDetailResponse As GetDriverDetailResponse)
        Dim logger As New VbJsonLogger
        logger.LogInfoDictionary.Add("GetDriverDetailResponse", driverDetailResponse)
        Dim contentstring As String = logger.WriteToLog
        Dim dbWriter As New LalamoveDBLogger(LoggingInfoLevel.INFO, "GET Driver detail Response")
        dbWriter.LoggingData(contentstring)
    End Sub

    Public Sub LogPlaceOrderResponse(ByVal placeOrderResponse As LalamoveAPI.PlaceOrderResponse)
        Dim logger As New VbJsonLogger
        logger.LogInfoDictionary.Add("placeOrderResponse", placeOrderResponse)
        Dim contentstring As String = logger.WriteToLog
        Dim dbWriter As New LalamoveDBLogger(LoggingInfoLevel.INFO, "POST Place Order Response")
        dbWriter.LoggingData(contentstring)
    End Sub

    Public Sub LogCancelRequest(orderRefNo As String)
        Dim logger As New VbJsonLogger
        logger.LogInfoDictionary.Add("Cancel_OrderRefNo", orderRefNo)
        Dim contentstring As String = logger.WriteToLog
        Dim dbWriter As New LalamoveDBLogger(LoggingInfoLevel.INFO, "POST Cancel Order request")
        dbWriter.LoggingData(contentstring)
    End Sub

    ''' <summary>
    ''' The keys are used exactly as written, including the leading space on the second one, so
    ''' anything searching the log must match them literally; the Boolean result is stored as is,
    ''' not as text.
    ''' </summary>
    Public Sub LogCancelResponse(orderRefNo As String, IsCancel As Boolean)
        Dim logger As New VbJsonLogger
        logger.LogInfoDictionary.Add("IsCancel OrderRefNo", IsCancel)
        logger.LogInfoDictionary.Add(" OrderRefNo", orderRefNo)
        Dim contentstring As String = logger.WriteToLog
        Dim dbWriter As New LalamoveDBLogger(LoggingInfoLevel.INFO, "POST Cancel Order response")
        dbWriter.LoggingData(contentstring)
    End Sub


#End Region


#End Region


End Class
