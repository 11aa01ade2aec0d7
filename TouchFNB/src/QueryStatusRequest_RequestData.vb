' Holds a query-status request's merchant, amount, currency, invoice and message id, set together
' by the constructor, and serializes itself to JSON with Newtonsoft.
Imports Newtonsoft.Json

Public Class QueryStatusRequest_RequestData
    Property merchant_id As String
    Property amount As Decimal
    Property currency As String
    Property invoice_id As String
    Property MsgID As String

    Sub New(merchantID As String, amount As Decimal, currency As String, invoiceId As String, msgID As String)
        Me.merchant_id = merchantID
        Me.amount = amount
        Me.currency = currency
        Me.invoice_id = invoiceId
        Me.MsgID = msgID
    End Sub

    ''' <summary>
    ''' Property names become JSON keys as written, such as merchant_id and MsgID.
    ''' </summary>
    Function ToJson(formatting As Formatting) As String
        Return JsonConvert.SerializeObject(Me, formatting)
    End Function

End Class
