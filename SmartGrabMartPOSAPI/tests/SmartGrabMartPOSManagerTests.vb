Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports GrabMartApi
Imports SmartGrabMart_POSAPI
Imports SmartGrabMart_POSAPI.POCO
Imports Xunit

' Runs each SmartGrabMartPOSManager call against the partner API stand-in (stubs/GrabMartApi), started on a free port
' with the orders of its orders.json (GM-1001 and GM-1002 of merchant MEX-1, both PENDING on 2026-12-14).
Public Class SmartGrabMartPOSManagerTests
    Implements IAsyncLifetime

    ''' <summary>
    ''' xUnit makes a new instance of this class for each test, so InitializeAsync gives each test
    ''' its own newly started server.
    ''' </summary>
    Private server As GrabMartApiServer
    Private api As SmartGrabMartPOSManager

    ''' <summary>
    ''' Binding a listener to port 0 lets the system pick a free port, which is read and released
    ''' before the server takes it. The server gets the client id, the secret and the text of the
    ''' orders.json copied beside the test binaries. The token it issues is set on api, so every
    ''' later call in a test carries it.
    ''' </summary>
    Public Async Function InitializeAsync() As Task Implements IAsyncLifetime.InitializeAsync
        Dim l As New TcpListener(IPAddress.Loopback, 0)
        l.Start()
        Dim port As Integer = CType(l.LocalEndpoint, IPEndPoint).Port
        l.Stop()
        server = New GrabMartApiServer(port, "client", "secret", File.ReadAllText(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "orders.json")))
        server.Start()
        api = New SmartGrabMartPOSManager(server.BaseUrl, True)
        api.BearerToken = (Await api.GetOAuth2Token("client", "secret")).access_token
    End Function

    Public Function DisposeAsync() As Task Implements IAsyncLifetime.DisposeAsync
        server.Stop()
        Return Task.CompletedTask
    End Function

    ''' <summary>
    ''' Lists merchant MEX-1 with no date and page 0, filtered to the one id. Single fails the test
    ''' unless exactly one order comes back.
    ''' </summary>
    Private Async Function GetOrder(id As String) As Task(Of grabOrder)
        Return (Await api.ListOrder("MEX-1", Nothing, 0, New List(Of String) From {id})).orders.Single()
    End Function

    ''' <summary>
    ''' Fails the test unless call_ throws SmartGrabMart_POSAPI_WebException, and returns the HTTP
    ''' status number held in its Response, such as 409.
    ''' </summary>
    Private Async Function Status(call_ As Func(Of Task)) As Task(Of Integer)
        Dim ex = Await Assert.ThrowsAsync(Of SmartGrabMart_POSAPI_WebException)(call_)
        Return CInt(ex.Response.StatusCode)
    End Function

    <Fact>
    Public Async Function TokenIsCheckedOnIssueAndOnUse() As Task
        ' A wrong secret is refused when the token is issued, and a token the server never issued
        ' is refused when used; both give 401.
        Assert.Equal(401, Await Status(Function() api.GetOAuth2Token("client", "wrong")))
        api.BearerToken = "not-issued"
        Assert.Equal(401, Await Status(Function() api.ListOrder("MEX-1", New Date(2026, 12, 14), 1, Nothing)))
    End Function

    <Fact>
    Public Async Function CallsWithACashierAndConnectionAreLoggedInThePosDatabase() As Task
        ' Starts a SQL server on port 0 with the Database folder of the TouchFNB project, five
        ' directories above the test output. The port it returns goes into the connection string.
        Dim port = SqlServer.Program.Start(0, Nothing, Path.GetFullPath(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "..", "..", "..", "..", "..", "TouchFNB", "src", "Database")), False)
        Dim cs = $"Data Source=127.0.0.1,{port};Initial Catalog=TouchPOS;User ID=sa;Password=sa"
        ' Passing a cashier and a connection string is what turns on logging for these two calls.
        Dim token = (Await api.GetOAuth2Token("client", "secret", "ADMIN", cs)).access_token
        Await api.AcceptRejectOrder("GM-1001", AcceptanceOrderEnum.Accepted, "ADMIN", cs)
        Using cn As New Data.SqlClient.SqlConnection(cs), cmd As New Data.SqlClient.SqlCommand("Select APIName, Cashier, OrderID, StatusCode From SysLogGrabMartAPI", cn)
            cn.Open()
            Dim log As New Data.DataTable
            log.Load(cmd.ExecuteReader())
            ' Each row joins APIName, Cashier, OrderID and StatusCode with spaces. The token call
            ' has an empty OrderID, hence the double space in its row.
            Assert.Equal({"GetOAuth2Token ADMIN  200", "AcceptRejectOrder ADMIN GM-1001 200"}, log.Rows.Cast(Of Data.DataRow).Select(Function(r) String.Join(" ", r.ItemArray)))
            cmd.CommandText = "Select RequestData + ResponseData From SysLogGrabMartAPI Where APIName = 'GetOAuth2Token'"
            Dim logged = CStr(cmd.ExecuteScalar())
            Assert.DoesNotContain("""secret""", logged)
            Assert.DoesNotContain(token, logged)
        End Using
    End Function

    <Fact>
    Public Async Function ListsOrdersByDateAndById() As Task
        ' One day's first page holds both orders in id order, another day holds none, and a lookup
        ' by id returns GM-1002 with total 1850.
        Dim day = Await api.ListOrder("MEX-1", New Date(2026, 12, 14), 1, Nothing)
        Assert.Equal({"GM-1001", "GM-1002"}, day.orders.Select(Function(o) o.orderID))
        Assert.Equal(2, day.orders(0).items.Length)
        Assert.Empty((Await api.ListOrder("MEX-1", New Date(2026, 12, 15), 1, Nothing)).orders)
        Assert.Equal(1850, (Await GetOrder("GM-1002")).price.total)
    End Function

    <Fact>
    Public Async Function AcceptsOrRejectsPendingOrderOnly() As Task
        Assert.True(Await api.AcceptRejectOrder("GM-1001", AcceptanceOrderEnum.Accepted))
        Assert.True(Await api.AcceptRejectOrder("GM-1002", AcceptanceOrderEnum.Rejected))
        Assert.Equal("ACCEPTED", (Await GetOrder("GM-1001")).orderState)
        Assert.Equal("REJECTED", (Await GetOrder("GM-1002")).orderState)
        ' Once an order has left the pending state, a second decision is refused with 409, and an
        ' unknown id is refused with 404.
        Assert.Equal(409, Await Status(Function() api.AcceptRejectOrder("GM-1001", AcceptanceOrderEnum.Rejected)))
        Assert.Equal(404, Await Status(Function() api.AcceptRejectOrder("GM-9999", AcceptanceOrderEnum.Accepted)))
    End Function

    <Fact>
    Public Async Function EditsItemsUnlessOnlyRecalculating() As Task
        ' A100 is changed to quantity 1 at price 1000 and B200 is deleted. With isOnlyRecalculate
        ' the stored order still keeps both items.
        Dim changes = {New EditOrderRequestBody.OrderItem With {.id = "A100", .quantity = 1, .price = 1000, .status = EditOrderItemStatusEnum.UPDATED},
                       New EditOrderRequestBody.OrderItem With {.id = "B200", .status = EditOrderItemStatusEnum.DELETED}}
        Assert.True(Await api.EditOrder("GM-1001", changes, isOnlyRecalculate:=True))
        Assert.Equal(2, (Await GetOrder("GM-1001")).items.Length)
        Assert.True(Await api.EditOrder("GM-1001", changes))
        Dim order = Await GetOrder("GM-1001")
        Assert.Equal("A100", order.items.Single().id)
        Assert.Equal(1000, order.price.subtotal)
        ' Sending the same changes again, after B200 is already gone, is refused with 400.
        Assert.Equal(400, Await Status(Function() api.EditOrder("GM-1001", changes)))
    End Function

    <Fact>
    Public Async Function ProgressesAcceptedOrder() As Task
        ' Marking for delivery is refused with 409 before the order is accepted and allowed after
        ' it.
        Assert.Equal(409, Await Status(Function() api.MarkOrderForDelivery("GM-1001")))
        Await api.AcceptRejectOrder("GM-1001", AcceptanceOrderEnum.Accepted)
        Assert.True(Await api.MarkOrderForDelivery("GM-1001"))
        Dim readyAt As New Date(2026, 12, 14, 10, 40, 0, DateTimeKind.Utc)
        Assert.True(Await api.SetNewOrderReadyTime("GM-1001", readyAt))
        Assert.Equal(readyAt, (Await GetOrder("GM-1001")).orderReadyEstimation.newOrderReadyTime.ToUniversalTime())
        Assert.Equal(400, Await Status(Function() api.SetNewOrderReadyTime("GM-1001", readyAt.AddHours(1))))
        Assert.True(Await api.ReportDelivery("GM-1001", DeliveryStateEnum.Accepted, DeliveryStateEnum.FindDriver))
        Assert.Equal("DRIVER_ALLOCATED", (Await GetOrder("GM-1001")).orderState)
        ' The second identical report finds the order already DRIVER_ALLOCATED and is refused with
        ' 409.
        Assert.Equal(409, Await Status(Function() api.ReportDelivery("GM-1001", DeliveryStateEnum.Accepted, DeliveryStateEnum.FindDriver)))
    End Function

    <Fact>
    Public Async Function SendsGregorianDatesUnderAThaiCulture() As Task
        Await api.AcceptRejectOrder("GM-1001", AcceptanceOrderEnum.Accepted)
        Await api.MarkOrderForDelivery("GM-1001")
        Dim readyAt As New Date(2026, 12, 14, 10, 40, 0, DateTimeKind.Utc)
        Dim culture = Threading.Thread.CurrentThread.CurrentCulture
        ' th-TH uses the Thai Buddhist calendar by default, whose year runs 543 above the
        ' Gregorian one, so a date formatted with the current culture would carry that year
        ' instead.
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("th-TH")
        ' Each request is built before its first await, so on this thread and in its culture.
        Dim listed = api.ListOrder("MEX-1", New Date(2026, 12, 14), 1, Nothing)
        Dim moved = api.SetNewOrderReadyTime("GM-1001", readyAt)
        ' The culture is restored before the awaits, so only the building of the two requests ran
        ' under th-TH.
        Threading.Thread.CurrentThread.CurrentCulture = culture
        Assert.Equal(2, (Await listed).orders.Length)
        Assert.True(Await moved)
        Assert.Equal(readyAt, (Await GetOrder("GM-1001")).orderReadyEstimation.newOrderReadyTime.ToUniversalTime())
    End Function

    <Fact>
    Public Async Function CancelsEligibleOrderOnly() As Task
        ' The first reason code from the eligibility check is reused for both the cancel and the
        ' refused second cancel.
        Dim check = Await api.CheckCancellationEligibility("MEX-1", "GM-1001")
        Assert.True(check.cancelAble)
        Assert.True((Await api.CancelOrder("MEX-1", "GM-1001", check.cancelReasons(0).code)).cancelAble)
        Assert.Equal("CANCELLED", (Await GetOrder("GM-1001")).orderState)
        Assert.False((Await api.CheckCancellationEligibility("MEX-1", "GM-1001")).cancelAble)
        Assert.Equal(409, Await Status(Function() api.CancelOrder("MEX-1", "GM-1001", check.cancelReasons(0).code)))
        Assert.Equal(404, Await Status(Function() api.CheckCancellationEligibility("MEX-2", "GM-1002")))
    End Function

    <Fact>
    Public Async Function PausesAndResumesStore() As Task
        ' A second pause while the store is paused returns False rather than throwing. A resume
        ' needs no duration, and a duration the server refuses, such as 2d, gives 400.
        Assert.True(Await api.TemporarilyPauseStore("MEX-1", True, "30m"))
        Assert.False(Await api.TemporarilyPauseStore("MEX-1", True, "1h"))
        Assert.True(Await api.TemporarilyPauseStore("MEX-1", False, ""))
        Assert.Equal(400, Await Status(Function() api.TemporarilyPauseStore("MEX-1", True, "2d")))
    End Function
End Class
