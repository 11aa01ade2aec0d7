' Builds a sales request frame as a string of hex digit pairs, one pair per byte. Callers fill the
' four header properties and fields 40 and 77, then read SalesRequestMessage. That property runs
' setLLLL to count the framed bytes, then setLRC to XOR them, so the length and check value match
' the fields at the moment of reading. The frame is STX, the length, a fixed transport header and
' format version, the caller's header values, each field behind its type tag and length code with
' separators, then ETX and the LRC. Every piece, including the separator from
' RevenueTerminalBaseRequest, is plain concatenated text with no escaping.
Imports System.Text

Public Class RevenueTerminalSalesRequest
    ''' <summary>
    ''' Constants are stored as hex digit pairs and appended verbatim. setLLLL counts STX and the
    ''' transport header, while setLRC covers everything after STX through ETX.
    ''' </summary>
    Private Const STX As String = "02"
    ''' <summary>
    ''' Decimal byte count padded to four digits. It is recomputed on every read of
    ''' SalesRequestMessage, so a value set through LLLL is overwritten then.
    ''' </summary>
    Private FLLLL As String
    Private Const TransportHeaderType As String = "3630"
    Private Const TransportDestination As String = "30303030"
    Private Const TransportSource As String = "30303030"
    Private Const FormatVersion As String = "31"
    ''' <summary>
    ''' Header values are sent as given. Each must already be hex digit pairs, or Convert.ToInt64 in
    ''' GenLRC throws a FormatException when it parses them.
    ''' </summary>
    Private FRequestResponseIndicator As String
    Private FTransactionCode As String
    Private FResponseCode As String
    Private FMoreIndicator As String
    ''' <summary>
    ''' Field contents are not padded, and nothing compares them with FieldType_40_Length or
    ''' FieldType_77_Length.
    ''' </summary>
    Private FF40_Amount_Transaction As String
    Private FF77_POS_Transation_ID As String
    Private Const ETX As String = "03"
    Private FLRC As String
    ''' <summary>
    ''' Type tags and length codes are fixed text written ahead of each value and are never derived
    ''' from the value's actual length.
    ''' </summary>
    Private Const FieldType_40 As String = "3430"
    Private Const FieldType_40_Length As String = "0012"
    Private Const FieldType_77 As String = "3737"
    Private Const FieldType_77_Length As String = "0050"

    ''' <summary>
    ''' The order matters because setLRC reads FLLLL, so setLLLL must run first. Reading the
    ''' property again with unchanged fields rebuilds identical output.
    ''' </summary>
    Public ReadOnly Property SalesRequestMessage() As String
        Get
            setLLLL()
            setLRC()
            Dim Str As New StringBuilder
            Str.Append(STX)
            Str.Append(FLLLL)
            Str.Append(TransportHeaderType)
            Str.Append(TransportDestination)
            Str.Append(TransportSource)

            Str.Append(FormatVersion)
            Str.Append(FRequestResponseIndicator)
            Str.Append(FTransactionCode)
            Str.Append(FResponseCode)
            Str.Append(FMoreIndicator)
            Str.Append(RevenueTerminalBaseRequest.FieldSeperator)

            Str.Append(FieldType_40)
            Str.Append(FieldType_40_Length)
            Str.Append(FF40_Amount_Transaction)
            Str.Append(RevenueTerminalBaseRequest.FieldSeperator)

            Str.Append(FieldType_77)
            Str.Append(FieldType_77_Length)
            Str.Append(FF77_POS_Transation_ID)
            Str.Append(RevenueTerminalBaseRequest.FieldSeperator)

            Str.Append(ETX)
            Str.Append(FLRC)
            Return Str.ToString
        End Get
    End Property
    ''' <summary>
    ''' Counts the bytes from STX through the end of the field 77 value, leaving out the trailing
    ''' separator, ETX and LRC. For example, if those parts total 64 hex digits, half is 32 and
    ''' FLLLL becomes "0032". The division yields a fraction for an odd digit count, so every piece
    ''' must be whole hex pairs to keep the count whole.
    ''' </summary>
    Private Sub setLLLL()
        Dim Str As New StringBuilder
        Str.Append(STX)
        Str.Append(TransportHeaderType)
        Str.Append(TransportDestination)
        Str.Append(TransportSource)

        Str.Append(FormatVersion)
        Str.Append(FRequestResponseIndicator)
        Str.Append(FTransactionCode)
        Str.Append(FResponseCode)
        Str.Append(FMoreIndicator)
        Str.Append(RevenueTerminalBaseRequest.FieldSeperator)

        Str.Append(FieldType_40)
        Str.Append(FieldType_40_Length)
        Str.Append(FF40_Amount_Transaction)
        Str.Append(RevenueTerminalBaseRequest.FieldSeperator)

        Str.Append(FieldType_77)
        Str.Append(FieldType_77_Length)
        Str.Append(FF77_POS_Transation_ID)

        FLLLL = (Len(Str.ToString) / 2).ToString.PadLeft(4, "0")

    End Sub

    ''' <summary>
    ''' The XOR input runs from the length digits through ETX and includes the separator after field
    ''' 77, but not STX. The fresh FLLLL is parsed as bytes here too, so "0032" contributes 0x00 and
    ''' 0x32.
    ''' </summary>
    Private Sub setLRC()
        Dim Str As New StringBuilder
        Str.Append(FLLLL)
        Str.Append(TransportHeaderType)
        Str.Append(TransportDestination)
        Str.Append(TransportSource)

        Str.Append(FormatVersion)
        Str.Append(FRequestResponseIndicator)
        Str.Append(FTransactionCode)
        Str.Append(FResponseCode)
        Str.Append(FMoreIndicator)
        Str.Append(RevenueTerminalBaseRequest.FieldSeperator)

        Str.Append(FieldType_40)
        Str.Append(FieldType_40_Length)
        Str.Append(FF40_Amount_Transaction)
        Str.Append(RevenueTerminalBaseRequest.FieldSeperator)

        Str.Append(FieldType_77)
        Str.Append(FieldType_77_Length)
        Str.Append(FF77_POS_Transation_ID)
        Str.Append(RevenueTerminalBaseRequest.FieldSeperator)

        Str.Append(ETX)
        FLRC = GenLRC(Str.ToString)

    End Sub

    ''' <summary>
    ''' XORs every byte of DataDetail, read as hex pairs. The first pass combines bytes 0 and 1, and
    ''' each later pass adds byte idx+1. For example, "123456" gives 12 XOR 34 = 26, then 26 XOR 56
    ''' = 70, returned as "70". The result is uppercase hex padded to two digits, so 0x0A becomes
    ''' "0A".
    ''' </summary>
    Private Function GenLRC(ByVal DataDetail As String) As String
        Dim xLRC, idx As Int64
        For idx = 0 To (DataDetail.Length / 2) - 2
            If idx = 0 Then
                xLRC = Convert.ToInt64(DataDetail.Substring(0, 2), 16) Xor
                Convert.ToInt64(DataDetail.Substring(2, 2), 16)
            Else
                xLRC = xLRC Xor Convert.ToInt64(DataDetail.Substring((idx + 1) * 2, 2), 16)
            End If
        Next
        Return xLRC.ToString("X").PadLeft(2, "0")
    End Function

    ''' <summary>
    ''' Values set through LLLL last only until the next read of SalesRequestMessage, which
    ''' recomputes them.
    ''' </summary>
    Public Property LLLL() As String
        Get
            Return FLLLL
        End Get
        Set(ByVal value As String)
            FLLLL = value
        End Set
    End Property

    Public Property RequestResponseIndicator() As String
        Get
            Return FRequestResponseIndicator
        End Get
        Set(ByVal value As String)
            FRequestResponseIndicator = value
        End Set
    End Property

    Public Property TransactionCode() As String
        Get
            Return FTransactionCode
        End Get
        Set(ByVal value As String)
            FTransactionCode = value
        End Set
    End Property

    Public Property ResponseCode() As String
        Get
            Return FResponseCode
        End Get
        Set(ByVal value As String)
            FResponseCode = value
        End Set
    End Property

    Public Property MoreIndicator() As String
        Get
            Return FMoreIndicator
        End Get
        Set(ByVal value As String)
            FMoreIndicator = value
        End Set
    End Property

    Public Property F40_Amount_Transaction() As String
        Get
            Return FF40_Amount_Transaction
        End Get
        Set(ByVal value As String)
            FF40_Amount_Transaction = value
        End Set
    End Property

    Public Property F77_POS_Transation_ID() As String
        Get
            Return FF77_POS_Transation_ID
        End Get
        Set(ByVal value As String)
            FF77_POS_Transation_ID = value
        End Set
    End Property
    ''' <summary>
    ''' Like LLLL, this is replaced by setLRC each time the message is built.
    ''' </summary>
    Public Property LRC() As String
        Get
            Return FLRC
        End Get
        Set(ByVal value As String)
            FLRC = value
        End Set
    End Property

End Class
