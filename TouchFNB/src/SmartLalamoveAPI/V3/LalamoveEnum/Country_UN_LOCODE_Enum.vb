' Lalamove location codes, four MY_ members numbered 1 to 4 after NONE.
Namespace SmartLalamoveAPI.V3.LalamoveEnum
Public Enum Country_UN_LOCODE_Enum
    NONE = 0
    MY_KUL = 1
    MY_JHB = 2
    MY_NTL = 3
    MY_MKZ = 4
End Enum
End Namespace
