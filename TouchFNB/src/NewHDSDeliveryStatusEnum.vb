''' <summary>
''' Delivery states NONE, ON_GOING, COMPLETED and CANCELED, numbered 0 to 3.
''' </summary>
Public Enum NewHDSDeliveryStatusEnum
    NONE = 0
    ON_GOING = 1
    COMPLETED = 2
    CANCELED = 3
End Enum
