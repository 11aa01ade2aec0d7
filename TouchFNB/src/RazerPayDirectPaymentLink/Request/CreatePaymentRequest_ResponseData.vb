' Shape of the create-payment reply, with the payload nested in results beside checksum and
' datetime. pymt_link and sms_send_status are typed Object, so they accept whatever JSON value
' arrives.
Imports Newtonsoft.Json

Namespace RazerPayDirectPaymentLink.Request
Public Class CreatePaymentRequest_ResponseData
    Public Property results As Result
    Public Property checksum As String
    Public Property datetime As String
    Public Property expireDateTime As DateTime

    Public Function ToJson(ByVal formatting As Formatting) As String
        Return JsonConvert.SerializeObject(Me, formatting)
    End Function

    ''' <summary>
    ''' Nested per-response type. It shares its name with the Result type inside
    ''' DeletePaymentLinkResponse_ResponseData, but the two are distinct types.
    ''' </summary>
    Public Class Result
        Public Property invoice_id As String
        Public Property pymt_link As Object
        Public Property sms_send_status As Object
        Public Property error_code As String
        Public Property error_desc As String
        Public Property MsgID As String
    End Class
End Class
End Namespace
