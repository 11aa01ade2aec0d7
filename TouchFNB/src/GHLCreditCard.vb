' Builds request packets for a card payment terminal and parses its replies, holding each request
' and response field in a private field behind a public property. A caller fills the Req
' properties (command type, amount, invoice, cashier and the rest, plus ReqSTX and ReqETX), calls
' GenerateRequestPacket, and then reads ReqRequestPacket. The value of
' DefaultSetting.sGHLLinkToBank decides which of the two packet layouts is built. Replies take the
' reverse path: the caller stores the reply as hex text in ResResponseRaw and calls
' GenerateMaybankResponsePacket or GenerateCIMBResponsePacket, which fill the Res properties.
' Helper functions convert between plain text, hex text and bytes, and compute the CRC and XOR
' check digits.
Imports System.Text

Public Class GHLCreditCard
    'Parameters for CRC16
    Private compCRC As New CRCTool

    'Transaction Request Parameter
    Private FReqCommandType As String = String.Empty

    'Request Packet Format
    Private FReqSTX As String = String.Empty
    Private FReqSequenceNumber As String = String.Empty
    Private FReqSourceID As String = String.Empty
    Private FReqDestinationID As String = String.Empty
    Private FReqCommandID As String = String.Empty
    Private FReqDataLength As Integer = 0
    Private FReqTransactionAmount As Double = 0.00
    Private FReqInvoiceNumber As String = String.Empty
    Private FReqLengthOfCashierInfo As Integer = 0
    Private FReqCashierID As String = String.Empty
    Private FReqLengthOfECRInfo As Integer = 0
    Private FReqECRInfo As String = String.Empty
    Private FReqLengthOfVoucherInfo As Integer = 0
    Private FReqVoucherInfo As String = String.Empty
    Private FReqPaymentType As String = String.Empty
    Private FReqLengthOfOtherDetails As Integer = 0
    Private FReqOtherDetails As String = String.Empty
    Private FReqCRC As String = String.Empty
    Private FReqETX As String = String.Empty
    ''' <summary>
    ''' Holds the hex-and-digit string that DoCRC16 runs over, as built by ReqGetCRCInput.
    ''' </summary>
    Private FReqCRC_INPUT As String = String.Empty
    Private FReqRequestPacket As String = String.Empty

    'Response Packet Format
    Private FResSTX As String = String.Empty
    Private FResSequenceNumber As String = String.Empty
    Private FResSourceID As String = String.Empty
    Private FResDestinationID As String = String.Empty
    Private FResCommandID As String = String.Empty
    Private FResDataLength As Integer = 0
    Private FResStatusCode As String = String.Empty
    Private FResTerminalID As String = String.Empty
    Private FResMerchantID As String = String.Empty
    Private FResTransactionDateTime As Date
    Private FResTransactionAmount As Double = 0.00
    Private FResPANLength As Integer = 0
    Private FResCardPAN As String = String.Empty
    Private FResCardType As String = String.Empty
    Private FResCardHolderLength As Integer = 0
    Private FResCardHolderName As String = String.Empty
    Private FResExpiryDate As String = String.Empty
    Private FResInvoiceNumber As String = String.Empty
    Private FResBatchNumber As String = String.Empty
    Private FResApprovalCode As String = String.Empty
    Private FResRetrievalReferenceNumber As String = String.Empty
    Private FResTCLength As Integer = 0
    Private FResTC As String = String.Empty
    Private FResLengthOfOtherDetails As Integer = 0
    Private FResOtherDetails As String = String.Empty
    Private FResCRC As String = String.Empty
    Private FResETX As String = String.Empty
    ''' <summary>
    ''' The terminal's reply as hex text, two hex digits per character. Both response parsers read
    ''' from this field and from nothing else.
    ''' </summary>
    Private FResResponseRaw As String = String.Empty
    Private FResCRC_Input As String = String.Empty
    Private FResCRC_Computed As String = String.Empty
    Private FResIsCRCMatch As Boolean = False
    Private FResText As String = String.Empty
    Private FResTraceID As String = String.Empty

#Region "  Parameter Request Packet"

    ''' <summary>
    ''' Only the exact, case-sensitive value "Refund" selects the refund codes in either packet
    ''' builder. Any other value, including empty, builds a sale.
    ''' </summary>
    Public Property ReqCommandType As String
        Get
            Return FReqCommandType
        End Get
        Set(value As String)
            FReqCommandType = value
        End Set
    End Property

    ''' <summary>
    ''' Both packet builders prepend this value verbatim and add nothing of their own, so the caller
    ''' must set it to the framing the terminal expects.
    ''' </summary>
    Public Property ReqSTX As String
        Get
            Return FReqSTX
        End Get
        Set(value As String)
            FReqSTX = value
        End Set
    End Property

    Public Property ReqSequenceNumber As String
        Get
            Return FReqSequenceNumber
        End Get
        Set(value As String)
            FReqSequenceNumber = value
        End Set
    End Property

    Public Property ReqSourceID As String
        Get
            Return FReqSourceID
        End Get
        Set(value As String)
            FReqSourceID = value
        End Set
    End Property

    Public Property ReqDestinationID As String
        Get
            Return FReqDestinationID
        End Get
        Set(value As String)
            FReqDestinationID = value
        End Set
    End Property

    Public Property ReqCommandID As String
        Get
            Return FReqCommandID
        End Get
        Set(value As String)
            FReqCommandID = value
        End Set
    End Property

    Public Property ReqDataLength As Integer
        Get
            Return FReqDataLength
        End Get
        Set(value As Integer)
            FReqDataLength = value
        End Set
    End Property

    ''' <summary>
    ''' Given in major units. Every builder multiplies it by 100 and writes it as a 12-digit
    ''' zero-padded whole number, so 12.50 is sent as 000000001250.
    ''' </summary>
    Public Property ReqTransactionAmount As Double
        Get
            Return FReqTransactionAmount
        End Get
        Set(value As Double)
            FReqTransactionAmount = value
        End Set
    End Property

    Public Property ReqInvoiceNumber As String
        Get
            Return FReqInvoiceNumber
        End Get
        Set(value As String)
            FReqInvoiceNumber = value
        End Set
    End Property

    Public Property ReqLengthOfCashierInfo As Integer
        Get
            Return FReqLengthOfCashierInfo
        End Get
        Set(value As Integer)
            FReqLengthOfCashierInfo = value
        End Set
    End Property

    Public Property ReqCashierID As String
        Get
            Return FReqCashierID
        End Get
        Set(value As String)
            FReqCashierID = value
        End Set
    End Property

    Public Property ReqLengthOfECRInfo As Integer
        Get
            Return FReqLengthOfECRInfo
        End Get
        Set(value As Integer)
            FReqLengthOfECRInfo = value
        End Set
    End Property

    Public Property ReqECRInfo As String
        Get
            Return FReqECRInfo
        End Get
        Set(value As String)
            FReqECRInfo = value
        End Set
    End Property

    Public Property ReqLengthOfVoucherInfo As Integer
        Get
            Return FReqLengthOfVoucherInfo
        End Get
        Set(value As Integer)
            FReqLengthOfVoucherInfo = value
        End Set
    End Property

    Public Property ReqVoucherInfo As String
        Get
            Return FReqVoucherInfo
        End Get
        Set(value As String)
            FReqVoucherInfo = value
        End Set
    End Property

    Public Property ReqPaymentType As String
        Get
            Return FReqPaymentType
        End Get
        Set(value As String)
            FReqPaymentType = value
        End Set
    End Property

    Public Property ReqLengthOfOtherDetails As Integer
        Get
            Return FReqLengthOfOtherDetails
        End Get
        Set(value As Integer)
            FReqLengthOfOtherDetails = value
        End Set
    End Property

    Public Property ReqOtherDetails As String
        Get
            Return FReqOtherDetails
        End Get
        Set(value As String)
            FReqOtherDetails = value
        End Set
    End Property

    Public Property ReqCRC As String
        Get
            Return FReqCRC
        End Get
        Set(value As String)
            FReqCRC = value
        End Set
    End Property

    ''' <summary>
    ''' Only ReqGetMayBankRequestPacket appends this value. The CIMB builder ends its data with its
    ''' own fixed end byte instead.
    ''' </summary>
    Public Property ReqETX As String
        Get
            Return FReqETX
        End Get
        Set(value As String)
            FReqETX = value
        End Set
    End Property

    Public Property ReqCRC_INPUT As String
        Get
            Return FReqCRC_INPUT
        End Get
        Set(value As String)
            FReqCRC_INPUT = value
        End Set
    End Property

    ''' <summary>
    ''' Holds the output of GenerateRequestPacket. If the bank setting matches neither branch, it
    ''' keeps whatever value it held before.
    ''' </summary>
    Public Property ReqRequestPacket As String
        Get
            Return FReqRequestPacket
        End Get
        Set(value As String)
            FReqRequestPacket = value
        End Set
    End Property

#End Region

#Region "  Parameter Response Packet"

    Public Property ResSTX As String
        Get
            Return FResSTX
        End Get
        Set(value As String)
            FResSTX = value
        End Set
    End Property

    Public Property ResSequenceNumber As String
        Get
            Return FResSequenceNumber
        End Get
        Set(value As String)
            FResSequenceNumber = value
        End Set
    End Property

    Public Property ResSourceID As String
        Get
            Return FResSourceID
        End Get
        Set(value As String)
            FResSourceID = value
        End Set
    End Property

    Public Property ResDestinationID As String
        Get
            Return FResDestinationID
        End Get
        Set(value As String)
            FResDestinationID = value
        End Set
    End Property

    Public Property ResCommandID As String
        Get
            Return FResCommandID
        End Get
        Set(value As String)
            FResCommandID = value
        End Set
    End Property

    Public Property ResDataLength As Integer
        Get
            Return FResDataLength
        End Get
        Set(value As Integer)
            FResDataLength = value
        End Set
    End Property

    Public Property ResStatusCode As String
        Get
            Return FResStatusCode
        End Get
        Set(value As String)
            FResStatusCode = value
        End Set
    End Property
    Public Property ResText As String
        Get
            Return FResText
        End Get
        Set(value As String)
            FResText = value
        End Set
    End Property

    Public Property ResTerminalID As String
        Get
            Return FResTerminalID
        End Get
        Set(value As String)
            FResTerminalID = value
        End Set
    End Property

    Public Property ResMerchantID As String
        Get
            Return FResMerchantID
        End Get
        Set(value As String)
            FResMerchantID = value
        End Set
    End Property

    Public Property ResTransactionDateTime As Date
        Get
            Return FResTransactionDateTime
        End Get
        Set(value As Date)
            FResTransactionDateTime = value
        End Set
    End Property

    ''' <summary>
    ''' GenerateMaybankResponsePacket fills this from a 12-digit cents field divided by 100. The
    ''' CIMB parser does not set it.
    ''' </summary>
    Public Property ResTransactionAmount As Double
        Get
            Return FResTransactionAmount
        End Get
        Set(value As Double)
            FResTransactionAmount = value
        End Set
    End Property

    Public Property ResPANLength As Integer
        Get
            Return FResPANLength
        End Get
        Set(value As Integer)
            FResPANLength = value
        End Set
    End Property

    Public Property ResCardPAN As String
        Get
            Return FResCardPAN
        End Get
        Set(value As String)
            FResCardPAN = value
        End Set
    End Property

    Public Property ResCardType As String
        Get
            Return FResCardType
        End Get
        Set(value As String)
            FResCardType = value
        End Set
    End Property

    Public Property ResCardHolderLength As Integer
        Get
            Return FResCardHolderLength
        End Get
        Set(value As Integer)
            FResCardHolderLength = value
        End Set
    End Property

    Public Property ResCardHolderName As String
        Get
            Return FResCardHolderName
        End Get
        Set(value As String)
            FResCardHolderName = value
        End Set
    End Property

    Public Property ResExpiryDate As String
        Get
            Return FResExpiryDate
        End Get
        Set(value As String)
            FResExpiryDate = value
        End Set
    End Property

    Public Property ResInvoiceNumber As String
        Get
            Return FResInvoiceNumber
        End Get
        Set(value As String)
            FResInvoiceNumber = value
        End Set
    End Property

    Public Property ResBatchNumber As String
        Get
            Return FResBatchNumber
        End Get
        Set(value As String)
            FResBatchNumber = value
        End Set
    End Property

    Public Property ResApprovalCode As String
        Get
            Return FResApprovalCode
        End Get
        Set(value As String)
            FResApprovalCode = value
        End Set
    End Property

    Public Property ResRetrievalReferenceNumber As String
        Get
            Return FResRetrievalReferenceNumber
        End Get
        Set(value As String)
            FResRetrievalReferenceNumber = value
        End Set
    End Property

    Public Property ResTCLength As Integer
        Get
            Return FResTCLength
        End Get
        Set(value As Integer)
            FResTCLength = value
        End Set
    End Property

    Public Property ResTC As String
        Get
            Return FResTC
        End Get
        Set(value As String)
            FResTC = value
        End Set
    End Property

    Public Property ResLengthOfOtherDetails As Integer
        Get
            Return FResLengthOfOtherDetails
        End Get
        Set(value As Integer)
            FResLengthOfOtherDetails = value
        End Set
    End Property

    Public Property ResOtherDetails As String
        Get
            Return FResOtherDetails
        End Get
        Set(value As String)
            FResOtherDetails = value
        End Set
    End Property

    Public Property ResCRC As String
        Get
            Return FResCRC
        End Get
        Set(value As String)
            FResCRC = value
        End Set
    End Property

    Public Property ResETX As String
        Get
            Return FResETX
        End Get
        Set(value As String)
            FResETX = value
        End Set
    End Property

    ''' <summary>
    ''' Set this before calling either parser. It must be hex text, because both parsers decode it
    ''' in pairs of hex digits.
    ''' </summary>
    Public Property ResResponseRaw As String
        Get
            Return FResResponseRaw
        End Get
        Set(value As String)
            FResResponseRaw = value
        End Set
    End Property

    Public Property ResCRC_Input As String
        Get
            Return FResCRC_Input
        End Get
        Set(value As String)
            FResCRC_Input = value
        End Set
    End Property

    Public Property ResCRC_Computed As String
        Get
            Return FResCRC_Computed
        End Get
        Set(value As String)
            FResCRC_Computed = value
        End Set
    End Property

    Public Property ResIsCRCMatch As Boolean
        Get
            Return FResIsCRCMatch
        End Get
        Set(value As Boolean)
            FResIsCRCMatch = value
        End Set
    End Property

    Public Property ResTraceId As String
        Get
            Return FResTraceID
        End Get
        Set(value As String)
            FResTraceID = value
        End Set
    End Property

#End Region

#Region "  Method"

    'Commong

    Function StrToByteArray(ByVal str As String) As Byte()
        ' ASCIIEncoding turns any character above 127 into '?', so non-ASCII input is not carried
        ' through to the bytes.
        Dim encoding As New System.Text.ASCIIEncoding()
        Return encoding.GetBytes(str)
    End Function

    ''' <summary>
    ''' Writes each byte as two uppercase hex digits. For example, bytes 65 and 66 become "4142", so
    ''' the output is always twice as long as the input.
    ''' </summary>
    Private Function ByteArrayToAnsiString(ByVal arrInput() As Byte) As String
        Dim strOutput As New System.Text.StringBuilder(arrInput.Length)
        For i As Integer = 0 To arrInput.Length - 1
            strOutput.Append(arrInput(i).ToString("X2"))
        Next
        Return strOutput.ToString()
    End Function

    ''' <summary>
    ''' This converts text to its ASCII hex form. The length-prefixed fields (cashier, ECR, voucher
    ''' and other details) are written this way in the CRC input and the data length.
    ''' </summary>
    Private Function StrToAnsiString(ByVal str As String) As String
        Return ByteArrayToAnsiString(StrToByteArray(str))
    End Function

    ''' <summary>
    ''' Asc uses the system ANSI code page, not strict ASCII. The "X2" format already gives
    ''' uppercase, zero-padded pairs, so "A" becomes "41".
    ''' </summary>
    Function StrToHexStr(ByVal text As String) As String
        Dim hexStr As String = String.Empty

        For i As Integer = 0 To text.Length - 1
            hexStr &= Asc(text.Substring(i, 1)).ToString("X2").ToUpper
        Next

        Return hexStr
    End Function

    ''' <summary>
    ''' Reads the input in two-digit steps up to Length-2, so a trailing odd digit is ignored.
    ''' HexToString below does the same work.
    ''' </summary>
    Function HexStrToStr(ByVal hex As String) As String
        Dim sb As New System.Text.StringBuilder(hex.Length \ 2)

        For i As Integer = 0 To hex.Length - 2 Step 2
            sb.Append(Chr(Convert.ToByte(hex.Substring(i, 2), 16)))
        Next

        Return sb.ToString()
    End Function


    Function HexStrToByteArray(ByVal hex As String) As Byte()
        Dim HexLen As Integer = hex.Length
        Dim Hexes(HexLen / 2 - 1) As Byte

        For I As Integer = 0 To HexLen - 1 Step 2
            Hexes(I / 2) = Convert.ToByte(hex.Substring(I, 2), 16)
        Next

        Return Hexes
    End Function

    ''' <summary>
    ''' The loop copies the hex text pair by pair. When the length is odd, only the last lone digit
    ''' gets a leading zero, so "ABC" becomes "AB0C" before it is turned into bytes.
    ''' </summary>
    Private Function DoCRC16(ByVal strCommand As String) As String
        Dim sb As New StringBuilder
        Dim i As Integer = 0
        Dim j As Integer
        Dim b() As Byte

        For i = 0 To strCommand.Length - 1 Step 2
            If strCommand.Length Mod 2 = 0 Then
                sb.Append(strCommand.Substring(i, 2))
            Else
                If i - strCommand.Length = -1 Then
                    'pad then start
                    sb.Append(strCommand.Substring(i, 1).PadLeft(2, "0"))
                Else
                    sb.Append(strCommand.Substring(i, 2))
                End If
            End If
        Next

        j = 0
        ' HexEncoding.GetBytes receives the even-length hex string. j is passed in, reset to 0
        ' beforehand.
        b = HexEncoding.GetBytes(sb.ToString(), j)

        Dim crcvalueu16 As UInt16
        compCRC.Init(CRCTool.CRCCode.CRC16)
        crcvalueu16 = compCRC.crctablefast(b)
        ' Formatting with "X2" gives as few as two digits, so PadLeft fixes the CRC at four. For
        ' example, 0x1A becomes "001A".
        DoCRC16 = crcvalueu16.ToString("X2").PadLeft(4, "0")
    End Function

    ''' <summary>
    ''' Parses a reply by fixed character offsets, counted after the leading frame character is
    ''' dropped. The reply must therefore be long enough to reach offset 77, or Substring throws,
    ''' and no exception is caught here.
    ''' </summary>
    Public Sub GenerateMaybankResponsePacket()
        Dim strRes As String = String.Empty
        Dim intLength As Integer = 0

        ' Trim runs on the decoded text before the first character is removed, so only leading and
        ' trailing whitespace is stripped and the frame character itself stays until the next
        ' line.
        strRes = HexStringToString(ResResponseRaw).Trim()
        strRes = strRes.Remove(0, 1) 'remove STX

        ResCommandID = strRes.Substring(0, 3)
        ResStatusCode = strRes.Substring(3, 2)
        ' The two-digit PAN length controls how much of the PAN field is read. The field after it
        ' still starts at fixed offset 27, which leaves 20 characters (offsets 7 to 26) for the
        ' PAN.
        ResPANLength = Convert.ToInt16(strRes.Substring(5, 2))
        ResCardPAN = strRes.Substring(7, ResPANLength)
        ResExpiryDate = strRes.Substring(27, 4)
        ResCardType = strRes.Substring(31, 2)
        ResApprovalCode = strRes.Substring(33, 8)
        ' Twelve digits in cents are divided by 100. For example, "000000001250" gives 12.5.
        ' Offsets 53 to 64 are skipped.
        ResTransactionAmount = (Convert.ToDouble(strRes.Substring(41, 12)) / 100)
        ResBatchNumber = strRes.Substring(65, 6)
        ResInvoiceNumber = strRes.Substring(71, 6)
    End Sub

    ''' <summary>
    ''' Reads the error code and reply message from fixed hex offsets. Only when the code is "00"
    ''' does it scan the hex text for field separators and route each tagged field to a Res
    ''' property. Any exception clears those properties and shows the raw hex in a message box.
    ''' </summary>
    Public Sub GenerateCIMBResponsePacket()
        Try
            Dim strRes As String = String.Empty
            Dim intLength As Integer = 0
            Dim sError_Code As String = ""
            Dim sError_Msg As String = ""

            ' Hex characters 34 to 37 decode to a two-character error code. Hex characters 50 to
            ' 129 decode to a 40-character message, so the raw reply must hold at least 130 hex
            ' digits even on success.
            sError_Code = HexStringToString(ResResponseRaw.Substring(34, 4)) 'error _code
            sError_Msg = HexStringToString(ResResponseRaw.Substring(50, 80)) 'msg_reply

            If sError_Code = "00" Then
                strRes = HexStringToString(ResResponseRaw)
                ResStatusCode = "00"

                Dim FS As Boolean
                Dim sCode As String
                Dim sData As String
                Dim iLen As Integer

                'loop start from FS to find the fiel separator
                For r As Integer = 0 To ResResponseRaw.Length - 1
                    ' A separator needs at least 10 hex digits after its position: 2 for the
                    ' separator, 4 for the code and 4 for the length. Scanning stops once fewer
                    ' remain.
                    If ResResponseRaw.Length - r < 10 Then
                        Exit For
                    End If

                    ' The scan moves one hex digit at a time, not one byte at a time. Any '1'
                    ' directly followed by 'C' is taken as a separator, wherever it falls.
                    If ResResponseRaw(r) = "1" Then
                        If ResResponseRaw(r + 1) = "C" Then
                            sCode = HexStringToString(ResResponseRaw.Substring(r + 2, 4)) ' Normal Data
                            ' The four length digits are read as a decimal number by implicit
                            ' string-to-Integer conversion. For example, "0005" means 5
                            ' characters, so the next 10 hex digits are decoded as the data.
                            iLen = ResResponseRaw.Substring(r + 6, 4) 'Len
                            sData = HexStringToString(ResResponseRaw.Substring(r + 10, iLen * 2)) ' Data

                            FS = True
                        Else
                            sCode = ""
                            sData = ""
                            iLen = 0
                            FS = False
                        End If
                        'get data
                        If FS = True Then
                            ' Codes not listed here are read and then dropped. A later field with
                            ' the same code overwrites the earlier one.
                            Select Case sCode
                                Case "02"
                                    ResText = sData
                                Case "01"
                                    ResApprovalCode = sData
                                Case "65"
                                    ResTraceId = sData
                                Case "16"
                                    ResTerminalID = sData
                                Case "D1"
                                    ResMerchantID = sData
                                Case "D2"
                                    ResCardType = sData
                                Case "30"
                                    ResCardPAN = sData
                                Case "31"
                                    ResExpiryDate = sData
                                Case "50"
                                    ResBatchNumber = sData
                                Case "D3"
                                    ResRetrievalReferenceNumber = sData
                                Case "D5"
                                    ResCardHolderName = sData
                            End Select
                        End If
                    Else
                        FS = False
                    End If
                Next
            Else
                ' On a non-"00" code, the status gets the "CIMB " prefix so it cannot be mistaken
                ' for a success value, and the message is trimmed of padding.
                ResStatusCode = "CIMB " + sError_Code
                ResText = Trim(sError_Msg)
            End If

        Catch ex As Exception
            ResStatusCode = String.Empty
            ResText = String.Empty
            ResApprovalCode = String.Empty
            ResTraceId = String.Empty
            ResTerminalID = String.Empty
            ResMerchantID = String.Empty
            ResCardType = String.Empty
            ResCardPAN = String.Empty
            ResExpiryDate = String.Empty
            ResBatchNumber = String.Empty
            ResRetrievalReferenceNumber = String.Empty
            ResCardHolderName = String.Empty
            MsgBox(ResResponseRaw)
        End Try
    End Sub

    ''' <summary>
    ''' Counts the body bytes: the length, in hex characters, of the same body that ReqGetCRCInput
    ''' writes after its header, halved and rounded up. For example, amount 12.50, invoice "123",
    ''' cashier "AB", empty ECR, voucher and other details, and payment type "01" gives
    ''' 12+6+2+4+2+4+2+4 = 36 characters, which is 18.
    ''' </summary>
    Private Function ReqComputeDataLength() As Integer
        Dim intLength As Integer = 0
        Dim strLen As String = String.Empty
        Dim sbData As New StringBuilder

        ' Removing commas and dots keeps the digits only, whatever the culture's number format.
        ' The result is zero-padded to 12.
        sbData.Append((ReqTransactionAmount * 100).ToString.Replace(",", "").Replace(".", "").PadLeft(12, "0")) 'transaction amounr
        sbData.Append(ReqInvoiceNumber.ToString.PadLeft(6, "0")) 'invoice number
        sbData.Append(ReqLengthOfCashierInfo.ToString.PadLeft(2, "0")) 'Length of cashier Info
        sbData.Append(StrToAnsiString(ReqCashierID)) 'Cashier ID
        sbData.Append(ReqLengthOfECRInfo.ToString.PadLeft(2, "0")) 'Length of ECR Info
        sbData.Append(StrToAnsiString(ReqECRInfo)) 'ECR Computer name 
        sbData.Append(ReqLengthOfVoucherInfo.ToString.PadLeft(4, "0")) 'Length of voucher info
        ' The voucher and other-details text is added only when its length is above zero, while
        ' the length prefix is always written, so "0000" alone stands for an absent field.
        If ReqLengthOfVoucherInfo > 0 Then
            sbData.Append(StrToAnsiString(ReqVoucherInfo)) 'voucher
        End If
        sbData.Append(ReqPaymentType) 'Payment type
        sbData.Append(ReqLengthOfOtherDetails.ToString.PadLeft(4, "0")) 'Length of other details
        If ReqLengthOfOtherDetails > 0 Then
            sbData.Append(StrToAnsiString(ReqOtherDetails)) 'other details
        End If

        ' Any change to the fields here must also be made in ReqGetCRCInput, or the data length
        ' will no longer describe the CRC body.
        ReqComputeDataLength = Math.Ceiling(sbData.Length / 2)
    End Function

    ''' <summary>
    ''' Builds the string the CRC is computed over. It is the four header fields, then ReqDataLength
    ''' as four decimal digits, then the same body as ReqComputeDataLength, in the same order.
    ''' ReqDataLength must be set first.
    ''' </summary>
    Private Function ReqGetCRCInput() As String
        Dim intLength As Integer = 0
        Dim strLen As String = String.Empty
        Dim sbCRCInput As New StringBuilder

        sbCRCInput.Append(ReqSequenceNumber) 'sequence Number
        sbCRCInput.Append(ReqSourceID) 'source
        sbCRCInput.Append(ReqDestinationID) 'Destination
        sbCRCInput.Append(ReqCommandID) 'Command ID
        sbCRCInput.Append(ReqDataLength.ToString.PadLeft(4, "0")) 'Data Length
        sbCRCInput.Append((ReqTransactionAmount * 100).ToString.Replace(",", "").Replace(".", "").PadLeft(12, "0")) 'transaction amounr
        sbCRCInput.Append(ReqInvoiceNumber.ToString.PadLeft(6, "0")) 'invoice number
        sbCRCInput.Append(ReqLengthOfCashierInfo.ToString.PadLeft(2, "0")) 'Length of cashier Info
        sbCRCInput.Append(StrToAnsiString(ReqCashierID)) 'Cashier ID
        sbCRCInput.Append(ReqLengthOfECRInfo.ToString.PadLeft(2, "0")) 'Length of ECR Info
        sbCRCInput.Append(StrToAnsiString(ReqECRInfo)) 'ECR Computer name 
        sbCRCInput.Append(ReqLengthOfVoucherInfo.ToString.PadLeft(4, "0")) 'Length of voucher info
        If ReqLengthOfVoucherInfo > 0 Then
            sbCRCInput.Append(StrToAnsiString(ReqVoucherInfo)) 'voucher
        End If
        sbCRCInput.Append(ReqPaymentType) 'Payment type
        sbCRCInput.Append(ReqLengthOfOtherDetails.ToString.PadLeft(4, "0")) 'Length of other details
        If ReqLengthOfOtherDetails > 0 Then
            sbCRCInput.Append(StrToAnsiString(ReqOtherDetails)) 'other details
        End If

        ReqGetCRCInput = sbCRCInput.ToString
    End Function

    ''' <summary>
    ''' Builds the packet as ReqSTX, the hex of the plain data string, a 16-digit XOR check digit
    ''' and ReqETX. The data is command ID (3), amount (12), invoice (6) and cashier (4), 25
    ''' characters in all.
    ''' </summary>
    Private Function ReqGetMayBankRequestPacket() As String 
        Dim intLength As Integer = 0
        Dim strLen As String = String.Empty
        Dim sbPacket As New StringBuilder
        Dim sbData As New StringBuilder

        If ReqCommandType = "Refund" Then
            'refund
            ReqCommandID = "026" 'Refund
        Else
            'sales
            ReqCommandID = "020" 'sales
        End If

        sbPacket.Append(ReqSTX)
        sbData.Append(ReqCommandID) 'Command ID
        sbData.Append((ReqTransactionAmount * 100).ToString.Replace(",", "").Replace(".", "").PadLeft(12, "0")) 'transaction amounr
        sbData.Append(ReqInvoiceNumber.ToString.PadLeft(6, "0")) 'invoice number
        Dim sCashier As String
        sCashier = ReqCashierID
        ' Forces the cashier field to exactly four characters. "ABCDEF" is cut to "ABCD" and "AB"
        ' is left-padded with spaces to "  AB", so the data stays 25 characters long.
        If sCashier.Length > 4 Then
            sCashier = ReqCashierID.Substring(0, 4)
        Else
            sCashier = ReqCashierID.PadLeft(4, " ")
        End If
        sbData.Append(sCashier) 'Cashier ID

        sbPacket.Append(StrToHexStr(sbData.ToString))
        ' The check digit is computed over the plain data. GetMayBankCheckDigit does its own hex
        ' conversion.
        sbPacket.Append(GetMayBankCheckDigit(sbData.ToString))
        sbPacket.Append(ReqETX)

        ReqGetMayBankRequestPacket = sbPacket.ToString
    End Function

    ''' <summary>
    ''' Builds the packet from fixed hex-pair fields plus the amount. Only the transaction code
    ''' changes with ReqCommandType. The check digit covers everything from the block size through
    ''' the end byte, and ReqSTX is placed in front of the data, outside the check.
    ''' </summary>
    Private Function ReqGeTCIMBBankRequestPacket() As String
        Dim sSTX As String = ""
        Dim sBlock_Size As String = ""
        Dim sHost_ID As String = ""
        Dim sCustom_Terminal_ID As String = ""
        Dim sCustom_Batch_No As String = ""
        Dim sMerchant_ID As String = ""
        Dim sTransaction_Type As String = ""
        Dim sTransaction_Code As String = ""
        Dim sCurrency_Code As String = ""
        Dim sSeparator1 As String = ""
        Dim sData_Code As String = ""
        Dim sData_Length As String = ""
        Dim sData_Amount As String = ""
        Dim sData_Value As String = ""
        Dim sSeparator2 As String = ""
        Dim sETX As String = ""
        Dim sData As New StringBuilder

        sSTX = "02"
        sBlock_Size = "0035"
        sHost_ID = "3630"
        sCustom_Terminal_ID = "30303030"
        sCustom_Batch_No = "30303030"
        sMerchant_ID = "31"
        sTransaction_Type = "30"

        If ReqCommandType = "Refund" Then
            sTransaction_Code = "3237"
        Else
            sTransaction_Code = "3230"
        End If

        sCurrency_Code = "3030"
        sSeparator1 = "30"
        sData_Code = "1C"
        sData_Length = "3430"
        sData_Amount = "0012"
        ' The 12-digit cents amount is hex-encoded here, so it adds 24 hex digits to the data.
        sData_Value = StringToHexString((ReqTransactionAmount * 100).ToString.Replace(",", "").Replace(".", "").PadLeft(12, "0"))
        sSeparator2 = "1C"
        sETX = "03"

        sData.Append(sBlock_Size)
        sData.Append(sHost_ID)
        sData.Append(sCustom_Terminal_ID)
        sData.Append(sCustom_Batch_No)
        sData.Append(sMerchant_ID)
        sData.Append(sTransaction_Type)
        sData.Append(sTransaction_Code)
        sData.Append(sCurrency_Code)
        sData.Append(sSeparator1)
        sData.Append(sData_Code)
        sData.Append(sData_Length)
        sData.Append(sData_Amount)
        sData.Append(sData_Value)
        sData.Append(sSeparator2)
        sData.Append(sETX)

        Dim sChkDigit As String = ""
        ' Computed before ReqSTX is added, so the leading frame value is not part of the XOR.
        sChkDigit = GetCIMBBankCheckDigit(sData.ToString)

        Dim sBuild As New StringBuilder
        sBuild.Append(ReqSTX)
        sBuild.Append(sData.ToString)
        sBuild.Append(sChkDigit)

        ReqGeTCIMBBankRequestPacket = sBuild.ToString
    End Function

    ''' <summary>
    ''' Hex-encodes the data, appends 14 F digits, and XORs the first 64 hex digits as four 16-digit
    ''' blocks. The input must therefore give at least 50 hex digits, which the 25-character data
    ''' from ReqGetMayBankRequestPacket gives exactly. Characters past the 64th digit are not used.
    ''' </summary>
    Private Function GetMayBankCheckDigit(ByVal DataDetail As String) As String
        Dim AddMask As String = StringToHexString(DataDetail) & "FFFFFFFFFFFFFF"
        Dim BlockByte1 As String = String.Empty
        Dim BlockByte2 As String = String.Empty
        Dim BlockByte3 As String = String.Empty
        Dim BlockByte4 As String = String.Empty
        Dim ConvertHex1 As Long
        Dim ConvertHex2 As Long
        Dim ConvertHex3 As Long
        Dim ConvertHex4 As Long
        Dim XorNum1 As Long
        Dim XorNum2 As Long
        Dim XorNum3 As Long
        GetMayBankCheckDigit = ""

        For ctr1 As Integer = 0 To 15
            BlockByte1 &= AddMask(ctr1)
        Next
        For ctr2 As Integer = 16 To 31
            BlockByte2 &= AddMask(ctr2)
        Next
        For ctr3 As Integer = 32 To 47
            BlockByte3 &= AddMask(ctr3)
        Next
        For ctr4 As Integer = 48 To 63
            BlockByte4 &= AddMask(ctr4)
        Next

        ' A 16-digit block with its top bit set parses as a negative Int64. XOR works on the raw
        ' bits either way, and the "X" format prints all 16 digits for negative values.
        ConvertHex1 = Convert.ToInt64(BlockByte1, 16)
        ConvertHex2 = Convert.ToInt64(BlockByte2, 16)
        ConvertHex3 = Convert.ToInt64(BlockByte3, 16)
        ConvertHex4 = Convert.ToInt64(BlockByte4, 16)
        XorNum1 = ConvertHex1 Xor ConvertHex2
        XorNum2 = XorNum1 Xor ConvertHex3
        XorNum3 = XorNum2 Xor ConvertHex4

        ' Zero-padded to 16 digits, so small XOR results still fill the fixed check field.
        GetMayBankCheckDigit = XorNum3.ToString("X").PadLeft(16, "0")

    End Function

    ''' <summary>
    ''' XORs every byte of a hex string into one byte. For example, "0102" gives 01 XOR 02 = 03,
    ''' returned as "03". With a single byte the loop does not run and the result is "00".
    ''' </summary>
    Private Function GetCIMBBankCheckDigit(ByVal DataDetail As String) As String
        Dim Convert1 As Long
        For C As Integer = 0 To (DataDetail.Length / 2) - 2
            If C = 0 Then
                ' The first pass XORs bytes 0 and 1. Each later pass C adds byte C+1, so the
                ' loop's upper bound of byte count minus 2 reaches the last byte.
                Convert1 = Convert.ToInt64(DataDetail.Substring(0, 2), 16) Xor Convert.ToInt64(DataDetail.Substring(2, 2), 16)
            Else
                Convert1 = Convert1 Xor Convert.ToInt64(DataDetail.Substring((C + 1) * 2, 2), 16)
            End If
        Next

        GetCIMBBankCheckDigit = Convert1.ToString("X").PadLeft(2, "0")
    End Function

    ''' <summary>
    ''' Unlike StrToHexStr, Hex does not zero-pad, so a character code below 16 gives a single
    ''' digit. For example, a tab gives "9", which shifts every pair after it.
    ''' </summary>
    Function StringToHexString(ByVal text As String) As String
        Dim I As Integer
        Dim Ret As String

        Ret = ""
        Dim charArray = text.ToCharArray()

        For I = 0 To Len(text) - 1
            Ret = Ret & Hex(Asc(charArray(I)))
        Next I

        StringToHexString = Ret
    End Function

    ''' <summary>
    ''' Reads pairs of hex digits as bytes and decodes them as ASCII. An odd-length input throws
    ''' when index+1 runs past the end.
    ''' </summary>
    Function HexStringToString(ByVal text As String) As String
        Dim rawByte As New List(Of Byte)

        For index = 0 To text.Length - 1 Step 2
            rawByte.Add(Convert.ToInt32(text(index) & text(index + 1), 16))
        Next

        HexStringToString = System.Text.Encoding.ASCII.GetString(rawByte.ToArray)
    End Function

    Public Function HexToString(ByVal hex As String) As String
        Dim sb As New System.Text.StringBuilder(hex.Length \ 2)

        For i As Integer = 0 To hex.Length - 2 Step 2
            sb.Append(Chr(Convert.ToByte(hex.Substring(i, 2), 16)))
        Next

        Return sb.ToString()
    End Function

    ''' <summary>
    ''' Fills the length fields from the current string values, then computes the data length, the
    ''' CRC input and the CRC in that order, each step reading the one before. Last, it builds the
    ''' bank packet. ReqCashierID, ReqECRInfo, ReqVoucherInfo and ReqOtherDetails must not be
    ''' Nothing.
    ''' </summary>
    Sub GenerateRequestPacket()
        'compute length of cashier ID,  ECR,  Voucher, Other Info
        ReqLengthOfCashierInfo = ReqCashierID.Length
        ReqLengthOfECRInfo = ReqECRInfo.Length
        ReqLengthOfVoucherInfo = ReqVoucherInfo.Length
        ReqLengthOfOtherDetails = ReqOtherDetails.Length

        ReqDataLength = ReqComputeDataLength()
        ReqCRC_INPUT = ReqGetCRCInput()
        ReqCRC = DoCRC16(ReqCRC_INPUT)
        ' DoCRC16 already pads to four digits, so this PadLeft changes nothing when the CRC comes
        ' from DoCRC16.
        ReqCRC = ReqCRC.PadLeft(4, "0")

        ' The match is exact and case-sensitive. A setting that is neither "MAYBANK" nor "CIMB"
        ' leaves ReqRequestPacket unchanged.
        If DefaultSetting.sGHLLinkToBank = "MAYBANK" Then
            ReqRequestPacket = ReqGetMayBankRequestPacket()
        ElseIf DefaultSetting.sGHLLinkToBank = "CIMB" Then
            ReqRequestPacket = ReqGeTCIMBBankRequestPacket()
        End If
    End Sub
#End Region
End Class
