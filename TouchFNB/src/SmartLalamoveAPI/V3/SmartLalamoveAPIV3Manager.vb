' Exposes the Lalamove v3 operations as blocking calls. Each public method builds a request object
' from the stored base URL, key, secret and country code, runs its DoRequest on the thread pool
' and waits for the result. The public constructors chain through private ones, so the TLS setting
' is applied before the credentials and base URL are stored. One HttpClient is kept in a shared
' field and handed out by GetHttpClientInstance. Quotation and order bodies are assembled here,
' and the sender's phone is normalized before an order body is built.
Imports TouchFNB.SmartLalamoveAPI.V3.POCO
Imports TouchFNB.SmartLalamoveAPI.V3.Request

Namespace SmartLalamoveAPI.V3
Public Class SmartLalamoveAPIV3Manager

    Public Property BaseUrl As String
    Public Property ApiKey As String
    Public Property ApiSecret As String
    Public Property CountryUNLocode As LalamoveEnum.CountryUNLocodeEnum
    ''' <summary>
    ''' Defaults to "v3" and changes only through the second constructor. The request objects built
    ''' in this class are given the base URL, key, secret and country, not this value.
    ''' </summary>
    Public Property ApiVersion As String = API_VERSION

    Public Const API_VERSION As String = "v3"
    Private Shared _HttpClient As System.Net.Http.HttpClient
    ''' <summary>
    ''' The client is created on the first call and then reused by every instance. It wraps an
    ''' HttpClientHandler in HttpLoggingHandler, asks for JSON responses and gives up after 60
    ''' seconds.
    ''' </summary>
    Friend Shared Function GetHttpClientInstance()
        If _HttpClient Is Nothing Then
            _HttpClient = New Net.Http.HttpClient(New HttpLoggingHandler(New System.Net.Http.HttpClientHandler))
            _HttpClient.DefaultRequestHeaders.Accept.Add(New System.Net.Http.Headers.MediaTypeWithQualityHeaderValue("application/json"))
            _HttpClient.Timeout = TimeSpan.FromSeconds(60)
        End If
        Return _HttpClient
    End Function

    Private Sub New()
        ' Assigning Tls12 alone sets the protocol for the whole process, not only for this
        ' instance.
        System.Net.ServicePointManager.SecurityProtocol = System.Net.SecurityProtocolType.Tls12
    End Sub

    Private Sub New(ByVal apiKey As String, ByVal apiSecret As String)
        ' Chaining runs the parameterless constructor first, so the TLS setting is in place before
        ' the key and secret are stored.
        Me.New()
        _ApiKey = apiKey
        Me.ApiSecret = apiSecret
    End Sub

    Public Sub New(ByVal baseUrl As String, ByVal apiKey As String, ByVal apiSecret As String, ByVal country_UNLocode As LalamoveEnum.CountryUNLocodeEnum) '<- 1st Constructure
        Me.New(apiKey, apiSecret)
        _BaseUrl = baseUrl
        Me.CountryUNLocode = country_UNLocode
    End Sub

    Public Sub New(ByVal baseUrl As String, ByVal apiVersion As String, ByVal apiKey As String, ByVal apiSecret As String, ByVal country_UNLocode As LalamoveEnum.CountryUNLocodeEnum) '<- 2nd Constructure
        ' Reuses the first constructor and then replaces the default API version with the one
        ' supplied.
        Me.New(baseUrl, apiKey, apiSecret, country_UNLocode)
        Me.ApiVersion = apiVersion
    End Sub

    Public Function GetOrderDetails(ByVal orderId As String) As GetOrderDetail_Response
        Dim request As GetOrderDetailsRequest = New GetOrderDetailsRequest(BaseUrl, ApiKey, ApiSecret, CountryUNLocode)
        ' Result blocks the caller until the request finishes, and any failure arrives wrapped in
        ' an AggregateException. Running the call through Task.Run keeps the awaited work off the
        ' caller's synchronization context.
        Return Task.Run(Function() request.DoRequest(orderId)).Result
    End Function

    Public Function GetQuotation(ByVal serviceType As String, pickupStop As GetQuotation_RequestBody.DeliveryStop, deliveryStops() As GetQuotation_RequestBody.DeliveryStop, ByVal language As LalamoveEnum.LanguageEnum, Optional optionalDeliveryFields As GetQuotation_Optional_Param = Nothing) As GetQuotation_Response
        Dim request As GetQuotationRequest = New GetQuotationRequest(Me.BaseUrl, Me.ApiKey, Me.ApiSecret, CountryUNLocode)

        Dim body As GetQuotation_RequestBody = New GetQuotation_RequestBody
        body.data.serviceType = serviceType.ToString
        Dim deliveryStopList As List(Of GetQuotation_RequestBody.DeliveryStop) = New List(Of GetQuotation_RequestBody.DeliveryStop)
        ' The pickup stop always comes first. For example, one pickup and two deliveries give
        ' three stops, with the pickup at index 0.
        deliveryStopList.Add(pickupStop)
        deliveryStopList.AddRange(deliveryStops)
        body.data.stops = deliveryStopList.ToArray
        body.data.language = language.ToString
        ' Route optimization is on by default, and optional fields, when given, replace this value
        ' with their own.
        body.data.isRouteOptimized = True

        If optionalDeliveryFields IsNot Nothing Then
            body.SetScheduleAt(optionalDeliveryFields.scheduleAt)
            body.data.isRouteOptimized = optionalDeliveryFields.isRouteOptimized
            body.data.specialRequests = optionalDeliveryFields.specialRequests
        End If

        Return Task.Run(Function() request.DoRequest(body)).Result
    End Function

    Public Function GetQuotationDetail(ByVal quotationId As String) As GetQuotationDetail_Response
        Dim request As GetQuotationDetailRequest = New GetQuotationDetailRequest(Me.BaseUrl, Me.ApiKey, Me.ApiSecret, CountryUNLocode)
        Return Task.Run(Function() request.DoRequest(quotationId)).Result
    End Function

    Public Function GetDriverDetail(ByVal orderId As String, ByVal driverID As String) As GetDriverDetail_Response
        Dim request As GetDriverDetailsRequest = New GetDriverDetailsRequest(Me.BaseUrl, Me.ApiKey, Me.ApiSecret, CountryUNLocode)
        Return Task.Run(Function() request.DoRequest(orderId, driverID)).Result
    End Function

    Public Function PlaceOrder(ByVal quotationID As String, senderInfo As PlaceOrder_RequestBody.Sender, recipientList() As PlaceOrder_RequestBody.Recipient, Optional ByVal optionalParam As PlaceOrder_Optional_RequestParam = Nothing) As PlaceOrder_Response
        Dim request As PlaceOrderRequest = New PlaceOrderRequest(Me.BaseUrl, Me.ApiKey, Me.ApiSecret, CountryUNLocode)

        ' The phone must be normalized before the body is built; an empty phone throws here,
        ' before any request is sent.
        Dim contactNo As String = senderInfo.phone
        contactNo = LalamoveV3_ContactPhoneHelper.HandleMalaysiaPhoneNo(contactNo)
        senderInfo.phone = contactNo

        Dim body As PlaceOrder_RequestBody = Generate_PlaceOrder_RequestBody(quotationID, senderInfo, recipientList, optionalParam)
        Return Task.Run(Function() request.DoRequest(body)).Result

    End Function

    Public Function GetCityInfo() As GetCityInfo_Response
        Dim request As GetCityInfoRequest = New GetCityInfoRequest(Me.BaseUrl, Me.ApiKey, Me.ApiSecret, CountryUNLocode)
        Return Task.Run(Function() request.DoRequest()).Result
    End Function

    Public Function AddPriorityFee(ByVal orderId As String, ByVal priorityFee As Decimal) As AddPriorityFee_Response
        Dim request As AddPriorityFeeRequest = New AddPriorityFeeRequest(Me.BaseUrl, Me.ApiKey, Me.ApiSecret, CountryUNLocode)
        Dim body As AddPriorityFee_RequestBody = New AddPriorityFee_RequestBody(priorityFee)
        Return Task.Run(Function() request.DoRequest(orderId, body)).Result
    End Function

    ''' <summary>
    ''' The success flag comes straight from the request's DoRequest.
    ''' </summary>
    Public Function CancelOrder(ByVal orderId As String) As Boolean
        Dim request As CancelOrderRequest = New CancelOrderRequest(Me.BaseUrl, Me.ApiKey, Me.ApiSecret, CountryUNLocode)
        Return Task.Run(Function() request.DoRequest(orderId)).Result
    End Function

    Public Function ChangeDriver(ByVal orderId As String, ByVal driverId As String, ByVal changeReason As LalamoveEnum.ChangeDriverReasonEnum) As Boolean
        Dim request As ChangeDriverRequest = New ChangeDriverRequest(Me.BaseUrl, Me.ApiKey, Me.ApiSecret, CountryUNLocode)
        Return Task.Run(Function() request.DoRequest(orderId, driverId, changeReason)).Result
    End Function

#Region " Generate_PlaceOrder_RequestBody"

    ''' <summary>
    ''' The optional fields are copied only when optionalParam is supplied; otherwise they keep the
    ''' defaults of a new DataRequest.
    ''' </summary>
    Private Function Generate_PlaceOrder_RequestBody(ByVal quotationID As String, ByVal senderInfo As PlaceOrder_RequestBody.Sender, ByVal recipients() As PlaceOrder_RequestBody.Recipient, ByVal optionalParam As PlaceOrder_Optional_RequestParam) As PlaceOrder_RequestBody
        Dim requestBody As PlaceOrder_RequestBody = New PlaceOrder_RequestBody
        requestBody.data = New PlaceOrder_RequestBody.DataRequest
        With requestBody.data
            .quotationId = quotationID
            .sender = senderInfo
            .recipients = recipients

            If optionalParam IsNot Nothing Then
                .isPODEnabled = optionalParam?.isPODEnabled
                .isRecipientSMSEnabled = optionalParam?.isRecipientSMSEnabled
                .metadata = optionalParam?.metadata
                .partner = optionalParam?.partner
            End If
        End With

        Return requestBody
    End Function

#End Region

    ''' <summary>
    ''' This is the awaitable form of GetOrderDetails; it returns the same response without blocking
    ''' the calling thread.
    ''' </summary>
    Public Async Function DoGetOrderDetailsAsync(ByVal orderId As String) As Task(Of GetOrderDetail_Response)
        Dim request As GetOrderDetailsRequest = New GetOrderDetailsRequest(BaseUrl, ApiKey, ApiSecret, CountryUNLocode)
        Dim response As GetOrderDetail_Response = Await request.DoRequest(orderId)
        Return response
    End Function

End Class
End Namespace
