''' <summary>
''' A QR sale on the Pine Labs terminal: as PineLabsTerminalSalesRequest, with the acquirer host
''' (DuitNow or the wallet host) in field 4.
''' </summary>
Public Class PineLabsTerminalQRSalesRequest
    Private Const SourceID As String = "1000"
    Private Const FunctionCode As String = "0997"
    Private Const ETX As String = "FF"

    Public Property TransactionCode As String
    Public Property F02_POS_Transaction_ID As String
    Public Property F03_Amount_Transaction As String
    Public Property F04_ACQUIRER_HOST_ID As String
    Public Property bIsDuitNowRequest As Boolean

    Public ReadOnly Property MessaggeDataBody As String
        Get
            Dim sep As String = PineLabsTerminalBaseRequest.FieldSeperator
            Return String.Join(sep, {TransactionCode, F02_POS_Transaction_ID, F03_Amount_Transaction, F04_ACQUIRER_HOST_ID}) & New String(sep(0), 7)
        End Get
    End Property

    Public ReadOnly Property SalesRequestMessage As String
        Get
            Return SourceID & FunctionCode & Hex(MessaggeDataBody.Length).PadLeft(4, "0"c) &
                BitConverter.ToString(System.Text.Encoding.ASCII.GetBytes(MessaggeDataBody)).Replace("-", "") & ETX
        End Get
    End Property
End Class
