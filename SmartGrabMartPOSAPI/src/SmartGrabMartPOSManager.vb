Imports SmartGrabMart_POSAPI.POCO

''' <summary>
''' SmartGrabMart API Manager
''' </summary>
Public Class SmartGrabMartPOSManager
    Implements IGrabMartPOSRequest

    Private _BaseUrl As String
    Property BaseUrl() As String Implements IGrabMartPOSRequest.BaseUrl
        Get
            Return Me._BaseUrl
        End Get
        Set(value As String)
            Me._BaseUrl = value
        End Set
    End Property

    ''' <summary>
    ''' Every request except GetOAuth2Token receives this token, so set it before calling those
    ''' methods.
    ''' </summary>
    Private _BearerToken As String
    Property BearerToken() As String Implements IGrabMartPOSRequest.BearerToken
        Get
            Return Me._BearerToken
        End Get
        Set(value As String)
            Me._BearerToken = value
        End Set
    End Property

    ''' <summary>
    ''' Every request except GetOAuth2Token receives this flag, which chooses between the sandbox
    ''' and the live service.
    ''' </summary>
    Private _isSandBox As Boolean
    Property isSandBox() As Boolean Implements IGrabMartPOSRequest.isSandBox
        Get
            Return Me._isSandBox
        End Get
        Set(value As Boolean)
            Me._isSandBox = value
        End Set
    End Property

    ''' <summary>
    ''' Modern TLS SecurityProtocol
    ''' </summary>
    Public Sub New()
        ' This sets the process-wide protocol for every ServicePointManager connection in the
        ' AppDomain, not just this client's. It replaces any other enabled protocols with TLS 1.2
        ' alone. Every constructor chains here, so creating any manager applies it.
        System.Net.ServicePointManager.SecurityProtocol = Net.SecurityProtocolType.Tls12
    End Sub

    ''' <summary>
    ''' Modern TLS SecurityProtocol
    ''' </summary>
    Public Sub New(ByVal baseUrl As String, ByVal isSandbox As Boolean)
        ' Chaining to the parameterless constructor makes the TLS setting apply before the URL and
        ' sandbox flag are stored.
        Me.New()
        Me.BaseUrl = baseUrl
        Me.isSandBox = isSandbox
    End Sub


    ''' <summary>
    ''' Modern TLS SecurityProtocol
    ''' </summary>
    Public Sub New(ByVal baseUrl As String, ByVal isSandbox As Boolean, ByVal bearerToken As String)
        Me.New(baseUrl, isSandbox)
        Me.BearerToken = bearerToken
    End Sub

    ''' <summary>
    ''' Asynchronously get Oauth token
    ''' </summary>
    ''' <param name="clientId">SmartGrabMart API Client Id.</param>
    ''' <param name="clientSecret">SmartGrabMart API Client Secret.</param>
    ''' <returns>GetOAuth2Token object.</returns>
    Public Async Function GetOAuth2Token(ByVal clientId As String, ByVal clientSecret As String, Optional ByVal cashier As String = "", Optional ByVal connectionString As String = "") As Task(Of GetOAuth2TokenResponse)
        ' The token request gets only BaseUrl, not BearerToken or isSandBox. That lets it run
        ' before a token exists.
        Dim getOAuth2TokenRequest As New GetOAuth2TokenHttpRequest(Me.BaseUrl)
        Return Await getOAuth2TokenRequest.DoRequest(clientId, clientSecret, cashier, connectionString)
    End Function


    ''' <summary>
    ''' Accept or Reject the order.
    ''' </summary>
    Public Async Function AcceptRejectOrder(ByVal orderId As String, ByVal acceptance As AcceptanceOrderEnum, Optional ByVal cashier As String = "", Optional ByVal connectionString As String = "") As Task(Of Boolean)
        ' Each call builds a new request from the current BaseUrl, BearerToken and isSandBox.
        ' Changing these properties affects only calls started afterwards.
        Dim acceptRejectOrderRequest As New AcceptRejectOrderRequest(Me.BaseUrl, Me.BearerToken, Me.isSandBox)
        Return Await acceptRejectOrderRequest.DoRequest(orderId, acceptance, cashier, connectionString)
    End Function

    ''' <summary>
    ''' Report order done packing or order just delivered.from the merchant to SmartGrabMart driver for shipping
    ''' </summary>
    Public Async Function ReportDelivery(ByVal orderId As String, fromState As DeliveryStateEnum, toState As DeliveryStateEnum, Optional ByVal cashier As String = "", Optional ByVal connectionString As String = "") As Task(Of Boolean)
        Dim req As New ReportDeliveryRequest(Me.BaseUrl, Me.BearerToken, Me.isSandBox)
        Return Await req.DoRequest(orderId, fromState, toState, cashier, connectionString)
    End Function

    ''' <summary>
    ''' Get the full order list.
    ''' </summary>
    ''' <returns></returns>
    Public Async Function ListOrder(merchantId As String, orderDate As Date, page As Integer, orderIds As List(Of String), Optional ByVal cashier As String = "", Optional ByVal connectionString As String = "") As Task(Of ListOrderResponse)
        Dim req As New ListOrderRequest(Me.BaseUrl, BearerToken, isSandBox)
        Return Await req.DoRequest(merchantId, orderDate, page, orderIds, cashier, connectionString)
    End Function


    ''' <summary>
    ''' Edit food prices and quantity before order confirmed.
    ''' </summary>
    ''' <returns></returns>
    Public Async Function EditOrder(orderId As String, itemsToEdit As EditOrderRequestBody.OrderItem(), Optional ByVal cashier As String = "", Optional ByVal connectionString As String = "", Optional ByVal isOnlyRecalculate As Boolean = False) As Task(Of Boolean)
        Dim req As New EditOrderRequest(Me.BaseUrl, BearerToken, isSandBox)
        Dim body As New EditOrderRequestBody With {
           .orderID = orderId,
           .items = itemsToEdit,
           .onlyRecalculate = isOnlyRecalculate
        }
        Return Await req.DoRequest(body, cashier, connectionString)
    End Function

    ''' <summary>
    ''' Mark order with different statuses(Fast on the way, coming soon), this is called smart delivery, can be marked after order is confirmed and before order is done.
    ''' </summary>
    ''' <returns></returns>
    Public Async Function MarkOrderForDelivery(orderId As String, Optional ByVal cashier As String = "", Optional ByVal connectionString As String = "") As Task(Of Boolean)
        Dim req As New MarkOrderRequest(Me.BaseUrl, BearerToken, isSandBox)
        Dim body As New MarkOrderRequestBody With {
            .orderId = orderId,
            .markStatus = MarkStatusEnum.Coming_soon
        }
        Return Await req.DoRequest(body, cashier, connectionString)
    End Function

    ''' <summary>
    ''' Set web time when some items needs longer time to prep.
    ''' </summary>
    ''' <returns></returns>
    Public Async Function SetNewOrderReadyTime(orderId As String, newOrderReadyTime As Date, Optional ByVal cashier As String = "", Optional ByVal connectionString As String = "") As Task(Of Boolean)
        Dim req As New NewOrderReadyTimeRequest(Me.BaseUrl, BearerToken, isSandBox)
        ' The body is built with its constructor, unlike the other bodies, which use object
        ' initializers.
        Dim body As New NewOrderReadyTimeRequestBody(orderId, newOrderReadyTime)
        Return Await req.DoRequest(body, cashier, connectionString)
    End Function


    ''' <summary>
    ''' Checking if the order is able to cancel
    ''' </summary>
    Public Async Function CheckCancellationEligibility(merchantId As String, orderId As String, Optional ByVal cashier As String = "", Optional ByVal connectionString As String = "") As Task(Of CheckCancellationEligibilityResponse)
        Dim req As New CheckCancellationEligibilityRequest(Me.BaseUrl, Me.BearerToken, Me.isSandBox)
        Return Await req.DoRequest(merchantId, orderId, cashier, connectionString)
    End Function
    ''' <summary>
    ''' Cancel the order
    ''' </summary>
    Public Async Function CancelOrder(merchantId As String, orderId As String, cancelCode As String, Optional ByVal cashier As String = "", Optional ByVal connectionString As String = "") As Task(Of CancelOrderResponse)
        Dim req As New CancelOrderRequest(Me.BaseUrl, Me.BearerToken, Me.isSandBox)
        Dim body As New CancelOrderRequestBody With {
            .merchantID = merchantId,
            .orderID = orderId,
            .cancelCode = CInt(cancelCode)
        }
        Return Await req.DoRequest(body, cashier, connectionString)
    End Function

    ''' <summary>
    ''' Temporarily pause the store
    ''' </summary>
    Public Async Function TemporarilyPauseStore(merchantId As String, isPause As Boolean, duration As String, Optional ByVal cashier As String = "", Optional ByVal connectionString As String = "") As Task(Of Boolean)
        Dim req As New TemporarilyPauseStoreRequest(Me.BaseUrl, Me.BearerToken, Me.isSandBox)
        Dim body As New TemporarilyPauseStoreRequestBody With {
            .merchantID = merchantId,
            .isPause = isPause,
            .duration = duration
        }
        Return Await req.DoRequest(body, cashier, connectionString)
    End Function

End Class
