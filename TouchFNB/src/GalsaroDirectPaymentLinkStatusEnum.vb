''' <summary>Payment state of a direct payment link, from its callback status on the back office.</summary>
Public Enum GalsaroDirectPaymentLinkStatusEnum
    NONE
    PENDING
    PAID
    CANCELED_FAILED
End Enum
