''' <summary>
''' Payment state of a pay-by-link document as the callback on the back office reports it.
''' </summary>
Public Enum GalsaroDirectPaymentLinkStatusEnum
    NONE = 0
    PENDING = 1
    PAID = 2
    CANCELED_FAILED = 3
End Enum
