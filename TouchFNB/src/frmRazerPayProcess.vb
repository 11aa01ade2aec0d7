''' <summary>Shows the Razer e-wallet host's answer to a payment that did not complete, as frmIncardProcess does for InCard.</summary>
Public Class frmRazerPayProcess
    Inherits frmIncardProcess

    Public Sub New()
        MyBase.New()
        Name = "frmRazerPayProcess"
        Text = "RazerPay"
    End Sub
End Class
