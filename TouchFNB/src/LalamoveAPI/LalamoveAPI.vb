Imports System.IO
Imports System.Net
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Converters

' The older (v2) Lalamove client that LalamoveService, LalamoveLogger and LalamoveDBRepo use: quotation,
' order, driver and cancel calls signed with the key and secret of AcLalamoveAPISetting.
Namespace Global.LalamoveAPI

    ''' <summary>
    ''' Serialized by name, so CAR is sent as "CAR", not 2.
    ''' </summary>
    <JsonConverter(GetType(StringEnumConverter))>
    Public Enum ServiceTypeMalaysiaEnum
        MOTORCYCLE = 1
        CAR = 2
        VAN = 3
        FOURXFOUR = 4
        TRUCK330 = 5
        TRUCK550 = 6
    End Enum

    Public Class ServiceTypeMalaysiaEnumHelper
        ''' <summary>A name that fits no member gives MOTORCYCLE.</summary>
        Public Function GetEnumByStringValue(value As String) As ServiceTypeMalaysiaEnum
            Dim result As ServiceTypeMalaysiaEnum = ServiceTypeMalaysiaEnum.MOTORCYCLE
            ' Names match without regard to case, and Nothing is treated as an empty string.
            [Enum].TryParse(If(value, ""), True, result)
            Return result
        End Function
    End Class

    ''' <summary>
    ''' Also sent by name, e.g. "COD".
    ''' </summary>
    <JsonConverter(GetType(StringEnumConverter))>
    Public Enum SpecialRequestMalaysiaEnum
        COD = 1
        HELP_BUY = 2
        LALABAG = 3
        ROUND_TRIP = 4
        DOOR_TO_DOOR = 5
    End Enum

    ''' <summary>
    ''' Has no JSON converter; GetApiValue turns it into the text the order body carries.
    ''' </summary>
    Public Enum fleetOptionEnum
        PRIORITY_UNSET = 0
        PRIORITY_ALL_DRIVERS = 1
        PRIORITY_FOLLOW = 2
        PRIORITY_ONLYFAV = 3
    End Enum

    Public Module fleetOptionEnumHelper
        Public Function GetName(value As fleetOptionEnum) As String
            Return [Enum].GetName(GetType(fleetOptionEnum), value)
        End Function

        ''' <summary>The fleetOption value of an order body; Nothing when unset.</summary>
        Public Function GetApiValue(value As fleetOptionEnum) As String
            ' PRIORITY_UNSET and any other value give Nothing. Because fleetOption ignores null
            ' values, the field is then left out of the order body.
            Select Case value
                Case fleetOptionEnum.PRIORITY_ALL_DRIVERS : Return "FLEET_ALL"
                Case fleetOptionEnum.PRIORITY_FOLLOW : Return "FLEET_FOLLOW"
                Case fleetOptionEnum.PRIORITY_ONLYFAV : Return "FLEET_FAVORITE"
                Case Else : Return Nothing
            End Select
        End Function
    End Module

    Public Module DateTimeHelper
        ''' <summary>A local time as UTC in ISO 8601, e.g. 2026-12-14T08:30:00.000Z.</summary>
        Public Function GetUniversalTimezone_ISO8601_String(value As DateTime) As String
            ' A value of Kind Local or Unspecified is treated as local and converted to UTC; a Utc
            ' value is left as is. The invariant culture keeps the digits and separators fixed.
            Return value.ToUniversalTime().ToString("yyyy-MM-dd'T'HH:mm:ss.fff'Z'", Globalization.CultureInfo.InvariantCulture)
        End Function
    End Module

#Region "Request and response bodies"

    Public Class Location
        Public Property lat As String
        Public Property lng As String
    End Class

    Public Class Address
        Public Property displayString As String
        Public Property country As String
    End Class

    Public Class Addresses
        ''' <summary>
        ''' The property name is serialized as the JSON key "ms_MY".
        ''' </summary>
        Public Property ms_MY As New Address
    End Class

    Public Class WayPoint
        Public Property location As New Location
        Public Property addresses As New Addresses
    End Class

    Public Class Contact
        Public Property name As String
        Public Property phone As String
    End Class

    Public Class Delivery
        ''' <summary>
        ''' Index of the drop-off in the stops array. FillStops sets it from 1, since stop 0 is the
        ''' pick-up.
        ''' </summary>
        Public Property toStop As Integer
        Public Property toContact As New Contact
        Public Property remarks As String
    End Class

    ''' <summary>The pick-up stop and who asks for the delivery.</summary>
    Public Class QuotationRequestFirstWayPointParam
        Public Property WayPoint As New WayPoint
        Public Property RequesterContact As New Contact
    End Class

    ''' <summary>A drop-off stop and who receives it there.</summary>
    Public Class QuotationRequestStopsWayPointParam
        Public Property WayPoint As New WayPoint
        Public Property Contact As New Contact
        Public Property Remarks As String
    End Class

    Public Class GetQuotationRequestParam
        ''' <summary>
        ''' Left out of the JSON when Nothing, which DoGetQuotation does for an unset schedule time.
        ''' </summary>
        <JsonProperty(NullValueHandling:=NullValueHandling.Ignore)>
        Public Property scheduleAt As String
        Public Property serviceType As ServiceTypeMalaysiaEnum
        ''' <summary>
        ''' These arrays default to empty, so they serialize as [] rather than null.
        ''' </summary>
        Public Property specialRequests As SpecialRequestMalaysiaEnum() = New SpecialRequestMalaysiaEnum() {}
        Public Property stops As WayPoint() = New WayPoint() {}
        Public Property requesterContact As New Contact
        Public Property deliveries As Delivery() = New Delivery() {}
    End Class

    Public Class GetQuotationResponse
        Public Property totalFee As String
        Public Property totalFeeCurrency As String
    End Class

    ''' <summary>A quotation as asked and as answered; an order is placed from both.</summary>
    Public Class GetQuotationParamAndResponse
        Public Property GetQuotationResponse As GetQuotationResponse
        Public Property GetQuotationRequestParam As GetQuotationRequestParam

        Public Sub New()
        End Sub

        Public Sub New(response As GetQuotationResponse, param As GetQuotationRequestParam)
            GetQuotationResponse = response
            GetQuotationRequestParam = param
        End Sub
    End Class

    Public Class QuotedTotalFee
        Public Property amount As String
        Public Property currency As String
    End Class

    ''' <summary>
    ''' Carries every quotation field as well, so DoPlaceOrder can copy a quotation into it through
    ''' JSON.
    ''' </summary>
    Public Class PlaceOrderRequestParam
        Inherits GetQuotationRequestParam
        Public Property quotedTotalFee As New QuotedTotalFee
        Public Property sms As Boolean
        Public Property pod As Boolean
        <JsonProperty(NullValueHandling:=NullValueHandling.Ignore)>
        Public Property fleetOption As String
    End Class

    Public Class PlaceOrderResponse
        Public Property customerOrderId As String
        Public Property orderRef As String
    End Class

    Public Class GetOrderDetailResponse
        Public Property status As String
        Public Property price As New QuotedTotalFee
        Public Property driverId As String
        Public Property shareLink As String
    End Class

    Public Class GetDriverDetailResponse
        Public Property name As String
        Public Property phone As String
        Public Property plateNumber As String
        Public Property photo As String
    End Class

    Public Class GetDriverLocationResponse
        Public Property location As New Location
        Public Property updatedAt As String
    End Class

    ''' <summary>What a failed call amounts to, as shown to the cashier and logged.</summary>
    Public Class LalamoveWebExApiError
        Public Property httpStatusCode As Integer
        Public Property message As String
        Public Property errorTitle As String
        Public Property errorDetail As String
    End Class

#End Region

    Public Module LalamoveOrderStatusHelper
        Public Function GetStatusShortDesciption(statusCode As String) As String
            Select Case statusCode
                Case "ASSIGNING_DRIVER" : Return "Assigning Driver"
                Case "ON_GOING" : Return "On Going"
                Case "PICKED_UP" : Return "Picked Up"
                Case "COMPLETED" : Return "Completed"
                Case "CANCELED", "CANCELLED" : Return "Cancelled"
                Case "REJECTED" : Return "Rejected"
                Case "EXPIRED" : Return "Expired"
                Case Else : Return If(statusCode, "")
            End Select
        End Function
    End Module

    Public Class HandleGenericWebException
        ''' <summary>Reads the error body of a failed call; Nothing when no answer came.</summary>
        Public Shared Function GenericHandleLalamoveWebException(webEx As WebException) As LalamoveWebExApiError
            ' A failure with no HTTP answer, such as a timeout or a name lookup error, has no
            ' HttpWebResponse.
            Dim resp = TryCast(webEx.Response, HttpWebResponse)
            If resp Is Nothing Then Return Nothing
            Dim body As String
            Using sr As New StreamReader(resp.GetResponseStream())
                body = sr.ReadToEnd()
            End Using
            ' The raw body is kept in errorDetail even when it is not JSON.
            Dim result As New LalamoveWebExApiError With {.httpStatusCode = CInt(resp.StatusCode), .errorDetail = body}
            Try
                ' A JSON body without "message" leaves message Nothing. A body that is not JSON
                ' throws a JsonException, which is ignored.
                Dim parsed = Linq.JObject.Parse(body)
                result.message = CStr(parsed("message"))
            Catch ex As JsonException
            End Try
            ' Falls back to the HTTP status text when there is no message. A 422 with message
            ' "ERR_X" gives "Lalamove: ERR_X (422)".
            result.errorTitle = String.Format("Lalamove: {0} ({1})", If(result.message, resp.StatusDescription), result.httpStatusCode)
            Return result
        End Function
    End Class

    ''' <summary>
    ''' Signs each call with HMAC-SHA256 over "time\r\nMETHOD\r\npath\r\n\r\nbody" and sends it to
    ''' baseUrl/apiVersion. A refused call throws the WebException.
    ''' </summary>
    Public Class LalamoveAPIManager
        Private ReadOnly _baseUrl, _apiVersion, _apiKey, _apiSecret, _country As String

        Public Sub New(baseUrl As String, apiVersion As String, apiKey As String, apiSecret As String,
                       country As Global.TouchFNB.SmartLalamoveAPI.V3.LalamoveEnum.Country_UN_LOCODE_Enum)
            ' Removes trailing slashes so that joining with fullPath, which starts with "/", gives
            ' a single slash.
            _baseUrl = baseUrl.TrimEnd("/"c)
            _apiVersion = apiVersion
            _apiKey = apiKey
            _apiSecret = apiSecret
            _country = Global.TouchFNB.SmartLalamoveAPI.V3.LalamoveEnum.GetUNLocodeStringValue(country)
        End Sub

        Private Function Send(method As String, path As String, Optional body As Object = Nothing) As String
            ' The same path goes into both the URL and the signed text, so the two stay equal.
            Dim fullPath = "/" & _apiVersion & "/" & path
            ' A call without a body signs an empty string. DoCancelOrder passes an empty object,
            ' which signs and sends "{}".
            Dim json = If(body Is Nothing, "", JsonConvert.SerializeObject(body))
            ' Milliseconds since the Unix epoch in UTC. The same value must appear both in the
            ' signature and in the Authorization header.
            Dim time = DateTimeOffset.UtcNow.ToUnixTimeMilliseconds().ToString()
            Dim signature = New Global.TouchFNB.HmacHelper().CreateToken(time & vbCrLf & method & vbCrLf & fullPath & vbCrLf & vbCrLf & json, _apiSecret)
            Dim request = DirectCast(WebRequest.Create(_baseUrl & fullPath), HttpWebRequest)
            request.Method = method
            request.Accept = "application/json"
            request.Headers("Authorization") = String.Format("hmac {0}:{1}:{2}", _apiKey, time, signature)
            request.Headers("X-LLM-Country") = _country
            request.Headers("X-Request-ID") = Guid.NewGuid().ToString()
            ' GET sends no body and no content type. Other methods write the JSON that was signed.
            If method <> "GET" Then
                request.ContentType = "application/json"
                Using w As New StreamWriter(request.GetRequestStream())
                    w.Write(json)
                End Using
            End If
            ' GetResponse throws a WebException for an HTTP error status, and callers can read it
            ' with GenericHandleLalamoveWebException.
            Using resp = request.GetResponse(), sr As New StreamReader(resp.GetResponseStream())
                Return sr.ReadToEnd()
            End Using
        End Function

        Private Shared Sub FillStops(param As GetQuotationRequestParam, firstStop As QuotationRequestFirstWayPointParam, stops As QuotationRequestStopsWayPointParam())
            ' The pick-up goes first, then the drop-offs in order, so two drop-offs make three
            ' stops.
            param.stops = {firstStop.WayPoint}.Concat(stops.Select(Function(s) s.WayPoint)).ToArray()
            param.requesterContact = firstStop.RequesterContact
            ' i + 1 points each delivery at its own drop-off past the pick-up: the first drop-off
            ' is stop 1.
            param.deliveries = stops.Select(Function(s, i) New Delivery With {.toStop = i + 1, .toContact = s.Contact, .remarks = s.Remarks}).ToArray()
        End Sub

        Public Function DoGetQuotation(serviceType As ServiceTypeMalaysiaEnum, firstStop As QuotationRequestFirstWayPointParam,
                                       stops As QuotationRequestStopsWayPointParam(), scheduleAt As DateTime,
                                       specialRequests As SpecialRequestMalaysiaEnum()) As GetQuotationParamAndResponse
            Dim param As New GetQuotationRequestParam With {.serviceType = serviceType,
                .specialRequests = If(specialRequests, New SpecialRequestMalaysiaEnum() {}),
                .scheduleAt = If(scheduleAt = Nothing, Nothing, GetUniversalTimezone_ISO8601_String(scheduleAt))}
            FillStops(param, firstStop, stops)
            ' The request is returned with the answer so that DoPlaceOrder can place the order
            ' from the same stops and contacts.
            Dim response = JsonConvert.DeserializeObject(Of GetQuotationResponse)(Send("POST", "quotations", param))
            Return New GetQuotationParamAndResponse(response, param)
        End Function

        Public Function DoPlaceOrder(totalFee As String, totalFeeCurrency As String, quotation As GetQuotationRequestParam,
                                     isSms As Boolean, isPOD As Boolean, fleetOption As fleetOptionEnum) As PlaceOrderResponse
            ' A JSON round trip copies the quotation into an order body, so the caller's quotation
            ' object is not changed.
            Dim order = JsonConvert.DeserializeObject(Of PlaceOrderRequestParam)(JsonConvert.SerializeObject(quotation))
            order.quotedTotalFee = New QuotedTotalFee With {.amount = totalFee, .currency = totalFeeCurrency}
            order.sms = isSms
            order.pod = isPOD
            order.fleetOption = GetApiValue(fleetOption)
            Return JsonConvert.DeserializeObject(Of PlaceOrderResponse)(Send("POST", "orders", order))
        End Function

        Public Function DoGetOrderDetails(orderRef As String) As GetOrderDetailResponse
            Return JsonConvert.DeserializeObject(Of GetOrderDetailResponse)(Send("GET", "orders/" & orderRef))
        End Function

        Public Function DoGetDriverDetails(orderRef As String, driverId As String) As GetDriverDetailResponse
            Return JsonConvert.DeserializeObject(Of GetDriverDetailResponse)(Send("GET", "orders/" & orderRef & "/drivers/" & driverId))
        End Function

        Public Function DoGetDriverLocation(orderRef As String, driverId As String) As GetDriverLocationResponse
            Return JsonConvert.DeserializeObject(Of GetDriverLocationResponse)(Send("GET", "orders/" & orderRef & "/drivers/" & driverId & "/location"))
        End Function

        ''' <summary>True once the order is cancelled; a refusal throws the WebException.</summary>
        Public Function DoCancelOrder(orderRef As String) As Boolean
            Send("PUT", "orders/" & orderRef & "/cancel", New Object())
            ' Reached only when Send did not throw.
            Return True
        End Function
    End Class

End Namespace
