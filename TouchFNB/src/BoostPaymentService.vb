Imports BoostApiSDK

''' <summary>Merchant-scan payment through the Boost API.</summary>
Public Class BoostPaymentService
    Implements IEwalletPaymentService

    Private ReadOnly _setting As IBoostClientSetting
    Private ReadOnly _manager As BoostAPIManager

    Public Sub New(setting As IBoostClientSetting, manager As BoostAPIManager)
        _setting = setting
        _manager = manager
    End Sub

    Public Function DoPayment(PaymentCode As String, Amount As Double, PosRefNum As String, TerminalId As String, Remark As String) As IeWalletResult Implements IEwalletPaymentService.DoPayment
        ' The merchant ID is read from the setting on every call, so a changed setting applies to
        ' the next payment. The same ID goes on both the request and the result.
        Dim merchantId As String = _setting.SettingValue.MerchantId
        ' The amount is sent as text with two decimals, so 12.5 becomes "12.50".
        Dim request As New ApiPaymentTransactionData With {.merchantId = merchantId, .customerToken = PaymentCode, .posRefNum = PosRefNum,
            .amount = Amount.ToString("0.00"), .remark = Remark}
        Dim response As ApiPaymentTransactionResult = Nothing
        Dim errorMsg As String = ""
        Dim errorResult As ApiErrorResult = Nothing
        ' Returns whether the post went through. response, errorMsg and errorResult start as
        ' Nothing or empty, so anything the manager leaves unset is still Nothing or empty for the
        ' checks below.
        Dim paid As Boolean = _manager.DoPostPaymentTransaction(request, response, errorMsg, errorResult)
        ' TransactionStatus is True only when the call returned True, a response exists and its
        ' status, trimmed and lowercased, is "completed". This means " Completed " also counts.
        ' WebResponseBool is True in every case, and the time is local time taken here.
        Dim result As New BoostEwalletResult With {.WebResponseBool = True, .MerchantId = merchantId, .TerminalId = TerminalId,
            .PosReferenceNumber = PosRefNum, .TransactionAmount = Amount, .ResTransactionDateTime = Date.Now, .PaymentType = "BOOST",
            .PaymentTypeDescription = "BOOST", .TransactionStatus = paid AndAlso response IsNot Nothing AndAlso response.transactionStatus.Trim.ToLower = "completed"}
        If result.TransactionStatus Then
            ' response cannot be Nothing in this branch, because TransactionStatus requires it.
            result.TransactionId = response.boostRefNum
            result.ErrorLevel = EWalletErrorLevelEnum.None
        Else
            result.ErrorLevel = EWalletErrorLevelEnum.Error
            result.ErrorMessage = errorMsg
            ' The error code and message are joined with a single space.
            If errorResult IsNot Nothing Then result.ErrorDescription = errorResult.GetErrorCode() & " " & errorResult.GetErrorMessage()
        End If
        Return result
    End Function
End Class
