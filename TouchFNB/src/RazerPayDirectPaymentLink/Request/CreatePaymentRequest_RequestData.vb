' Outgoing request body for creating a payment link. AdaptRequestParam builds a new instance from
' a CreatePaymentRequestParam and formats the expiry through SetExpire_date. It does not set
' merchant_id, so a caller must set it before ToJson. ToJson serializes every public property,
' including the read-only expire_date string and the computed MsgID.
Imports Newtonsoft.Json

Namespace RazerPayDirectPaymentLink.Request
Public Class CreatePaymentRequest_RequestData
    Public Property merchant_id As String
    Public Property orderid As String
    Public Property bill_name As String
    Public Property bill_email As String
    Public Property amount As Double
    Public Property remark As String
    Public Property currency As String
    Public Property email_subject As String

    ''' <summary>
    ''' Has no setter and is assigned only in SetExpire_date. It is therefore serialized as a
    ''' formatted string rather than as a DateTime.
    ''' </summary>
    Public ReadOnly Property expire_date As String
    Public Sub SetExpire_date(ByVal expireDate As DateTime)
        ' The bounds are exclusive, so an unset DateTime (MinValue) or MaxValue leaves expire_date
        ' as Nothing. Invariant culture keeps the separators and the 24-hour format independent of
        ' the machine's locale.
        If (expireDate > Date.MinValue AndAlso expireDate < Date.MaxValue) Then
            _expire_date = expireDate.ToString("yyyy-MM-dd HH:mm:ss", Globalization.CultureInfo.InvariantCulture)
        Else
            _expire_date = Nothing
        End If
    End Sub

    ''' <summary>
    ''' Recomputed on every read from the current orderid, so it changes if orderid is reassigned.
    ''' Substring(0, 32) requires the helper's hash string to be at least 32 characters long.
    ''' </summary>
    Public ReadOnly Property MsgID() As String
        Get
            Dim TxnId As String = RazerCryptoHelper.GetSHA256HashData(Me.orderid)
            Return TxnId.Substring(0, 32)
        End Get
    End Property
    Public Property mobile_number As String
    Public Property tcctype As String
    Public Property item As CreatePaymentRequest_product_item()

    Public Function ToJson(ByVal formatting As Formatting) As String
        Return JsonConvert.SerializeObject(Me, formatting)
    End Function
    ''' <summary>
    ''' Ignores the instance it is called on and returns a fresh object. Because merchant_id stays
    ''' Nothing, the result needs merchant_id set before it is serialized.
    ''' </summary>
    Public Function AdaptRequestParam(ByVal userPaymentRequestParam As CreatePaymentRequestParam) As CreatePaymentRequest_RequestData
        Dim sgRequestData As New CreatePaymentRequest_RequestData
        sgRequestData.amount = userPaymentRequestParam.amount
        sgRequestData.bill_email = userPaymentRequestParam.bill_email
        sgRequestData.bill_name = userPaymentRequestParam.bill_name
        sgRequestData.currency = userPaymentRequestParam.currency
        sgRequestData.email_subject = userPaymentRequestParam.email_subject
        sgRequestData.SetExpire_date(userPaymentRequestParam.expire_date)
        sgRequestData.item = userPaymentRequestParam.item
        sgRequestData.mobile_number = userPaymentRequestParam.mobile_number
        sgRequestData.orderid = userPaymentRequestParam.orderid
        sgRequestData.remark = userPaymentRequestParam.remark
        sgRequestData.tcctype = userPaymentRequestParam.tcctype
        Return sgRequestData
    End Function
End Class
End Namespace
