Namespace POCO
''' <summary>
''' None is zero, so an unset status reads as None.
''' </summary>
Public Enum MarkStatusEnum
    None = 0
    Coming_soon = 1
End Enum
End Namespace
