''' <summary>
''' Command whose execute calls the payment reset routine on the form supplied at construction.
''' </summary>
Public Class PaymentResetCommand
    Implements IPaymentCommand

    Private _form As frmiPay88Pay

    Public Sub New(form As frmiPay88Pay)
        MyBase.New()
        _form = form
    End Sub

    Public Sub execute() Implements IPaymentCommand.execute
        _form.DoPaymentReset()
    End Sub
End Class
