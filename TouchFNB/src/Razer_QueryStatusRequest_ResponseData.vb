''' <summary>
''' Response shape for a query-status call: nested results carry invoice, sent, paid, error and
''' payment-link strings, alongside checksum and datetime.
''' </summary>
Public Class Razer_QueryStatusRequest_ResponseData
    Property results As DataResult
    Property checksum As String
    Property datetime As String

    Public Class DataResult
        Property invoice_id As String
        Property sent As String
        Property paid As String
        Property error_code As String
        Property error_desc As String
        Property MsgID As String
        Property pymt_link As String
    End Class
End Class
