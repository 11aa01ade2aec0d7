''' <summary>Pays part of the bill with the InCard member's prepaid credit, as frmInCardRedeem does with points.</summary>
Public Class frmInCardCRRedeem
    Inherits frmInCardRedeem

    Public Sub New()
        MyBase.New()
        Name = "frmInCardCRRedeem"
        Text = "INCard Credit Redemption"
        PaymentType = "INCARDCR"
        ResultName = "IncardPrepaidRedeem"
    End Sub

    ''' <summary>The panel that holds the entry, as the themes name it here.</summary>
    Public ReadOnly Property Panel4 As Panel
        Get
            Return Panel3
        End Get
    End Property

    Protected Overrides Function RequestRedeem(mngr As SmartIncardManager, sDocNo As String, sPin As String, dAmount As Double) As String
        Return mngr.TopDownCredit(frmMain.NewSmartInCard, sDocNo, dAmount, "2", sPin)
    End Function

    ''' <summary>Adds the line of a credit redemption the host approved before the payment screen was interrupted.</summary>
    Public Sub CreditRedeem()
        AddRedeemLine()
    End Sub
End Class
