' Delivery progress states, in explicit numeric order from None = 0.
Namespace POCO
Public Enum DeliveryStateEnum
    None = 0
    Accepted = 1
    FindDriver = 2
    Collected = 3
    Delivered = 4
End Enum
End Namespace
