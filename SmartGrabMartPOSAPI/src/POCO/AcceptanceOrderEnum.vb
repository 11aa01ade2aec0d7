' Order acceptance states, with None = 0 being the default value.
Namespace POCO
Public Enum AcceptanceOrderEnum
    None = 0
    Accepted = 1
    Rejected = 2
End Enum
End Namespace
