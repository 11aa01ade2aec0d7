''' <summary>Base of the e-wallet gateway services that post to a payment host of their own (GKash).</summary>
Public MustInherit Class GEwalletPaymentService
End Class
