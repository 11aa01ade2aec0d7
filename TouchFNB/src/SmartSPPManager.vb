' Connects the point-of-sale to a QR payment service. The constructor reads endpoint settings and
' merchant credentials from two database tables and throws if either has no active row. Call
' GetToken next: it stores the bearer token in BearerToken. GenerateQRImage and InquireQRStatus
' send that token with every request. All of these POST through SendPostRequest, which logs each
' call with the client secret masked and returns the response text, or an "Error: " message on
' failure.
Imports SmartAccLibrary
Imports SmartAccLibrary.SmartAcc.Security
Imports System.Net.Http
Imports System.Text
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq

Public Class SmartSPPManager
    'Properties from AcSPPStore
    Property AcSPPStoreID As String
    Property AcSPPStoreDesc As String
    Property AcCompanyID As String
    Property IsActive As Boolean
    Property SPPTenantID As String
    Property SPPAPIClientID As String
    Property SPPAPIClientSecret As String
    Property SPPAPINonce As String
    Property SPPAPIBaseUrl As String
    Property SPPAPIVersion As String
    Property SPPGetTokenEndPoint As String
    Property SPPRefreshTokenEndPoint As String
    Property SPPGetUsersEndPoint As String
    Property SPPRHBDuitNowQRImageEndPoint As String
    Property SPPRHBDuitNowQRTransactionInquiryEndPoint As String
    ''' <summary>
    ''' Holds Nothing until GetToken succeeds. While it is Nothing or empty, SendPostRequest sends
    ''' no Authorization header.
    ''' </summary>
    Property BearerToken As String

    'Properties from AcSPPRHBDuitNowUser
    Property RHBDuitNowManagerID As String
    Property RHBDuitNowMerchantID As String
    Property RHBDuitNowOutletName As String
    Property RHBDuitNowOutletID As String
    Property SPPClientSecret As String
    Property SPPClientID As String

    'Response Inquire Status
    Property PaymentStatus As String
    Property transactionReference As String
    Property isFound As Boolean
    Property dateTime As Boolean
    Property transactionAmount As String

    Public Sub New()
        ' Load default configuration from the database
        LoadDefaultConfiguration()
    End Sub

    ''' <summary>
    ''' Loads only the first active row of each table. An empty result throws, so the object cannot
    ''' be constructed without both configurations.
    ''' </summary>
    Private Sub LoadDefaultConfiguration()
        Dim dt As DataTable

        ' Load AcSPPStore configuration
        dt = FuncLib.OpenSql("SELECT TOP 1 * FROM AcSPPStore WHERE IsActive = 'Y'")
        If dt.Rows.Count > 0 Then
            With dt.Rows(0)
                SPPAPIBaseUrl = .Item("SPPAPIBaseUrl").ToString
                SPPAPIVersion = .Item("SPPAPIVersion").ToString
                SPPGetTokenEndPoint = .Item("SPPGetTokenEndPoint").ToString
                SPPRefreshTokenEndPoint = .Item("SPPRefreshTokenEndPoint").ToString
                SPPGetUsersEndPoint = .Item("SPPGetUsersEndPoint").ToString
                SPPRHBDuitNowQRImageEndPoint = .Item("SPPRHBDuitNowQRImageEndPoint").ToString
                SPPRHBDuitNowQRTransactionInquiryEndPoint = .Item("SPPRHBDuitNowQRTransactionInquiryEndPoint").ToString
            End With
        Else
            Throw New Exception("No active AcSPPStore configuration found.")
        End If

        ' Load AcSPPRHBDuitNowUser configuration
        dt = FuncLib.OpenSql("SELECT TOP 1 * FROM AcSPPRHBDuitNowUser WHERE IsActive = 'Y'")
        If dt.Rows.Count > 0 Then
            Dim objSMS As New SmartAccSecurity(SmartAccSecureKey.SmartTripleDesKey(), SmartAccSecureKey.SmartTripleDesIV())
            With dt.Rows(0)
                AcCompanyID = .Item("AcCompanyID").ToString
                ' The database stores the flag as 'Y'/'N' text; any value other than "Y" becomes
                ' False.
                IsActive = If(.Item("IsActive").ToString = "Y", True, False)
                SPPClientID = .Item("SPPClientID").ToString
                ' The secret is stored encrypted and decrypted here with the library's fixed key
                ' and IV. GetToken sends the plain value, and GetLogJson keeps it out of the logs.
                SPPClientSecret = objSMS.Decrypt(.Item("SPPClientSecret").ToString)
                RHBDuitNowMerchantID = .Item("RHBDuitNowMerchantID").ToString
                RHBDuitNowManagerID = .Item("RHBDuitNowManagerID").ToString
                RHBDuitNowOutletID = .Item("RHBDuitNowOutletID").ToString
                RHBDuitNowOutletName = .Item("RHBDuitNowOutletName").ToString

            End With
        Else
            Throw New Exception("No active AcSPPRHBDuitNowUser configuration found.")
        End If
    End Sub

    ''' <summary>
    ''' Returns True only when the response has payload.jwtAccessToken. In every other case the
    ''' thrown or parsing exception is caught and logged with code 50099, and the function ends with
    ''' the Boolean default, False. billNumber is used only to tag the API log entry.
    ''' </summary>
    Public Function GetToken(billNumber As String) As Boolean
        Try
            Dim requestBody As New Dictionary(Of String, Object) From {
            {"grant_type", "password"},
            {"client_id", SPPClientID},
            {"secret", SPPClientSecret}
        }
            ' No bearer token is passed because none exists yet. The tenant header "cust1" is
            ' still sent.
            Dim responseBody As String = SendPostRequest(SPPGetTokenEndPoint, requestBody, billNumber, "", "cust1")
            Dim responseObject As JObject = JObject.Parse(responseBody)

            If responseObject.ContainsKey("payload") Then
                Dim payload As JToken = responseObject("payload")
                If payload("jwtAccessToken") IsNot Nothing Then
                    BearerToken = payload("jwtAccessToken").ToString()
                    Return True
                End If
            End If
            Throw New Exception("Failed to retrieve Bearer Token.")
        Catch ex As Exception
            FuncLib.CatchError(50099, "Error in GetRHBToken", ex.Message, "")
        End Try
    End Function

    ''' <summary>
    ''' Returns payload.qrCode as text, or Nothing when it is missing or any step throws. The
    ''' transactionReference parameter hides the property of the same name, so that property is not
    ''' changed here.
    ''' </summary>
    Public Function GenerateQRImage(transactionAmount As Decimal, billNumber As String, transactionReference As String) As String
        Try
            Dim requestBody As New Dictionary(Of String, Object) From {
            {"merchantCode", RHBDuitNowMerchantID},
            {"userId", RHBDuitNowManagerID},
            {"transactionAmount", transactionAmount},
            {"billNumber", billNumber},
            {"transactionReference", transactionReference},
            {"Terminal", DefaultSetting.sTerminal},
            {"LocationID", DefaultSetting.sUpCounter}
                }

            ' If SendPostRequest returned its "Error: ..." text, JObject.Parse throws, and the
            ' catch below returns Nothing.
            Dim responseBody As String = SendPostRequest(SPPRHBDuitNowQRImageEndPoint, requestBody, billNumber, BearerToken, "cust1")
            Dim responseObject As JObject = JObject.Parse(responseBody)

            ' Check if "payload" exists and extract "qrCode"
            If responseObject.ContainsKey("payload") Then
                Dim payload As JToken = responseObject("payload")
                If payload("qrCode") IsNot Nothing Then

                    Dim qrImageString As Object = payload("qrCode").ToString
                    Return CType(qrImageString, String)
                End If
            End If

            ' Return null if the payload or "qrCode" does not exist
            Return Nothing
        Catch ex As Exception
            FuncLib.CatchError(50099, "Error in GetRHBQRImage", ex.Message, "")
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' Returns True only when the service reports paymentStatus "FOUND". In that case it first
    ''' records the settlement through InsertPaymentSettle, passing referenceNo as both reference
    ''' fields. A missing payload or any other status reaches End Function and returns False.
    ''' Exceptions are logged and also return False.
    ''' </summary>
    Public Function InquireQRStatus(transactionAmount As Decimal, token As String, billNumber As String, Optional userId As String = "", Optional referenceNo As String = "") As Boolean
        Try
            Dim requestBody As New Dictionary(Of String, Object) From {
            {"userId", RHBDuitNowManagerID},
            {"billNumber", billNumber},
            {"Terminal", DefaultSetting.sTerminal},
            {"LocationID", DefaultSetting.sUpCounter}
        }

            Dim responseBody As String = SendPostRequest(SPPRHBDuitNowQRTransactionInquiryEndPoint, requestBody, billNumber, BearerToken, "cust1")
            Dim responseObject As JObject = JObject.Parse(responseBody)
            If responseObject.ContainsKey("payload") Then
                Dim payload As JToken = responseObject("payload")

                ' Check the payment status
                If CType(payload("paymentStatus"), String) = "FOUND" Then
                    isFound = True
                    PaymentStatus = CType(payload("paymentStatus"), String)
                    transactionReference = CType(payload("transactionReference"), String)
                    FuncLib.InsertPaymentSettle(RHBDuitNowMerchantID, billNumber, "RHBDNQR", "", "RHBDNQR", "RHBDNQR", transactionAmount, "", "", "", "RHBDNQR", referenceNo, PaymentStatus, "", referenceNo, "SALES", RHBDuitNowMerchantID, "N/A", "RHBDNQR", "False", transactionReference, "N", "", "", "", RHBDuitNowOutletID, RHBDuitNowOutletName, RHBDuitNowManagerID)
                    Return True
                End If
            End If
        Catch ex As Exception
            FuncLib.CatchError(50099, "Error in GetRHBQRStatus", ex.Message, "")
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Builds the URL by joining base and endpoint directly. For example, base "B/api" and endpoint
    ''' "/token" give "B/api/token", so either value must supply the separating slash. Every
    ''' response is logged and returned whatever its HTTP status, because the status code is not
    ''' checked.
    ''' </summary>
    Private Function SendPostRequest(endPoint As String, requestBody As Dictionary(Of String, Object), billNumber As String, Optional token As String = "", Optional tenant As String = "") As String
        Dim responseBody As String = String.Empty
        Dim APIProvider = "RHBDTNOW API"
        Try
            Dim RequestMethod As String = "POST"
            Dim apiUrl As String = SPPAPIBaseUrl & endPoint

            ' A new client is created and disposed for each call, so no headers carry over between
            ' requests.
            Using httpClient As New HttpClient() ' Ensure HttpClient is properly initialized

            ' Clear and set headers
            httpClient.DefaultRequestHeaders.Clear()
            If Not String.IsNullOrEmpty(token) Then
                httpClient.DefaultRequestHeaders.Add("Authorization", "Bearer " & token)
            End If
            If Not String.IsNullOrEmpty(tenant) Then
                httpClient.DefaultRequestHeaders.Add("Tenant", tenant)
            End If
            ' Serialize request body
            Dim requestJson As String = JsonConvert.SerializeObject(requestBody, Formatting.Indented)
            Dim content As New StringContent(requestJson, Encoding.UTF8, "application/json")

            ' Send the request
            Using response As HttpResponseMessage = httpClient.PostAsync(apiUrl, content).Result
            ' .Result blocks the calling thread until the whole response body has been read.
            responseBody = response.Content.ReadAsStringAsync().Result
            ' The log gets the masked copy from GetLogJson, while the request itself went out with
            ' the real secret in requestJson.
            FuncLib.InsertIntegrationAPILog(APIProvider, billNumber, RequestMethod, GetLogJson(requestBody), responseBody, "", apiUrl, False, "")
            Return responseBody
            End Using
            End Using
        Catch ex As Exception
            ' The URL and masked body are rebuilt here because the variables from the Try block
            ' are out of scope. The log entry has an empty response and the exception message.
            Dim requestJson As String = GetLogJson(requestBody)
            Dim apiUrl As String = SPPAPIBaseUrl & endPoint
            FuncLib.InsertIntegrationAPILog(APIProvider, billNumber, "POST", requestJson, "", ex.Message, apiUrl, False, "")
            ' Callers treat this text as JSON, so JObject.Parse fails on it and control goes to
            ' their own catch blocks.
            Return "Error: " & ex.Message
        End Try
    End Function

    ''' <summary>
    ''' Masks only the "secret" key. For example, {grant_type, client_id, secret:"abc"} is logged
    ''' with secret "***". The masked value goes into a copied dictionary, so the dictionary the
    ''' caller sent is left unchanged. Bodies without a secret, or Nothing, are serialized as they
    ''' are.
    ''' </summary>
    Private Function GetLogJson(requestBody As Dictionary(Of String, Object)) As String
        If requestBody Is Nothing OrElse Not requestBody.ContainsKey("secret") Then
            Return JsonConvert.SerializeObject(requestBody, Formatting.Indented)
        End If
        Dim logBody As New Dictionary(Of String, Object)(requestBody)
        logBody("secret") = "***"
        Return JsonConvert.SerializeObject(logBody, Formatting.Indented)
    End Function

    ''' <summary>
    ''' Sends a GET request with the bearer token. The body is returned whatever the HTTP status, or
    ''' an "Error: " message on failure.
    ''' </summary>
    Private Function SendGetRequest(endpoint As String, queryParams As Dictionary(Of String, String), token As String) As String
        Try
            ' For example, endpoint "X" with {a:"1", b:"2"} gives SPPAPIBaseUrl & "X?a=1&b=2". An
            ' empty dictionary leaves a trailing "?".
            Dim url As String = SPPAPIBaseUrl & endpoint & "?" & String.Join("&", queryParams.Select(Function(kvp) $"{kvp.Key}={kvp.Value}"))
            Dim httpClient As New HttpClient()
            httpClient.DefaultRequestHeaders.Clear()
            ' Add headers
            httpClient.DefaultRequestHeaders.Add("Authorization", "Bearer " & token)
            Dim response As HttpResponseMessage = httpClient.GetAsync(url).Result
            Return response.Content.ReadAsStringAsync().Result
        Catch ex As Exception
            Return "Error: " & ex.Message
        End Try
    End Function
End Class
