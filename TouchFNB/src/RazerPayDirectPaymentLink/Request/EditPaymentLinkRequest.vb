' Models the JSON body sent to edit a payment link and the reply read back from it. Newtonsoft
' serializes the public properties under their names as written. The expiry is held as a Date and
' exposed only as a fixed-format string, so SetExpireDate should run before ToJson.
Imports Newtonsoft.Json

Namespace RazerPayDirectPaymentLink.Request

    Public Class EditPaymentLinkRequest_RequestData

        Public Property merchant_id As String
        Public Property amount As Decimal
        Public Property currency As String
        Public Property invoice_id As String
        Public Property MsgID As String
        Public Property orderid As String
        Public Property bill_name As String
        Public Property bill_email As String
        Public Property email_subject As String
        ''' <summary>
        ''' Only the formatted expire_date property reaches the JSON. If it is never set, this field
        ''' keeps the default Date and serializes as "0001-01-01 00:00:00".
        ''' </summary>
        Private _expire_date As Date
        Public ReadOnly Property expire_date As String
            Get
                ' Invariant culture keeps the digits and separators the same on any machine
                ' locale. HH is the 24-hour clock, so 2 pm gives 14.
                Return _expire_date.ToString("yyyy-MM-dd HH:mm:ss", Globalization.CultureInfo.InvariantCulture)
            End Get
        End Property

        ''' <summary>
        ''' Stores the expiry and returns the same string that expire_date will serialize.
        ''' </summary>
        Function SetExpireDate(expireDate As Date) As String

            _expire_date = expireDate

            Return _expire_date.ToString("yyyy-MM-dd HH:mm:ss", Globalization.CultureInfo.InvariantCulture)

        End Function

        Public Function ToJson(formatting As Formatting) As String

            Return Newtonsoft.Json.JsonConvert.SerializeObject(Me, formatting)

        End Function

    End Class

    ''' <summary>
    ''' The reply is read back into this shape, where results carries error_code and error_desc for
    ''' the edited invoice.
    ''' </summary>
    Public Class EditPaymentLinkRequest_ResponseData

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
