''' <summary>
''' Contract with one parameterless call, InitPromotionType, for setting up a POS promotion.
''' </summary>
Public Interface IPOSPromotion
    Sub InitPromotionType()
End Interface
