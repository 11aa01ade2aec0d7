' Builds a void-sale request frame as a string of hex digit pairs, one pair per byte. It uses the
' same header layout and the same length and LRC rules as RevenueTerminalSalesRequest, but carries
' a single field D9 holding the STAN value. Callers set the four header values and STAN, then read
' VoidSalesRequestMessage. That property recomputes LLLL, then the LRC over the new LLLL, and
' concatenates a frame ending in ETX and LRC.
Imports System.Text

Public Class RevenueTerminalVoidSalesRequest
    Private Const STX As String = "02"
    ''' <summary>
    ''' Recomputed on every read of VoidSalesRequestMessage, so a value set through LLLL does not
    ''' survive into the frame.
    ''' </summary>
    Private FLLLL As String
    Private Const TransportHeaderType As String = "3630"
    Private Const TransportDestination As String = "30303030"
    Private Const TransportSource As String = "30303030"
    Private Const FormatVersion As String = "31"
    Private FRequestResponseIndicator As String
    Private FTransactionCode As String
    Private FResponseCode As String
    Private FMoreIndicator As String
    ''' <summary>
    ''' Sent verbatim after the D9 tag and length code. Nothing pads it or checks it against
    ''' FieldType_D9_Length, and non-hex characters make GenLRC throw a FormatException.
    ''' </summary>
    Private FSTAN As String
    Private Const ETX As String = "03"
    Private FLRC As String
    ''' <summary>
    ''' The tag and length code are fixed hex text, written unchanged ahead of STAN.
    ''' </summary>
    Private Const FieldType_D9 As String = "4439"
    Private Const FieldType_D9_Length As String = "0006"

    ''' <summary>
    ''' setLLLL runs before setLRC because the LRC input starts with FLLLL.
    ''' </summary>
    Public ReadOnly Property VoidSalesRequestMessage() As String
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

            Str.Append(FieldType_D9)
            Str.Append(FieldType_D9_Length)
            Str.Append(FSTAN)
            Str.Append(RevenueTerminalBaseRequest.FieldSeperator)

            Str.Append(ETX)
            Str.Append(FLRC)
            Return Str.ToString
        End Get
    End Property
    ''' <summary>
    ''' Counts the bytes from STX through the end of STAN, without the trailing separator, ETX or
    ''' LRC. For example, 60 hex digits give 30, stored as "0030". Odd digit counts give a
    ''' fractional half, so every piece must be whole hex pairs.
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

        Str.Append(FieldType_D9)
        Str.Append(FieldType_D9_Length)
        Str.Append(FSTAN)

        FLLLL = (Len(Str.ToString) / 2).ToString.PadLeft(4, "0")

    End Sub

    ''' <summary>
    ''' Covers the length digits through ETX, including the separator after STAN but not STX. With
    ''' FLLLL set to "0030", the first two bytes XORed are 0x00 and 0x30.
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

        Str.Append(FieldType_D9)
        Str.Append(FieldType_D9_Length)
        Str.Append(FSTAN)
        Str.Append(RevenueTerminalBaseRequest.FieldSeperator)

        Str.Append(ETX)
        FLRC = GenLRC(Str.ToString)
    End Sub

    ''' <summary>
    ''' XOR of every hex pair in DataDetail: bytes 0 and 1 on the first pass, then byte idx+1 on
    ''' each later pass. For example, "0A0B0C" gives 0A XOR 0B = 01, then 01 XOR 0C = 0D, returned
    ''' as "0D". A byte XOR never exceeds FF, so the padded result is always two uppercase digits.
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

    Public Property STAN() As String
        Get
            Return FSTAN
        End Get
        Set(ByVal value As String)
            FSTAN = value
        End Set
    End Property

    ''' <summary>
    ''' Overwritten by setLRC on the next build, just like LLLL.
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
