''' <summary>
''' Picks the payment provider for an e-wallet charge from the payment code and forwards the charge
''' to one of the two services injected in the constructor. DoPayment classifies the code through
''' DetectPaymentServiceByPaymentCode. It then passes the code on as the customer token and the POS
''' reference as the invoice number to the Boost or iPay88 service, and returns that service's
''' result unchanged. Both service references are set once and shared by every call.
''' </summary>
Public Class AllUnifiedPaymentService
    Implements IEwalletPaymentService
    Private _BoostPaymentService As BoostPaymentService
    Private _iPay88PaymentService As IPay88PaymentService

    Public Sub New(BoostPaymentService As BoostPaymentService, iPay88PaymentService As IPay88PaymentService)
        _BoostPaymentService = BoostPaymentService
        _iPay88PaymentService = iPay88PaymentService
    End Sub

    Public Enum PaymentServiceEnum
        none
        Boost
        iPay88
    End Enum

#Region "Public Function"

    ''' <summary>
    ''' Example: "8001234" starts with "800" and goes to Boost, while "6001234" or an empty code
    ''' goes to iPay88. A Nothing code throws NullReferenceException from StartsWith before either
    ''' service is called.
    ''' </summary>
    Public Function DoPayment(PaymentCode As String, Amount As Double, PosRefNum As String, TerminalId As String, Remark As String) As IeWalletResult Implements IEwalletPaymentService.DoPayment
        ' Select Payment Service by identify PaymentCode. 
        Select Case (DetectPaymentServiceByPaymentCode(PaymentCode))
                ' If PaymentCode doesn't match anything, will not process.
            Case PaymentServiceEnum.none
                Throw New ArgumentException("Unable to Detect Payment Service By its PaymentCode.", "paymentServiceEnum")
            Case PaymentServiceEnum.Boost
                Return DoBoostPayment(Amount, PaymentCode, PosRefNum, TerminalId, Remark)
            Case PaymentServiceEnum.iPay88
                Return DoiPay88Payment(Amount, PaymentCode, PosRefNum, TerminalId, Remark)
            Case Else
                Throw New ArgumentException("Unable to Detect Payment Service By its PaymentCode.", "paymentServiceEnum")
        End Select
    End Function

    ''' <summary>
    ''' Takes prebuilt post data instead of separate values. The raw response from DoPaymentResult
    ''' is turned into a result by ProcessIpay88Result, which is given the terminal id from the same
    ''' post data.
    ''' </summary>
    Private Function DoiPay88Payment(iPay88PostData As iPay88PostDataPOCO) As IeWalletResult
        With _iPay88PaymentService
            Dim resultPost = .DoPaymentResult(iPay88PostData) ' Sending post request and receive response result as POCO
            Dim iPay88Post = .ProcessIpay88Result(resultPost, iPay88PostData.TerminalId)
            Return iPay88Post
        End With
    End Function

    Private Function DoiPay88Payment(amountDouble As Double, CustomerToken As String, InvoiceNumber As String, TerminalId As String, remark As String) As IeWalletResult
        With _iPay88PaymentService
            Dim iPay88Result As iPay88EwalletResult = .DoPayment(CustomerToken, amountDouble, InvoiceNumber, TerminalId, remark)
            Return iPay88Result
        End With
    End Function

    ''' <summary>
    ''' Argument order differs from the service call: amount comes first here but second in
    ''' DoPayment, after the token.
    ''' </summary>
    Private Function DoBoostPayment(amountDouble As Double, CustomerToken As String, InvoiceNumber As String, TerminalId As String, remark As String) As IeWalletResult
        With _BoostPaymentService
            Dim IeWalletResult = .DoPayment(CustomerToken, amountDouble, InvoiceNumber, TerminalId, remark)
            Return IeWalletResult
        End With
    End Function

#End Region

    Private Function DetectPaymentServiceByPaymentCode(PaymentCodeParam As String) As PaymentServiceEnum
        If (PaymentCodeIsBoost(PaymentCodeParam)) Then
            Return PaymentServiceEnum.Boost
        Else
            Return PaymentServiceEnum.iPay88
        End If

    End Function

    Private Function PaymentCodeIsBoost(PaymentCodeParam As String) As Boolean
        Return PaymentCodeParam.StartsWith("800")
    End Function

End Class
