' Submits GKash e-wallet payments, requeries and voids, and writes each request and reply to the
' e-wallet database log. Each public Do method builds a GKashEWalletAPI request from its string
' arguments plus the configured merchant id, keeps it in a field and passes it to the matching
' Result method. That method calls GKashManager, logs the request data and the raw reply, and
' parses the reply's status prefix. Every outcome, exceptions included, comes back as a
' GKashPaymentResult with a success flag, the raw reply text and an error message. The one
' exception is an amount that CDec cannot convert, which throws from the Do method before any
' request is made.
Imports Newtonsoft.Json

Public Module GKashLogging
    ''' <summary>
    ''' Each public logger wraps its single value in a fresh VbJsonLogger under a fixed key and
    ''' hands it to LogGKashJsonLogger with a title and a level; error and exception entries use
    ''' FATAL_ERROR and the rest use INFO.
    ''' </summary>
    Public Sub LogGKashVoidPOSTDataJson(voidPostData As String)
        Dim GKashJsonLog As New VbJsonLogger
        GKashJsonLog.LogInfoDictionary.Add("GKash Post VOID Data", voidPostData)
        LogGKashJsonLogger(GKashJsonLog, "GKash POST Void Request Data", LoggingInfoLevel.INFO)
    End Sub
    Public Sub LogGKashVoidRequestResult(voidResult As String)
        Dim GKashJsonLog As New VbJsonLogger
        GKashJsonLog.LogInfoDictionary.Add("GKash Post VOID Data", voidResult)
        LogGKashJsonLogger(GKashJsonLog, "GKash POST Void Request Result", LoggingInfoLevel.INFO)
    End Sub

    Public Sub LogGKashEWalletPOSTDataJson(PostData As String)
        Dim GKashJsonLog As New VbJsonLogger
        GKashJsonLog.LogInfoDictionary.Add("GKash Post Data", PostData)
        LogGKashJsonLogger(GKashJsonLog, "GKash POST Request Data", LoggingInfoLevel.INFO)
    End Sub

    Public Sub LogGKashRequestResult(entryPageFunctionalityResult As String)
        Dim GKashJsonLog As New VbJsonLogger
        GKashJsonLog.LogInfoDictionary.Add("GKash POST Result Data", entryPageFunctionalityResult)
        LogGKashJsonLogger(GKashJsonLog, "GKash POST Result Data", LoggingInfoLevel.INFO)
    End Sub

    Public Sub LogGKashRequestErrorResult(GKashApiError As String)
        Dim GKashJsonLog As New VbJsonLogger
        GKashJsonLog.LogInfoDictionary.Add("GKash POST Result Data", GKashApiError)
        LogGKashJsonLogger(GKashJsonLog, "GKash POST Error Result", LoggingInfoLevel.FATAL_ERROR)
    End Sub

    Public Sub LogGKashExceptionError(ex As Exception)
        Dim GKashJsonLog As New VbJsonLogger
        ' The exception object itself, not only its message, goes into the dictionary, so how it
        ' is rendered is left to WriteToLog.
        GKashJsonLog.LogInfoDictionary.Add("GKash Process hit Exception", ex)
        LogGKashJsonLogger(GKashJsonLog, "GKash hit Error Exception", LoggingInfoLevel.FATAL_ERROR)
    End Sub

    ''' <summary>
    ''' Title and level are set on the instance from EWalletDBLogging.GetInstance first, and only
    ''' then is the serialized dictionary passed to LoggingData.
    ''' </summary>
    Private Sub LogGKashJsonLogger(GKashJsonLog As VbJsonLogger, LogInfo As String, InfoLevel As LoggingInfoLevel)
        Dim GKashLogging = EWalletDBLogging.GetInstance
        GKashLogging.LogInfo = LogInfo
        GKashLogging.LogLevel = InfoLevel
        GKashLogging.LoggingData(GKashJsonLog.WriteToLog())
    End Sub
End Module
Public Class GKashPaymentService
    Inherits GEwalletPaymentService

    Dim _GKashSettingPOCO As New GKashSettingPOCO
    Dim _GKashManager As New GKashEWalletAPI.GKashManager
    ''' <summary>
    ''' These three fields keep the last request built by DoPayment, DoRequery and DoVoid; the
    ''' Result methods work only on the request passed in.
    ''' </summary>
    Dim _paymentData As GKashEWalletAPI.GKashPaymentRequestInfo
    Private _RequeryData As GKashEWalletAPI.RequeryPaymentRequestInfo
    Private _VoidData As GKashEWalletAPI.GKashVoidRequestInfo


    Private _WebRequest As System.Net.WebRequest
    Private _OrderId As String

    ''' <summary>
    ''' Replaces the default settings and manager created by the field initialisers with the
    ''' caller's, and MerchantId from these settings goes into every request this class builds.
    ''' </summary>
    Public Sub New(GKashSettings As GKashSettingPOCO, GKashManager As GKashEWalletAPI.GKashManager)
        _GKashSettingPOCO = GKashSettings
        _GKashManager = GKashManager
    End Sub

    Public Function DoPayment(v_currency As String, v_amount As String, v_cartid As String, paymentid As String, qrcode As String, terminalID As String) As GKashPaymentResult
        ' CDec turns v_amount into a Decimal, so "12.50" becomes 12.50; it runs outside any Try,
        ' so a non-numeric amount throws to the caller instead of producing a failed result.
        _paymentData = New GKashEWalletAPI.GKashPaymentRequestInfo With {.v_amount = CDec(v_amount), .CID = _GKashSettingPOCO.MerchantId,
            .qrcode = qrcode, .v_currency = v_currency, .paymentid = paymentid, .v_cartid = v_cartid, .terminalID = terminalID}
        Return DoPaymentResult(_paymentData)
    End Function

    Public Function DoPaymentResult(GKashPostData As GKashEWalletAPI.GKashPaymentRequestInfo) As GKashPaymentResult
        Dim requestData As String = ""
        Dim result As String 

        Try
            result = _GKashManager.PostPaymentGateway(GKashPostData, requestData)
            ' requestData starts empty and is logged only after PostPaymentGateway returns, so the
            ' log shows its value after the call.
            LogGKashEWalletPOSTDataJson(requestData)
            ' A Nothing reply also compares equal to "" in Visual Basic, so both count as a failed
            ' payment with an empty error message.
            If result <> "" Then
                Dim Deserialized = JsonConvert.DeserializeObject(result)
                LogGKashRequestResult(result)

                ' Success means the status begins with "88", so "88" or "88 - ..." passes and "99"
                ' fails. A status shorter than two characters or a missing status key throws, and
                ' the general Catch turns that into a failed result.
                If Deserialized("status").ToString.Substring(0, 2) = "88" Then
                    Return New GKashPaymentResult(True, result, "")
                Else
                    ' The failure message is the full status and the description joined by " - ".
                    Return New GKashPaymentResult(False, result, Deserialized("status").ToString + " - " + Deserialized("description").ToString)
                End If
            Else
                Return New GKashPaymentResult(False, result, "")
            End If
        Catch ex As Net.WebException
            ' For an HTTP error the response body, when there is one, replaces the exception
            ' message, so APIError carries the server's own error text.
            Dim resp = ex.Response
            Dim strContent As String = ex.Message
            If resp IsNot Nothing Then
                Dim stream As IO.Stream = resp.GetResponseStream()
                strContent = FuncLib.CopyAndReadStream(stream)
            End If

            FuncLib.CatchError(70200, "Error Submiting Payment", "DoPaymentResult - " & strContent, "")
            Return New GKashPaymentResult(False, "", strContent)
        Catch ex As Exception
            ' Any other exception, including JSON parse and status-format errors, is reported with
            ' its full ToString, stack trace included.
            FuncLib.CatchError(70200, "Error Submiting Payment", "DoPaymentResult - " & ex.ToString, "")
            Return New GKashPaymentResult(False, "", ex.ToString)
        End Try
    End Function


    Public Function DoRequery(v_currency As String, v_amount As String, v_cartid As String, isRefund As Boolean) As GKashPaymentResult
        _RequeryData = New GKashEWalletAPI.RequeryPaymentRequestInfo With {.amount = CDec(v_amount), .CID = _GKashSettingPOCO.MerchantId,
            .currency = v_currency, .cartid = v_cartid}
        Return DoRequeryResult(_RequeryData, isRefund)
    End Function

    Public Function DoRequeryResult(GKashPostData As GKashEWalletAPI.RequeryPaymentRequestInfo, isRefund As Boolean) As GKashPaymentResult
        Dim requestData As String = ""
        Dim result As String 

        ' The expected prefix depends on the call: "00" for a refund and "88" otherwise. A reply
        ' with status "88" therefore succeeds for a sale requery but fails when isRefund is True.
        Dim _status As String = ""
        If isRefund Then
            _status = "00"
        Else
            _status = "88"
        End If

        Try
            result = _GKashManager.RequeryTransaction(GKashPostData, requestData)
            LogGKashEWalletPOSTDataJson(requestData)
            If result <> "" Then
                Dim Deserialized = JsonConvert.DeserializeObject(result)
                LogGKashRequestResult(result)

                If Deserialized("status").ToString.Substring(0, 2) = _status Then
                    Return New GKashPaymentResult(True, result, "")
                Else
                    Return New GKashPaymentResult(False, result, Deserialized("status").ToString + " - " + Deserialized("description").ToString)
                End If
            Else
                Return New GKashPaymentResult(False, result, "")
            End If
        Catch ex As Net.WebException
            Dim resp = ex.Response
            Dim strContent As String = ex.Message
            If resp IsNot Nothing Then
                Dim stream As IO.Stream = resp.GetResponseStream()
                strContent = FuncLib.CopyAndReadStream(stream)
            End If

            FuncLib.CatchError(70200, "Error Querying Payment", "DoRequeryResult - " & strContent, "")
            Return New GKashPaymentResult(False, "", strContent)
        Catch ex As Exception
            FuncLib.CatchError(70200, "Error Querying Payment", "DoRequeryResult - " & ex.ToString, "")
            Return New GKashPaymentResult(False, "", ex.ToString)
        End Try
    End Function

    Public Function DoVoid(v_currency As String, v_amount As String, v_cartid As String, isRefund As Boolean) As GKashPaymentResult
        ' Builds a void request from the same fields as a requery; DoVoidResult judges the reply
        ' against the "00" prefix.
        _VoidData = New GKashEWalletAPI.GKashVoidRequestInfo With {.amount = CDec(v_amount), .CID = _GKashSettingPOCO.MerchantId,
            .currency = v_currency, .cartid = v_cartid}
        Return DoVoidResult(_VoidData)
    End Function

    Public Function DoVoidResult(GKashPostData As GKashEWalletAPI.GKashVoidRequestInfo) As GKashPaymentResult
        Dim requestData As String = ""
        Dim result As String

        Try
            result = _GKashManager.VoidPaymentGate(GKashPostData, requestData)
            ' Void traffic is logged under its own titles, separate from payments and requeries.
            LogGKashVoidPOSTDataJson(requestData)
            If result <> "" Then
                Dim Deserialized = JsonConvert.DeserializeObject(result)
                LogGKashVoidRequestResult(result)

                ' A void succeeds only when the status begins with "00", the same prefix a refund
                ' requery expects.
                If Deserialized("status").ToString.Substring(0, 2) = "00" Then
                    Return New GKashPaymentResult(True, result, "")
                Else
                    Return New GKashPaymentResult(False, result, Deserialized("status").ToString + " - " + Deserialized("description").ToString)
                End If
            Else
                Return New GKashPaymentResult(False, result, "")
            End If
        Catch ex As Net.WebException
            Dim resp = ex.Response
            Dim strContent As String = ex.Message
            If resp IsNot Nothing Then
                Dim stream As IO.Stream = resp.GetResponseStream()
                strContent = FuncLib.CopyAndReadStream(stream)
            End If

            FuncLib.CatchError(70200, "Error Void Payment", "DoVoidResult - " & strContent, "")
            Return New GKashPaymentResult(False, "", strContent)
        Catch ex As Exception
            FuncLib.CatchError(70200, "Error Void Payment", "DoVoidResult - " & ex.ToString, "")
            Return New GKashPaymentResult(False, "", ex.ToString)
        End Try
    End Function
End Class

''' <summary>
''' Holds one outcome. xmlResult is the raw reply text, empty after an exception;
''' IsWebResponseSuccess is the status-check verdict; APIError is the failure message, empty on
''' success or on an empty reply.
''' </summary>
Public Class GKashPaymentResult
    Public Property xmlResult As String
    Public Property IsWebResponseSuccess As Boolean
    Public Property APIError As String

    Public Sub New(IsWebResponseSuccessParam As Boolean, xmlResult As String, APIError As String)
        IsWebResponseSuccess = IsWebResponseSuccessParam
        Me.xmlResult = xmlResult
        Me.APIError = APIError
    End Sub

    Public Overrides Function ToString() As String
        ' Appends each property after the default type name as a name line followed by a value
        ' line, for example "IsWebResponseSuccess value:" then "False"; the error is labelled
        ' "ApiError".
        Dim str = MyBase.ToString()
        Dim sFormat = "{0} value: " + Environment.NewLine + "{1}"
        str += Environment.NewLine + String.Format(sFormat, NameOf(xmlResult), xmlResult)
        str += Environment.NewLine + String.Format(sFormat, NameOf(IsWebResponseSuccess), IsWebResponseSuccess)
        str += Environment.NewLine + String.Format(sFormat, "ApiError", APIError)
        Return str
    End Function
End Class
