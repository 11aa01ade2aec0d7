''' <summary>
''' Holds the result of an iPay88 void request: the returned transaction data, a numeric result
''' code, the original document number and the payment type, all set once by the constructor.
''' </summary>
Public Class iPay88RefundProcessArgs
    Public resultClass As iPay88API.ApiVoidPaymentData.VoidTransaction
    Public VoidTransactionResult As UShort
    Public OrginalDocumentNo As String
    Public paymentTypeEnum As iPay88API.PaymentType.PaymentTypesEnum

    Public Sub New(resultClass As iPay88API.ApiVoidPaymentData.VoidTransaction,
                   VoidTransactionResult As UShort,
                   OrginalDocumentNo As String,
                   paymentTypeEnum As iPay88API.PaymentType.PaymentTypesEnum)

        Me.resultClass = resultClass
        Me.VoidTransactionResult = VoidTransactionResult
        Me.OrginalDocumentNo = OrginalDocumentNo
        Me.paymentTypeEnum = paymentTypeEnum
    End Sub

End Class
