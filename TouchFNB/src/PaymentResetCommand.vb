''' <summary>
''' Wraps a payment form so that executing this command runs that form's payment reset routine.
''' </summary>
Public Class PaymentResetCommand
    Implements IPaymentCommand

    Private _form As frmiPay88Pay

    Public Sub New(ByVal form As frmiPay88Pay)
        _form = form
    End Sub

    Public Sub execute() Implements IPaymentCommand.execute
        _form.DoPaymentReset()
    End Sub
End Class
