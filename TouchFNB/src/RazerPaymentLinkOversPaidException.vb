''' <summary>
''' Exception carrying two amounts, the payment-link amount and the current bill amount, which only
''' the three-argument constructor sets; the other constructors leave both at zero.
''' </summary>
Public Class RazerPaymentLinkOversPaidException
    Inherits Exception

    Property RazerAmount As Decimal
    Property BillAmount As Decimal

    Public Sub New()
    End Sub

    Public Sub New(message As String)
        MyBase.New(message)
    End Sub

    Public Sub New(message As String, RazerPaymentLinkAmount As Decimal, CurrentBillAmount As Decimal)
        MyBase.New(message)
        RazerAmount = RazerPaymentLinkAmount
        BillAmount = CurrentBillAmount
    End Sub

End Class
