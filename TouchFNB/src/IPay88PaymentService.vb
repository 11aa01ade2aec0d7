Imports System.Net
Imports iPay88API
Imports iPay88API.ApiGateWayServiceResult
Imports Newtonsoft.Json

''' <summary>Merchant-scan payment through the iPay88 gateway; Status "1" in its answer means paid.</summary>
Public Class IPay88PaymentService
    Implements IEwalletPaymentService

    Private ReadOnly _setting As IiPay88Setting
    Private ReadOnly _manager As iPay88Manager
    ''' <summary>
    ''' Used only for its RequestUri, which is where the payment is posted.
    ''' </summary>
    Private ReadOnly _webRequest As WebRequest

    Public Sub New(setting As IiPay88Setting, manager As iPay88Manager, webRequest As WebRequest)
        _setting = setting
        _manager = manager
        _webRequest = webRequest
    End Sub

    ''' <summary>
    ''' Amount is formatted with two decimals. The signature gets it without the point, so 12.50 is
    ''' signed as "1250", along with the key, merchant code, RefNo, the post data's Currency and the
    ''' barcode.
    ''' </summary>
    Public Function DoPayment(PaymentCode As String, Amount As Double, PosRefNum As String, TerminalId As String, Remark As String) As IeWalletResult Implements IEwalletPaymentService.DoPayment
        Dim setting As iPay88SettingPOCO = _setting.SettingValue
        Dim postData As New iPay88PostDataPOCO With {.MerchantCode = setting.MerchantId, .RefNo = PosRefNum, .Amount = Amount.ToString("0.00"),
            .BarcodeNo = PaymentCode, .TerminalId = TerminalId, .Remark = Remark}
        postData.Signature = iPay88Manager.Sign(setting.MerchantKey, postData.MerchantCode, postData.RefNo, postData.Amount.Replace(".", ""), postData.Currency, postData.BarcodeNo)
        Return ProcessIpay88Result(DoPaymentResult(postData), TerminalId)
    End Function

    ''' <summary>Posts the payment; a gateway that does not answer gives a result with IsWebResponseSuccess False.</summary>
    Public Function DoPaymentResult(postData As iPay88PostDataPOCO) As iPay88PaymentResult
        Try
            ' Any exception, a failed deserialization included, lands in the catch. That gives a
            ' result with IsWebResponseSuccess False and the exception message.
            Dim answer As String = iPay88Manager.Post(_webRequest.RequestUri.ToString(), JsonConvert.SerializeObject(postData))
            Return New iPay88PaymentResult(True, JsonConvert.DeserializeObject(Of Envelope)(answer), answer, Nothing)
        Catch ex As Exception
            Return New iPay88PaymentResult(False, Nothing, Nothing, New IPay88ApiError With {.Message = ex.Message})
        End Try
    End Function

    Public Function ProcessIpay88Result(paymentResult As iPay88PaymentResult, TerminalId As String) As IeWalletResult
        ' Merchant, terminal, time and payment type are filled in whether or not the gateway
        ' answered.
        Dim result As New iPay88EwalletResult With {.WebResponseBool = paymentResult.IsWebResponseSuccess, .TerminalId = TerminalId,
            .MerchantId = _setting.SettingValue.MerchantId, .ResTransactionDateTime = Date.Now, .PaymentType = PaymentType.GetPaymentTypeNames(),
            .PaymentTypeDescription = PaymentType.GetPaymentTypeDescription(PaymentType.PaymentTypesEnum.All)}
        ' A reply that came back but deserialized to Nothing is treated the same as no answer.
        If paymentResult.IsWebResponseSuccess AndAlso paymentResult.apiResult IsNot Nothing Then
            With paymentResult.apiResult
                ' Only a Status of exactly "1" counts as paid. The gateway's AuthCode is stored as
                ' the POS reference number.
                result.TransactionStatus = (.Status = "1")
                result.TransactionId = .TransId
                result.PosReferenceNumber = .AuthCode
                result.ErrorMessage = .ErrDesc
            End With
        Else
            result.ErrorMessage = "iPay88 gateway did not answer."
            ' The error description carries the exception message from DoPaymentResult, or is
            ' empty when there is none.
            result.ErrorDescription = If(paymentResult.IPay88ApiError Is Nothing, "", paymentResult.IPay88ApiError.Message)
        End If
        ' ErrorLevel is None only when TransactionStatus is True, and Error otherwise.
        result.ErrorLevel = If(result.TransactionStatus, EWalletErrorLevelEnum.None, EWalletErrorLevelEnum.Error)
        Return result
    End Function
End Class
