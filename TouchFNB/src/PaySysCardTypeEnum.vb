''' <summary>
''' Card types numbered 1 to 8, with NONE at 0.
''' </summary>
Public Enum PaySysCardTypeEnum
    NONE = 0
    UPI = 1
    VISA = 2
    MASTER = 3
    DINERS = 4
    AMEX = 5
    DEBIT_BANKKARD = 6
    GENTING_CARD = 7
    JCB = 8
End Enum
