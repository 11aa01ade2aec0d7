Public Enum PaySysHostTypeEnum
    ''' <summary>
    ''' Values equal the old codes, so CInt(CARD).ToString() still gives "1".
    ''' </summary>
    NONE = 0
    ''' <summary> Old Value = "1" </summary>
    CARD = 1
    ''' <summary> Old Value = "2" </summary>
    QR = 2
    ''' <summary> Old Value = "3" </summary>
    ALL = 3
End Enum
