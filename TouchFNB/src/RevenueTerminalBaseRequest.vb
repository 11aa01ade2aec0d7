Module RevenueTerminalBaseRequest
    ''' <summary>
    ''' Members take values 0 to 28 in declaration order, not the numbers in their names. IID_01 to
    ''' IID_20 are 0 to 19 and IID_80 is 20.
    ''' </summary>
    Public Enum IssuerIDList
        IID_01
        IID_02
        IID_03
        IID_04
        IID_05
        IID_06
        IID_07
        IID_08
        IID_09
        IID_10
        IID_11
        IID_12
        IID_13
        IID_14
        IID_15
        IID_16
        IID_17
        IID_18
        IID_19
        IID_20
        IID_80
        IID_81
        IID_82
        IID_83
        IID_84
        IID_85
        IID_86
        IID_87
        IID_88
    End Enum

    ''' <summary>
    ''' Members take implicit values 0, 1, 2 in declaration order, not the codes in their names, so
    ''' FT_02 is 0 and FT_01 is 1. Inserting or reordering members shifts every later value.
    ''' </summary>
    Public Enum FieldTypeList
        FT_02
        FT_01
        FT_65
        FT_D0
        FT_16
        FT_D1
        FT_D2
        FT_30
        FT_31
        FT_50
        FT_03
        FT_04
        FT_D3
        FT_D4
        FT_D5
        FT_D9
        FT_E0
        FT_E1
        FT_E2
        FT_E3
        FT_E4
        FT_E5
        FT_E6
        FT_F1
        FT_40
        FT_Q0
        FT_Q1
    End Enum

    ''' <summary>
    ''' The separator is held as two hex digits of text, like STX, ETX and ACK below, not as the
    ''' control character itself.
    ''' </summary>
    Public ReadOnly Property FieldSeperator As String
        Get
            FieldSeperator = "1C"
        End Get
    End Property

    'The header of REVENUE message string consists of 8 bytes, and is represented as "REVENUE" in ASCII.
    Public Const IntegrationParty As String = "REVENUE"

    'The header of the sequence consists of a control code, As specified in section 19
    'Control Codes of REVENUE Message Format: STX, ETX and ENQ.

    '=================================================================
    'STX          2 Byte From Terminal To Host And From Host To Terminal Start of Message
    Public Const STX As String = "02"

    'Transaction Code
    'Card Sales
    Public Const TransactionCode_CardSales As String = "20"
    'QR Sales
    Public Const TransactionCode_QRSales As String = "21"


    Public Const TransactionCode_VoidSales As String = "26"
    Public Const TransactionCode_Cancel As String = "96"

    'ETX          2 Byte From Terminal To Host And From Host To Terminal End of Message
    Public Const ETX As String = "03"

    'ACK          2 Byte From Terminal To Host And From Host To Terminal Acknowledge
    Public Const ACK As String = "06"
    '=================================================================

End Module
