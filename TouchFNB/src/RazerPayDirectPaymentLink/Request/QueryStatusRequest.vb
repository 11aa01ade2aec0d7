' Models the JSON body for a payment-link status query and its reply. The constructor fills all
' five request fields, so the object is ready for ToJson. The reply's DataResult reports the sent
' and paid flags and the link as strings.
Imports Newtonsoft.Json

Namespace RazerPayDirectPaymentLink.Request

    Public Class QueryStatusRequest_RequestData

        Public Property merchant_id As String
        Public Property amount As Decimal
        Public Property currency As String
        Public Property invoice_id As String
        Public Property MsgID As String

        ''' <summary>
        ''' VB names are case-insensitive, so the amount and currency parameters hide the properties
        ''' of the same name. The Me. prefix makes each assignment target the property.
        ''' </summary>
        Sub New(merchantID As String, amount As Decimal, currency As String, invoiceId As String, msgID As String)

            Me.merchant_id = merchantID
            Me.amount = amount
            Me.currency = currency
            Me.invoice_id = invoiceId
            Me.MsgID = msgID

        End Sub

        ''' <summary>
        ''' Property names become JSON keys exactly as written, for example merchant_id and MsgID.
        ''' </summary>
        Public Function ToJson(formatting As Formatting) As String

            Return Newtonsoft.Json.JsonConvert.SerializeObject(Me, formatting)

        End Function

    End Class

    Public Class QueryStatusRequest_ResponseData

        Public Property results As DataResult
        Public Property checksum As String
        Public Property datetime As String

        Public Class DataResult
            Public Property invoice_id As String
            ''' <summary>
            ''' sent and paid are kept as text, so deserializing does no conversion to numbers or
            ''' booleans.
            ''' </summary>
            Public Property sent As String
            Public Property paid As String
            Public Property error_code As String
            Public Property error_desc As String
            Public Property MsgID As String
            Public Property pymt_link As String
        End Class

    End Class

End Namespace
