' Reasons for asking to change a Lalamove driver, numbered 1 to 4 after NONE.
Namespace SmartLalamoveAPI.V3.LalamoveEnum
Public Enum ChangeDriverReasonEnum
    NONE = 0
    DRIVER_LATE = 1
    DRIVER_ASKED_CHANGE = 2
    DRIVER_UNRESPONSIVE = 3
    DRIVER_RUDE = 4
End Enum
End Namespace
