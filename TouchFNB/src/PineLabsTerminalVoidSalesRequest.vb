' Builds the text of a terminal request message. Callers set the transaction code, POS transaction
' ID, amount and invoice number through the properties, then read VoidSalesRequestMessage. That
' property rebuilds the body from MessaggeDataBody on every read and wraps it in a fixed header, a
' hex length and an end marker.
Imports System.Text

Public Class PineLabsTerminalVoidSalesRequest

    ''' <summary>
    ''' SourceID and FunctionCode open every message and ETX closes it; all three are appended as
    ''' these literal characters, not hex-encoded.
    ''' </summary>
    Private Const SourceID As String = "1000"
    Private Const FunctionCode As String = "0997"
    Private Const ETX As String = "FF"

    Private FF01TransactionCode As String
    Private FF02_POS_Transaction_ID As String
    Private FF03_Amount_Transaction As String
    Private FF07_InvoiceNo_VoidUse As String

    Public bIsVoidSalesRequest As Boolean = False

    Public ReadOnly Property MessaggeDataBody() As String
        Get
            ' Fields go in a fixed order with separators between them; an unset field appends
            ' nothing and leaves an empty slot between separators.
            Dim s As New StringBuilder
            s.Append(FF01TransactionCode)
            s.Append(PineLabsTerminalBaseRequest.FieldSeperator)
            s.Append(FF02_POS_Transaction_ID)
            s.Append(PineLabsTerminalBaseRequest.FieldSeperator)
            s.Append(FF03_Amount_Transaction)
            s.Append(PineLabsTerminalBaseRequest.FieldSeperator)
            s.Append(PineLabsTerminalBaseRequest.FieldSeperator)
            s.Append(PineLabsTerminalBaseRequest.FieldSeperator)
            s.Append(PineLabsTerminalBaseRequest.FieldSeperator)
            ' Code "4006" puts the invoice number in the seventh slot in place of a separator, and
            ' "5121" puts it after the tenth; any other code sends no invoice number.
            If FF01TransactionCode = "4006" Then
                s.Append(FF07_InvoiceNo_VoidUse)
            Else
                s.Append(PineLabsTerminalBaseRequest.FieldSeperator)    'field 7
            End If
            s.Append(PineLabsTerminalBaseRequest.FieldSeperator)    'field 8
            s.Append(PineLabsTerminalBaseRequest.FieldSeperator)    'field 9
            s.Append(PineLabsTerminalBaseRequest.FieldSeperator)    'field 10
            If FF01TransactionCode = "5121" Then
                s.Append(FF07_InvoiceNo_VoidUse)
            Else
                s.Append(PineLabsTerminalBaseRequest.FieldSeperator)
            End If
            Return s.ToString

        End Get
    End Property

    Public ReadOnly Property VoidSalesRequestMessage As String
        Get
            Dim p As New StringBuilder
            p.Append(SourceID)
            p.Append(FunctionCode)
            ' The length is the body's character count, not its hex length: a 20-character body
            ' gives "0014", followed by 40 hex digits.
            p.Append(Hex(MessaggeDataBody.Length).PadLeft(4, "0"c))
            ' Each ASCII byte becomes an uppercase hex pair once BitConverter's dashes are
            ' removed; characters outside ASCII are sent as '?'.
            p.Append(BitConverter.ToString(System.Text.Encoding.ASCII.GetBytes(MessaggeDataBody)).Replace("-", ""))
            p.Append(ETX)
            Return p.ToString
        End Get
    End Property

    'Change this one base on different request code
    Public Property TransactionCode As String
        Get
            Return FF01TransactionCode
        End Get
        Set(ByVal value As String)
            FF01TransactionCode = value
        End Set
    End Property

    Public Property F02_POS_Transaction_ID As String
        Get
            Return FF02_POS_Transaction_ID
        End Get
        Set(ByVal value As String)
            FF02_POS_Transaction_ID = value
        End Set
    End Property

    Public Property F03_Amount_Transaction As String
        Get
            Return FF03_Amount_Transaction
        End Get
        Set(ByVal value As String)
            FF03_Amount_Transaction = value
        End Set
    End Property

    Public Property F07_InvoiceNo_VoidUse As String
        Get
            Return FF07_InvoiceNo_VoidUse
        End Get
        Set(ByVal value As String)
            FF07_InvoiceNo_VoidUse = value
        End Set
    End Property

End Class
