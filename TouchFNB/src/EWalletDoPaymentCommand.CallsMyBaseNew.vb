''' <summary>
''' Command whose execute runs the asynchronous payment button handler of the form given at
''' construction.
''' </summary>
Public Class EWalletDoPaymentCommand
    Implements IPaymentCommand


    Private _form As frmiPay88Pay

    Public Sub New(form As frmiPay88Pay)
        MyBase.New()
        _form = form
    End Sub

    Public Sub execute() Implements IPaymentCommand.execute
        _form.btn_PaymentAsync_Click()
    End Sub
End Class
