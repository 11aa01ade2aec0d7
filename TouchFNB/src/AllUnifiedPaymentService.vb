''' <summary>
''' Routes an e-wallet payment to one of two injected services, Boost or iPay88, and chooses between
''' them from the payment code alone. DoPayment asks DetectPaymentServiceByPaymentCode for a
''' PaymentServiceEnum value, then hands the call to the matching private helper. Each helper calls
''' its stored service and returns the result through IeWalletResult. The two services come in
''' through the constructor and are kept for the life of the object.
''' </summary>
Public Class AllUnifiedPaymentService
    Implements IEwalletPaymentService

    ' Perform payment transaction using any of ewallet payment service available & supported.
    ' Payment Service Available Here :
    ' 1. Boost
    ' 2. Ipay88

    Public Enum PaymentServiceEnum
        none = 0
        Boost = 1
        iPay88 = 2
    End Enum
    Private _BoostPaymentService As BoostPaymentService
    Private _iPay88PaymentService As IPay88PaymentService

    Public Sub New(ByVal BoostPaymentService As BoostPaymentService, ByVal iPay88PaymentService As IPay88PaymentService)
        _BoostPaymentService = BoostPaymentService
        _iPay88PaymentService = iPay88PaymentService
    End Sub

    Public Function DoPayment(ByVal PaymentCode As String, ByVal Amount As Double, ByVal PosRefNum As String, ByVal TerminalId As String, ByVal Remark As String) As IeWalletResult Implements IEwalletPaymentService.DoPayment
        ' The detector returns only Boost or iPay88, so in practice one of the two payment
        ' branches below runs.
        Dim detectedPaymentService As PaymentServiceEnum = DetectPaymentServiceByPaymentCode(PaymentCode)
        Dim result As IeWalletResult
        Select Case detectedPaymentService
            Case PaymentServiceEnum.none
                Throw New ArgumentException("Unable to Detect Payment Service By its PaymentCode.", "paymentServiceEnum")
            Case PaymentServiceEnum.Boost
                ' The helpers take the amount first, so the arguments are reordered here:
                ' PaymentCode becomes CustomerToken and PosRefNum becomes InvoiceNumber.
                result = DoBoostPayment(Amount, PaymentCode, PosRefNum, TerminalId, Remark)
            Case PaymentServiceEnum.iPay88
                result = DoiPay88Payment(Amount, PaymentCode, PosRefNum, TerminalId, Remark)
            Case Else
                Throw New ArgumentException("Unable to Detect Payment Service By its PaymentCode.", "paymentServiceEnum")
        End Select
        Return result
    End Function

    ''' <summary>
    ''' This overload posts prepared iPay88 data, then turns the raw response into an IeWalletResult
    ''' using the TerminalId carried in that same data.
    ''' </summary>
    Private Function DoiPay88Payment(ByVal iPay88PostData As iPay88PostDataPOCO) As IeWalletResult
        Dim iPay88 As IPay88PaymentService = Me._iPay88PaymentService
        Dim PaymentResultResult As iPay88PaymentResult = iPay88.DoPaymentResult(iPay88PostData)
        Return iPay88.ProcessIpay88Result(PaymentResultResult, iPay88PostData.TerminalId)
    End Function
    Private Function DoiPay88Payment(ByVal amountDouble As Double, ByVal CustomerToken As String, ByVal InvoiceNumber As String, ByVal TerminalId As String, ByVal remark As String) As IeWalletResult
        Dim iPay88 As IPay88PaymentService = Me._iPay88PaymentService
        ' DirectCast throws InvalidCastException if the iPay88 service returns any object that is
        ' not an iPay88EwalletResult.
        Return DirectCast(iPay88.DoPayment(CustomerToken, amountDouble, InvoiceNumber, TerminalId, remark), iPay88EwalletResult)
    End Function
    Private Function DoBoostPayment(ByVal amountDouble As Double, ByVal CustomerToken As String, ByVal InvoiceNumber As String, ByVal TerminalId As String, ByVal remark As String) As IeWalletResult
        Dim boost As BoostPaymentService = Me._BoostPaymentService
        Return boost.DoPayment(CustomerToken, amountDouble, InvoiceNumber, TerminalId, remark)
    End Function

    ''' <summary>
    ''' Any code without the Boost prefix goes to iPay88, including an empty string. A Nothing code
    ''' throws NullReferenceException inside PaymentCodeIsBoost.
    ''' </summary>
    Private Function DetectPaymentServiceByPaymentCode(ByVal PaymentCodeParam As String) As PaymentServiceEnum
        If PaymentCodeIsBoost(PaymentCodeParam) Then
            Return PaymentServiceEnum.Boost
        End If
        Return PaymentServiceEnum.iPay88
    End Function
    Private Function PaymentCodeIsBoost(ByVal PaymentCodeParam As String) As Boolean
        ' For example, "800123" is Boost and "7800" is iPay88. Only the first three characters
        ' matter.
        Return PaymentCodeParam.StartsWith("800")
    End Function
End Class
