''' <summary>
''' Base of the promotion engines: which promotion an engine is, the location and date it works
''' the promotion out for, the sale's lines, and the tables the engines write their results into.
''' POSPromotionManager hands each engine these before DoCalculation.
''' </summary>
Public MustInherit Class POSPromotionBase

    Public Enum PromotionTypes
        Promotion_Stock_AdHoc
        Promotion_Stock_Schedule
        Promotion_MemberGroup_AdHoc
        Promotion_MemberGroup_Schedule
        Promotion_MemberStockGroup_AdHoc
        Promotion_MemberStockGroup_Schedule
        Promotion_MixAndMatch
        Promotion_PurchaseWithPurchase
        Promotion_RangeQuantityDiscount
        Promotion_AddOn
        Promotion_CashRebate
        Promotion_Z001_BestBuy
        Promotion_Z002_DiscountByPercent
        Promotion_Z003_VolumnDiscount
        Promotion_Z004_QuantityDiscount
        Promotion_Z005_MixAndMatch
        Promotion_Z006_FreeArticle
        Promotion_Z007_Coupon
        Promotion_Z008_PurchaseWithPurchase
    End Enum

    Public Property PromotionType As PromotionTypes
    Public Property TargetLocation As String
    Public Property TargetPromotionDate As Date
    Public Property TargetStockList As DataTable
    Public Property AcCsdPromotionType As DataTable
    Public Property AcPromotionTransaction As DataTable
    Public Property PromoRecalculateList As DataTable
    Public Property Enabled As Boolean

    Public Overridable Sub InitTargetLocationAndDate(tarLocation As String, tarDate As Date)
        TargetLocation = tarLocation
        TargetPromotionDate = tarDate
    End Sub

End Class
