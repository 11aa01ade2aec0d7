' Item edit states, where NONE = 0 is the default value.
Namespace POCO
Public Enum EditOrderItemStatusEnum
    NONE = 0
    DELETED = 1
    UPDATED = 2
End Enum
End Namespace
