' Wraps RazerDirectPaymentAPIManager with settings loaded from the database. The constructor reads
' the store's Razer invoice setting and configures a manager from it. The methods pass calls
' through, adding a type and an expiry to new links and a default merchant id to edits. The
' setting record is kept so that link creation can read its expiry rules.
Imports TouchFNB.RazerPayDirectPaymentLink.Request

Public Class RazerDirectPaymentService
    Private _manager As RazerDirectPaymentAPIManager
    Private _setting As AcRazerInvoiceStoreSetting

    ''' <summary>
    ''' Throws DataException when no setting record exists; MerchantKey becomes the manager's
    ''' VerifyKey and ServiceUrlProduction its BaseUrl.
    ''' </summary>
    Public Sub New(connectionString As String)
        Dim RazerInvoiceSettingRepo As New AcRazerInvoiceStoreRepo(connectionString)
        Dim RazerInvoiceStoreSetting = RazerInvoiceSettingRepo.GetRecord

        If RazerInvoiceStoreSetting Is Nothing Then
            Dim errMsg As String = "No RazerInvoice Setting. Please check your setting."
            Throw New DataException(errMsg)
        End If

        Me._setting = RazerInvoiceStoreSetting
        Me._manager = New RazerDirectPaymentAPIManager(RazerInvoiceStoreSetting.MerchantID, RazerInvoiceStoreSetting.MerchantKey, RazerInvoiceStoreSetting.ServiceUrlProduction)

    End Sub

    ''' <summary>
    ''' Changes the caller's param object in place before sending it.
    ''' </summary>
    Public Function CreatePaymentRequest(param As CreatePaymentRequestParam) As CreatePaymentRequest_ResponseData
        param.tcctype = "SALS"

        Dim expireDate As Date = Date.MinValue
        ' Only the exact string "Y" means never expire. Otherwise expiry is local now plus
        ' PaymentLinkExpiredInDays, so 7 gives a week ahead and 0 gives now.
        If _setting.IsPaymentLinkNeverExpired = "Y" Then
            expireDate = Date.MaxValue
        Else
            Dim ExpiredInDay As Integer = _setting.PaymentLinkExpiredInDays
            expireDate = Date.Now.AddDays(ExpiredInDay)
        End If

        param.expire_date = expireDate

        Dim PaymentLinkResponse = _manager.CreatePaymentRequest(param)
        ' The computed expiry is also stamped on the reply, so callers find it on the response
        ' object.
        PaymentLinkResponse.expireDateTime = expireDate

        Return PaymentLinkResponse
    End Function

    Public Function GetPaymentQuery(amount As Decimal, currency As String, invoiceId As String, msgID As String) As QueryStatusRequest_ResponseData
        Return _manager.GetStatusQuery(amount, currency, invoiceId, msgID)
    End Function

    Public Function DeletePaymentLink(amount As Decimal, currency As String, invoiceId As String, msgID As String) As DeletePaymentLinkResponse_ResponseData
        Return _manager.DeletePaymentLink(amount, currency, invoiceId, msgID)
    End Function

    Public Function EditPaymentLink(EditPaymentLinkParam As EditPaymentLinkRequest_RequestData) As EditPaymentLinkRequest_ResponseData

        ' A merchant_id supplied by the caller is kept; only a null or empty value is replaced
        ' with the configured one.
        If String.IsNullOrEmpty(EditPaymentLinkParam.merchant_id) Then
            EditPaymentLinkParam.merchant_id = _manager.MerchantID
        End If

        Return _manager.EditPaymentLink(EditPaymentLinkParam)
    End Function

End Class
