''' <summary>
''' Lalamove delivery states with explicit values, from NONE at 0 through MOVED at 11.
''' </summary>
Public Enum LalamoveDeliveryStatusEnum
    NONE = 0
    ALL = 1
    QUOTED = 2
    QUOTED_PAID = 3
    ASSIGNING_DRIVER = 4
    ON_GOING = 5
    PICKED_UP = 6
    COMPLETED = 7
    CANCELED = 8
    REJECTED = 9
    EXPIRED = 10
    MOVED = 11
End Enum
