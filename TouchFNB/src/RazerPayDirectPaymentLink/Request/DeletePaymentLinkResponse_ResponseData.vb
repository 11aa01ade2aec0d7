' Shape of the delete-payment-link reply: results, checksum and datetime. The nested Result
' carries the invoice id, error code and description, message id and a response string.
Namespace RazerPayDirectPaymentLink.Request
Public Class DeletePaymentLinkResponse_ResponseData

    Public Property results As Result

    Public Property checksum As String

    Public Property datetime As String

    Public Class Result

        Public Property invoice_id As String

        Public Property error_code As String

        Public Property error_desc As String

        Public Property MsgID As String


        Public Property response As String
    End Class
End Class
End Namespace
