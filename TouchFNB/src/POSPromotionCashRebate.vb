''' <summary>
''' Fetches cash-rebate ranges by running the pfPromotionCashRebate procedure with the inherited
''' TargetPromotionDate and a "Y" or "N" membership flag taken from TargetCustomerIsMember, and
''' returns the rows as a DataTable; the constructor fixes PromotionType to cash rebate, so the type
''' is set before any caller reads it.
''' </summary>
Public Class POSPromotionCashRebate
    Inherits POSPromotionBase
    Implements IPOSPromotion

    Private FTargetCustomerIsMember As Boolean
    Public Property TargetCustomerIsMember() As Boolean
        Get
            Return FTargetCustomerIsMember
        End Get
        Set(ByVal value As Boolean)
            FTargetCustomerIsMember = value
        End Set
    End Property


    Public Sub New()
        InitPromotionType()
    End Sub

    Private Sub InitPromotionType() Implements IPOSPromotion.InitPromotionType
        PromotionType = PromotionTypes.Promotion_CashRebate
    End Sub

    Public Function GenerateCashRebateRange() As DataTable

        Dim SC As New SmartPOSCommand("pfPromotionCashRebate @TargetPromotionDate#t, @IsMember#s")
        SC.SetParameter("TargetPromotionDate", TargetPromotionDate)
        If TargetCustomerIsMember = True Then
            SC.SetParameter("IsMember", "Y", True)
        Else
            SC.SetParameter("IsMember", "N", True)
        End If
        Return SC.ExecuteDataTable

    End Function

End Class
