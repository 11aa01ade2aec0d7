''' <summary>
''' Response codes as two-letter members numbered 1 to 15, with NONE at 0.
''' </summary>
Public Enum PaySysResponseCodeEnum
    NONE = 0
    SE = 1
    PE = 2
    IC = 3
    EC = 4
    ZE = 5
    BU = 6
    CE = 7
    RE = 8
    HE = 9
    LE = 10
    VB = 11
    FE = 12
    WC = 13
    TA = 14
    AE = 15
End Enum
