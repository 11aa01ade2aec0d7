''' <summary>
''' Builds the hex-encoded sale request string for a terminal from three values the caller sets: the
''' transaction code, the POS transaction ID and the amount. MessaggeDataBody joins them into a
''' separator-delimited body. SalesRequestMessage wraps that body with fixed source and function
''' codes, a length prefix and an end marker. Both getters rebuild their output on each read, so set
''' the three values first.
''' </summary>
Public Class PineLabsTerminalSalesRequest
    Private Const SourceID As String = "1000"
    Private Const FunctionCode As String = "0997"
    Private FF01TransactionCode As String
    Private FF02_POS_Transaction_ID As String
    Private FF03_Amount_Transaction As String
    Private Const ETX As String = "FF"

    ''' <summary>
    ''' The three values are followed by ten separators in all, so the body always ends with eight
    ''' empty trailing fields. A value left unset adds no text but keeps its separator.
    ''' </summary>
    Public ReadOnly Property MessaggeDataBody As String
        Get
            Dim str As New Text.StringBuilder
            str.Append(FF01TransactionCode)
            str.Append(PineLabsTerminalBaseRequest.FieldSeperator)
            str.Append(FF02_POS_Transaction_ID)
            str.Append(PineLabsTerminalBaseRequest.FieldSeperator)
            str.Append(FF03_Amount_Transaction)
            str.Append(PineLabsTerminalBaseRequest.FieldSeperator)
            str.Append(PineLabsTerminalBaseRequest.FieldSeperator)
            str.Append(PineLabsTerminalBaseRequest.FieldSeperator)
            str.Append(PineLabsTerminalBaseRequest.FieldSeperator)
            str.Append(PineLabsTerminalBaseRequest.FieldSeperator)
            str.Append(PineLabsTerminalBaseRequest.FieldSeperator)
            str.Append(PineLabsTerminalBaseRequest.FieldSeperator)
            str.Append(PineLabsTerminalBaseRequest.FieldSeperator)
            Return str.ToString
        End Get
    End Property

    Public ReadOnly Property SalesRequestMessage As String
        Get
            Dim str As New Text.StringBuilder
            str.Append(SourceID)
            str.Append(FunctionCode)
            ' The length counts body characters, not hex digits. For example, a 26-character body
            ' gives Hex(26) = "1A", which is padded to "001A". PadLeft never trims, so a body
            ' longer than FFFF characters would give more than four digits.
            str.Append(Hex(MessaggeDataBody.Length).PadLeft(4, "0"c))
            ' Each ASCII byte becomes two hex digits and the dashes are removed, so this part is
            ' twice the body length. Characters outside ASCII are encoded as "?".
            str.Append(BitConverter.ToString(System.Text.Encoding.ASCII.GetBytes(MessaggeDataBody)).Replace("-", ""))
            str.Append(ETX)
            Return str.ToString
        End Get
    End Property

    Public Property TransactionCode As String
        Get
            Return FF01TransactionCode
        End Get
        Set(value As String)
            FF01TransactionCode = value
        End Set
    End Property

    Public Property F02_POS_Transaction_ID As String
        Get
            Return FF02_POS_Transaction_ID
        End Get
        Set(value As String)
            FF02_POS_Transaction_ID = value
        End Set
    End Property

    Public Property F03_Amount_Transaction As String
        Get
            Return FF03_Amount_Transaction
        End Get
        Set(value As String)
            FF03_Amount_Transaction = value
        End Set
    End Property


End Class
