''' <summary>
''' Wraps a payment form so that executing this command runs that form's asynchronous payment-button
''' handler.
''' </summary>
Public Class EWalletDoPaymentCommand
    Implements IPaymentCommand

    Private _form As frmiPay88Pay

    Public Sub New(ByVal form As frmiPay88Pay)
        _form = form
    End Sub

    Public Sub execute() Implements IPaymentCommand.execute
        _form.btn_PaymentAsync_Click()
    End Sub
End Class
