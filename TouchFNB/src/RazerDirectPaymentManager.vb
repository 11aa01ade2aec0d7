' Sends Razer payment-link requests (create, query status, delete, edit) over HTTP and turns the
' JSON replies into typed response objects. Every public operation follows the same path. It
' checks that MerchantID, VerifyKey and BaseUrl are set, serializes a request object to compact
' JSON and wraps it with a checksum into a form-urlencoded body. It then POSTs that body to
' BaseUrl with an op query value, logs the request and the reply, and deserializes the reply. Each
' call overwrites the LastRequest properties, so they describe only the most recent request.
Imports System.Net
Imports System.Net.Http
Imports Newtonsoft.Json

Public Class RazerDirectPaymentAPIManager
    ''' <summary>
    ''' Created per manager instance; it receives each request and the raw reply text before
    ''' deserialization, so a reply is logged even when mapping it then fails.
    ''' </summary>
    Dim IRazerDPLLogger As ISmartLogger = New RazerDirectPaymentLinkLogger

    ''' <summary>
    ''' Razer date-time layout: four-digit year, month, day, then 24-hour hours, minutes and
    ''' seconds.
    ''' </summary>
    Public Const RAZER_DATETIME_FORMAT As String = "yyyy-MM-dd HH:mm:ss"

    ''' <summary>
    ''' Must hold non-blank text before any request, as SettingValueAssert enforces; request objects
    ''' are built with this value as the merchant id.
    ''' </summary>
    Property MerchantID As String = String.Empty
    ''' <summary>
    ''' Signs every body through the checksum and, like MerchantID, must be non-blank before any
    ''' request.
    ''' </summary>
    Property VerifyKey As String = String.Empty
    Property IsSandBox As Boolean = False

    ''' <summary>
    ''' Compact JSON of the latest request before form encoding; replaced on every call.
    ''' </summary>
    Property LastRequest_BodyString As String
    ''' <summary>
    ''' The exact form-urlencoded body of the latest request, with params and checksum, as posted.
    ''' </summary>
    Property LastRequest_formUrlContentString As String

    ''' <summary>
    ''' Each operation appends "?op=&lt;name&gt;" directly to this value, so it is expected to be
    ''' the endpoint without its own query string.
    ''' </summary>
    Property BaseUrl As String

    Private Const HEADER_CONTENT_TYPE_FORM_URLENCODED As String = "application/x-www-form-urlencoded"

    ''' <summary>
    ''' Leaves BaseUrl as Nothing, so every request throws from SettingValueAssert until BaseUrl is
    ''' assigned.
    ''' </summary>
    Sub New(merchantID As String, verifyKey As String)
        Me.MerchantID = merchantID
        Me.VerifyKey = verifyKey
    End Sub

    Sub New(merchantID As String, verifyKey As String, baseUrl As String)
        Me.MerchantID = merchantID
        Me.VerifyKey = verifyKey
        Me.BaseUrl = baseUrl
    End Sub

    ''' <summary>
    ''' Public entry for creating a payment link; it hands the call straight to
    ''' DoCreatePaymentRequest and returns its deserialized reply.
    ''' </summary>
    Public Function CreatePaymentRequest(userPaymentRequestParam As RazerPayDirectPaymentLink.Request.CreatePaymentRequestParam) As RazerPayDirectPaymentLink.Request.CreatePaymentRequest_ResponseData

        Dim CreatePaymentRequest_ResponseData As RazerPayDirectPaymentLink.Request.CreatePaymentRequest_ResponseData
        CreatePaymentRequest_ResponseData = DoCreatePaymentRequest(userPaymentRequestParam)

        Return CreatePaymentRequest_ResponseData
    End Function

    Private Function DoCreatePaymentRequest(userPaymentRequestParam As RazerPayDirectPaymentLink.Request.CreatePaymentRequestParam) As RazerPayDirectPaymentLink.Request.CreatePaymentRequest_ResponseData

        ' Settings are validated before any work, so a missing value throws ArgumentNullException
        ' and nothing is sent.
        SettingValueAssert()

        Dim CreatePaymentRequest_RequestData As New RazerPayDirectPaymentLink.Request.CreatePaymentRequest_RequestData
        ' The object returned by AdaptRequestParam replaces the fresh instance, and merchant_id is
        ' then set from this manager, overriding whatever the adapted object carried.
        CreatePaymentRequest_RequestData = CreatePaymentRequest_RequestData.AdaptRequestParam(userPaymentRequestParam)
        CreatePaymentRequest_RequestData.merchant_id = MerchantID
        Dim bodyString As String = CreatePaymentRequest_RequestData.ToJson(Formatting.None)
        Dim formUrlContent As String = GetFormUrlEncodedContentString(bodyString)

        LastRequest_BodyString = bodyString
        LastRequest_formUrlContentString = formUrlContent

        ' Unlike the other operations, this one logs the JSON body rather than the form-encoded
        ' string.
        IRazerDPLLogger.LogData(LoggingInfoLevel.INFO, "Razer Direct Payment Link - DoCreatePaymentRequest Request Param", LastRequest_BodyString)

        Dim jsonResponseText As String = String.Empty
        Using httpClient = New WebClient
            httpClient.Headers.Add(HttpRequestHeader.ContentType, HEADER_CONTENT_TYPE_FORM_URLENCODED)

            ' For payment link -> "?op=AddInvoice"
            Dim url As String = BaseUrl + "?op=AddInvoice"

            ' UploadString POSTs the body, its default method, and blocks for the reply; a
            ' non-success HTTP status surfaces as a WebException, so the lines after this do not
            ' run.
            jsonResponseText = httpClient.UploadString(url, formUrlContent)
        End Using

        IRazerDPLLogger.LogData(LoggingInfoLevel.INFO, "Razer Direct Payment Link - DoCreatePaymentRequest Json response", jsonResponseText)

        Dim CreatePaymentRequest_ResponseData As RazerPayDirectPaymentLink.Request.CreatePaymentRequest_ResponseData
        ' Json.NET maps the reply text onto the response type; fields absent from the reply keep
        ' their default values.
        CreatePaymentRequest_ResponseData = JsonConvert.DeserializeObject(Of RazerPayDirectPaymentLink.Request.CreatePaymentRequest_ResponseData)(jsonResponseText)

        Return CreatePaymentRequest_ResponseData
    End Function

    ''' <summary>
    ''' Queries a link's state: the amount, currency, invoiceId and MsgID go into the request
    ''' constructor together with MerchantID, and the op value is QueryStatus.
    ''' </summary>
    Public Function GetStatusQuery(amount As Decimal, currency As String, invoiceId As String, MsgID As String) As RazerPayDirectPaymentLink.Request.QueryStatusRequest_ResponseData
        SettingValueAssert()
        Dim QueryStatusRequest_RequestData As RazerPayDirectPaymentLink.Request.QueryStatusRequest_RequestData
        QueryStatusRequest_RequestData = New RazerPayDirectPaymentLink.Request.QueryStatusRequest_RequestData(MerchantID, amount, currency, invoiceId, MsgID)
        Dim bodyString = QueryStatusRequest_RequestData.ToJson(Formatting.None)
        Dim formUrlContent As String = GetFormUrlEncodedContentString(bodyString)

        LastRequest_BodyString = bodyString
        LastRequest_formUrlContentString = formUrlContent

        IRazerDPLLogger.LogData(LoggingInfoLevel.INFO, "Razer Direct Payment Link - GetStatusQuery Request Param", formUrlContent)

        Dim jsonResponseText As String = String.Empty
        Using httpClient = New WebClient
            httpClient.Headers.Add(HttpRequestHeader.ContentType, HEADER_CONTENT_TYPE_FORM_URLENCODED)

            'For Query status -> "?op=QueryStatus"
            Dim url As String = BaseUrl + "?op=QueryStatus"

            jsonResponseText = httpClient.UploadString(url, formUrlContent)
        End Using

        IRazerDPLLogger.LogData(LoggingInfoLevel.INFO, "Razer Direct Payment Link - GetStatusQuery Response Json", jsonResponseText)

        Dim QueryStatusRequest_ResponseData As RazerPayDirectPaymentLink.Request.QueryStatusRequest_ResponseData
        QueryStatusRequest_ResponseData = JsonConvert.DeserializeObject(Of RazerPayDirectPaymentLink.Request.QueryStatusRequest_ResponseData)(jsonResponseText)

        Return QueryStatusRequest_ResponseData
    End Function

    ''' <summary>
    ''' Same pipeline as GetStatusQuery with op DeletePaymentLink; the request carries the same five
    ''' values.
    ''' </summary>
    Public Function DeletePaymentLink(amount As Decimal, currency As String, invoiceId As String, msgID As String) As RazerPayDirectPaymentLink.Request.DeletePaymentLinkResponse_ResponseData
        SettingValueAssert()
        Dim DeletePaymentLinkRequest_RequestData As RazerPayDirectPaymentLink.Request.DeletePaymentLinkRequest_RequestData
        DeletePaymentLinkRequest_RequestData = New RazerPayDirectPaymentLink.Request.DeletePaymentLinkRequest_RequestData(MerchantID, amount, currency, invoiceId, msgID)

        Dim bodyString As String = DeletePaymentLinkRequest_RequestData.ToJson(Formatting.None)
        Dim formUrlContent As String = GetFormUrlEncodedContentString(bodyString)

        LastRequest_BodyString = bodyString
        LastRequest_formUrlContentString = formUrlContent

        IRazerDPLLogger.LogData(LoggingInfoLevel.INFO, "Razer Direct Payment Link - DeletePaymentLink Request Param", formUrlContent)

        Dim jsonResponseText As String = String.Empty
        Using httpClient = New WebClient
            httpClient.Headers.Add(HttpRequestHeader.ContentType, HEADER_CONTENT_TYPE_FORM_URLENCODED)

            'For delete payment link -> "?op=DeletePaymentLink"
            Dim url As String = BaseUrl + "?op=DeletePaymentLink"

            jsonResponseText = httpClient.UploadString(url, formUrlContent)
        End Using

        IRazerDPLLogger.LogData(LoggingInfoLevel.INFO, "Razer Direct Payment Link - DeletePaymentLink Response JSON", jsonResponseText)

        Dim DeletePaymentLinkResponse_ResponseData As RazerPayDirectPaymentLink.Request.DeletePaymentLinkResponse_ResponseData
        DeletePaymentLinkResponse_ResponseData = JsonConvert.DeserializeObject(Of RazerPayDirectPaymentLink.Request.DeletePaymentLinkResponse_ResponseData)(jsonResponseText)

        Return DeletePaymentLinkResponse_ResponseData
    End Function

    ''' <summary>
    ''' Posts the caller's object unchanged, so merchant_id is whatever the caller set;
    ''' RazerDirectPaymentService fills it when it is empty.
    ''' </summary>
    Public Function EditPaymentLink(editPaymentLinkParam As RazerPayDirectPaymentLink.Request.EditPaymentLinkRequest_RequestData) As RazerPayDirectPaymentLink.Request.EditPaymentLinkRequest_ResponseData

        ' Checked before the settings, so a null argument is reported first.
        If editPaymentLinkParam Is Nothing Then
            Throw New ArgumentNullException("editPaymentLinkParam is null")
        End If

        SettingValueAssert()

        Dim editInvR_RequestData As RazerPayDirectPaymentLink.Request.EditPaymentLinkRequest_RequestData
        editInvR_RequestData = editPaymentLinkParam

        Dim bodyString As String = editInvR_RequestData.ToJson(Formatting.None)
        Dim formUrlContent As String = GetFormUrlEncodedContentString(bodyString)

        LastRequest_BodyString = bodyString
        LastRequest_formUrlContentString = formUrlContent

        IRazerDPLLogger.LogData(LoggingInfoLevel.INFO, "Razer Direct Payment Link - EditPaymentLink Request Param", formUrlContent)

        Dim jsonResponseText As String = String.Empty
        Using httpClient = New WebClient
            httpClient.Headers.Add(HttpRequestHeader.ContentType, HEADER_CONTENT_TYPE_FORM_URLENCODED)

            'For edit paymentlink -> "?op=EditInvoice"
            Dim urlWithQueryString As String = BaseUrl + "?op=EditInvoice"

            jsonResponseText = httpClient.UploadString(urlWithQueryString, formUrlContent)
        End Using

        IRazerDPLLogger.LogData(LoggingInfoLevel.INFO, "Razer Direct Payment Link - EditPaymentLink Response JSON", jsonResponseText)

        Dim editInvResponse As RazerPayDirectPaymentLink.Request.EditPaymentLinkRequest_ResponseData
        editInvResponse = JsonConvert.DeserializeObject(Of RazerPayDirectPaymentLink.Request.EditPaymentLinkRequest_ResponseData)(jsonResponseText)

        Return editInvResponse
    End Function

    ''' <summary>
    ''' Checks MerchantID, then VerifyKey, then BaseUrl, and throws for the first one that is null,
    ''' empty or whitespace only. For example, with MerchantID set and VerifyKey blank, the message
    ''' names VerifyKey and BaseUrl is never checked.
    ''' </summary>
    Private Sub SettingValueAssert()

        Dim errStringTemplate As String = "{0} in RazerDirectPaymentManager is null or empty. Set {0} before proceed."
        Dim errString As String = String.Empty

        If String.IsNullOrWhiteSpace(MerchantID) Then

            errString = String.Format(errStringTemplate, "Merchant Id")

            Throw New ArgumentNullException(errString)

        ElseIf String.IsNullOrWhiteSpace(VerifyKey) Then

            errString = String.Format(errStringTemplate, "VerifyKey")

            Throw New ArgumentNullException(errString)

        ElseIf String.IsNullOrWhiteSpace(BaseUrl) Then
            errString = String.Format(errStringTemplate, "BaseUrl")

            Throw New ArgumentNullException(errString)
        End If

    End Sub

    ''' <summary>
    ''' Builds the posted body from two fields: params holds the JSON, and checksum holds the
    ''' RazerCryptoHelper.GetCheckSum value over that JSON with VerifyKey. FormUrlEncodedContent
    ''' percent-encodes both, so a body {"a":1} is sent as params=%7B%22a%22%3A1%7D alongside the
    ''' checksum field.
    ''' </summary>
    Private Function GetFormUrlEncodedContentString(jsonBody As String) As String

        Dim httpContent As FormUrlEncodedContent

        Dim formUrlDic As Generic.Dictionary(Of String, String)
        formUrlDic = New Generic.Dictionary(Of String, String)

        formUrlDic.Add("params", jsonBody)

        ' The checksum is computed from the raw JSON, not the encoded form, so the JSON posted
        ' under params must be exactly this string.
        Dim checkSumHash As String = RazerCryptoHelper.GetCheckSum(jsonBody, VerifyKey)

        formUrlDic.Add("checksum", checkSumHash)

        httpContent = New Net.Http.FormUrlEncodedContent(formUrlDic)

        ' Reading in-memory content completes at once, and .Result blocks synchronously until it
        ' has.
        Return httpContent.ReadAsStringAsync().Result
    End Function

End Class

''' <summary>
''' ISmartLogger implementation that the manager creates for its own logging; LogData receives a
''' level, a caption naming the operation, and the request or reply text.
''' </summary>
Public Class RazerDirectPaymentLinkLogger
    Implements ISmartLogger

    Public Property LogInfo As String Implements ISmartLogger.LogInfo

    Public Property LogLevel As LoggingInfoLevel Implements ISmartLogger.LogLevel

    Public Sub LogData(LogLevel As LoggingInfoLevel, LogInfo As String, message As String) Implements ISmartLogger.LogData

    End Sub

End Class
