' Builds and parses text frames in which each byte is written as two uppercase hex digits. A frame
' is STX, a 4-character transaction type, a 4-digit byte length, the data, ETX and a one-byte XOR
' check. The Generate functions turn ASCII type and data into such a frame, and LRCGen supplies
' the check value. The Process subs take a reply frame, compare its length field with the text's
' actual size, then cut fixed offsets out of the data. They decode those pieces into a
' TouchNGoCardReaderResponse passed by reference. The conversion helpers in the middle serve both
' directions, and the two Update subs write timestamps to the SysTerminalSetting table through
' FuncLib.
Imports System.Text
Public Class TouchNGoLib
    ''' <summary>
    ''' Construction leaves every string field Nothing and FDataLength 0, since LoadTouchNGoSetting
    ''' assigns nothing, so callers set the properties they need after creating an instance.
    ''' </summary>
    Public Sub New()
        'Set STX -02
        'Set ETX -03
        LoadTouchNGoSetting()

    End Sub

    ''' <summary>
    ''' Members take default Integer values in declaration order, so T100 is 0, T910 is 10, T101 is
    ''' 11 and T911 is 21; each name is 4 characters, the width of the type field, which encodes to
    ''' the 8 hex digits found at offsets 2 to 9 of a frame.
    ''' </summary>
    Public Enum MessageTypeString
        T100 ' GetCardDetails Request
        T200 ' Reload fund request
        T300 ' Reload
        T400 ' Blacklist
        T500 ' Host Authentication Request
        T510 ' Host Authentication Response
        T600 ' Online Card Validation
        T700 ' Get Profile
        T800 ' Transaction Failed
        T900 ' Extend Card Validity
        T910 ' Extend Sector
        T101
        T201
        T301
        T401
        T501
        T511
        T601
        T701
        T801
        T901
        T911
    End Enum


    ''' <summary>
    ''' These are two-digit hex text rather than control characters, so they can be appended
    ''' straight into frames made of hex digits; GetStringFromHex turns STX and ETX back into the
    ''' bytes 0x02 and 0x03.
    ''' </summary>
    Public Const STX = "02"
    Public Const ETX = "03"
    Public Const NAK = "15"
    Public Const ACK = "06"


#Region "Touch N Go Entry"
    ''' <summary>
    ''' Hold the parts of one frame; they change only through the matching properties below.
    ''' </summary>
    Private FTrxType As String
    Private FDataLength As Integer
    Private FData As String
    Private FLRC As String
#End Region

#Region "Touch N Go Info"
    ''' <summary>
    ''' Every property in this region passes straight through to its F-prefixed field with no checks
    ''' or conversion, so amounts, dates and flags stay as whatever text the caller stored.
    ''' </summary>
    Public Property TrxType As String
        Get
            Return FTrxType
        End Get
        Set(value As String)
            FTrxType = value
        End Set
    End Property
    Public Property DataLength As Integer
        Get
            Return FDataLength
        End Get
        Set(value As Integer)
            FDataLength = value
        End Set
    End Property
    Public Property Data As String
        Get
            Return FData
        End Get
        Set(value As String)
            FData = value
        End Set
    End Property
    Public Property LRC As String
        Get
            Return FLRC
        End Get
        Set(value As String)
            FLRC = value
        End Set
    End Property
    Public Property MerchantRefID As String
        Get
            Return FMerchantRefID
        End Get
        Set(value As String)
            FMerchantRefID = value
        End Set
    End Property
    Public Property TerminalID As String
        Get
            Return FTerminalID
        End Get
        Set(value As String)
            FTerminalID = value
        End Set
    End Property
    Public Property CapLimit As String
        Get
            Return FCapLimit
        End Get
        Set(value As String)
            FCapLimit = value
        End Set
    End Property
    Public Property Cryptogram As String
        Get
            Return FCryptogram
        End Get
        Set(value As String)
            FCryptogram = value
        End Set
    End Property
    Public Property Random As String
        Get
            Return FRandom
        End Get
        Set(value As String)
            FRandom = value
        End Set
    End Property
    Public Property AuthToken As String
        Get
            Return FAuthToken
        End Get
        Set(value As String)
            FAuthToken = value
        End Set
    End Property
    Public Property AuthRefID As String
        Get
            Return FAuthRefID
        End Get
        Set(value As String)
            FAuthRefID = value
        End Set
    End Property
    Public Property HostCryptogram As String
        Get
            Return FHostCryptogram
        End Get
        Set(value As String)
            FHostCryptogram = value
        End Set
    End Property
    Public Property HostChallenge As String
        Get
            Return FHostChallenge
        End Get
        Set(value As String)
            FHostChallenge = value
        End Set
    End Property
    Public Property TrxDatetime As String
        Get
            Return FTrxDatetime
        End Get
        Set(value As String)
            FTrxDatetime = value
        End Set
    End Property
    Public Property StoreID As String
        Get
            Return FStoreID
        End Get
        Set(value As String)
            FStoreID = value
        End Set
    End Property
    Public Property ReloadAmount As String
        Get
            Return FReloadAmount
        End Get
        Set(value As String)
            FReloadAmount = value
        End Set
    End Property
    Public Property ResponseCode As String
        Get
            Return FResponseCode
        End Get
        Set(value As String)
            FResponseCode = value
        End Set
    End Property
    Public Property cardNumberInCBLFlag As String
        Get
            Return FcardNumberInCBLFlag
        End Get
        Set(value As String)
            FcardNumberInCBLFlag = value
        End Set
    End Property
    Public Property refillMachineCodeInSBLKFlag As String
        Get
            Return FrefillMachineCodeInSBLKFlag
        End Get
        Set(value As String)
            FrefillMachineCodeInSBLKFlag = value
        End Set
    End Property
    Public Property issuringMachineCodeinSBLKFlag As String
        Get
            Return FissuringMachineCodeinSBLKFlag
        End Get
        Set(value As String)
            FissuringMachineCodeinSBLKFlag = value
        End Set
    End Property
    Public Property IssuringIdNotInValidSPFlag As String
        Get
            Return FIssuringIdNotInValidSPFlag
        End Get
        Set(value As String)
            FIssuringIdNotInValidSPFlag = value
        End Set
    End Property
    Public Property refillMachineCodeEffectiveDate As String
        Get
            Return FrefillMachineCodeEffectiveDate
        End Get
        Set(value As String)
            FrefillMachineCodeEffectiveDate = value
        End Set
    End Property
    Public Property issuringMachineCodeEffectiveDate As String
        Get
            Return FissuringMachineCodeEffectiveDate
        End Get
        Set(value As String)
            FissuringMachineCodeEffectiveDate = value
        End Set
    End Property
    Public Property receiptNo As String
        Get
            Return FreceiptNo
        End Get
        Set(value As String)
            FreceiptNo = value
        End Set
    End Property
    Public Property transactionDateTime As String
        Get
            Return FtransactionDateTime
        End Get
        Set(value As String)
            FtransactionDateTime = value
        End Set
    End Property
    Public Property approvalCryptogram As String
        Get
            Return FapprovalCryptogram
        End Get
        Set(value As String)
            FapprovalCryptogram = value
        End Set
    End Property
    Public Property cardTransNumber As String
        Get
            Return FcardTransNumber
        End Get
        Set(value As String)
            FcardTransNumber = value
        End Set
    End Property
    Public Property cardMfgNumber As String
        Get
            Return FcardMfgNumber
        End Get
        Set(value As String)
            FcardMfgNumber = value
        End Set
    End Property
    Public Property requestedAmount As String
        Get
            Return FrequestedAmount
        End Get
        Set(value As String)
            FrequestedAmount = value
        End Set
    End Property
    Public Property productName As String
        Get
            Return FproductName
        End Get
        Set(value As String)
            FproductName = value
        End Set
    End Property
    Public Property denomination As String
        Get
            Return Fdenomination
        End Get
        Set(value As String)
            Fdenomination = value
        End Set
    End Property
    Public Property serviceCharge As String
        Get
            Return FserviceCharge
        End Get
        Set(value As String)
            FserviceCharge = value
        End Set
    End Property
    Public Property gstAmount As String
        Get
            Return FgstAmount
        End Get
        Set(value As String)
            FgstAmount = value
        End Set
    End Property
    Public Property instruction As String
        Get
            Return Finstruction
        End Get
        Set(value As String)
            Finstruction = value
        End Set
    End Property
#End Region

    Public Sub LoadTouchNGoSetting()
    End Sub

#Region "Input/Output Parameters Definitions"

#Region "Transaction Request - GetCardDetails"
    Private FMerchantRefID As String
    Private FTerminalID As String
    Private FCapLimit As String
    Private FCryptogram As String
    Private FRandom As String
#End Region

#Region "Transaction Request - ReloadFundRequest"
    '- 120000 (Encrypted)
    '(Only apply to First Time)
    Private FAuthToken As String

    '- 1234567 (Encrypted)
    Private FAuthRefID As String
#End Region

#Region "Transaction Request - HostAuthenticationRequest"
    '- 86bf31e875c7aba9 (Encrypted)
    Private FHostCryptogram As String

    'Host Challenge -
    '- 53A192510B90D56E (Encrypted)
    Private FHostChallenge As String

    '- 07-Feb-2022 23:13:11 (Encrypted)
    Private FTrxDatetime As String
#End Region

#Region "Transaction Request - Reload"
    'Store ID -
    '- 00000002
    Private FStoreID As String

    'Reload Amount -
    '- 00e80000
    '- (Revised) 00000010 (Amount=0.1.6, 4rd Digit=Zero) 
    Private FReloadAmount As String
#End Region

#Region "Transaction Response"
    Private FResponseCode As String

    '- TA

    Private FcardNumberInCBLFlag As String
    Private FrefillMachineCodeInSBLKFlag As String
    Private FissuringMachineCodeinSBLKFlag As String
    Private FIssuringIdNotInValidSPFlag As String
    Private FrefillMachineCodeEffectiveDate As String
    Private FissuringMachineCodeEffectiveDate As String

    '- TD1

    Private FreceiptNo As String
    Private FtransactionDateTime As String
    Private FapprovalCryptogram As String
    Private FcardTransNumber As String
    Private FcardMfgNumber As String

    '- TD2
    Private FrequestedAmount As String
    Private FproductName As String
    Private Fdenomination As String
    Private FserviceCharge As String
    Private FgstAmount As String
    Private Finstruction As String


#End Region

#End Region


#Region "Generate Request Functions"

    'Add STX, LRC and ETX at input
    Public Function GenerateMessageString(ByVal sTRXType As String, ByVal sInputData As String) As String
        ' The check value is computed from the same parts, in the same order and encoding, minus
        ' STX, so a change to one of the appends below also needs the matching change in
        ' GenerateLRC, or the LRC will stop matching the frame.
        Dim sLRC As String = GenerateLRC(sTRXType, sInputData)

        Dim mySB As New StringBuilder
        mySB.Append(STX)
        mySB.Append(StringToHexString(sTRXType)) 'TRXType in ASCII
        ' The length field counts characters of sInputData, which equals its byte count because
        ' StringToHexString writes two digits per character for codes below 256; data AB gives
        ' 0002.
        mySB.Append(LengthtoHex(sInputData.Length)) 'Length has to be 4 digits
        mySB.Append(StringToHexString(sInputData)) 'Info data in ASCII
        mySB.Append(ETX)
        mySB.Append(sLRC)
        ' Example: type T100 with data AB gives 02, 54313030, 0002, 4142, 03 and LRC 67, joined as
        ' 0254313030000241420367; the LRC is the XOR of 54 31 30 30 00 02 41 42 03.
        Return mySB.ToString
    End Function

    'Return For Logic Checking LRC Compareing for Received Data
    Public Function GenerateLRC(ByVal sTRXType As String, ByVal InputData As String) As String
        Dim sb As New StringBuilder
        sb.Append(StringToHexString(sTRXType)) 'TRXType in ASCII
        sb.Append(LengthtoHex(InputData.Length)) 'Length has to be 4 digits
        sb.Append(StringToHexString(InputData)) 'Info data in ASCII
        sb.Append(ETX)

        ' LRCGen XORs the bytes this hex text stands for, so the check covers type, length, data
        ' and ETX but never STX.
        Return LRCGen(sb.ToString)
    End Function

    'Return For Logic Checking LRC Compareing for Received Data with Manual Hex string for Extend Data Length 
    Public Function GenerateStringWithManualHex(ByVal sTRXType As String, ByVal sInputData As String, ByVal hexString As String, ByVal ExtendLength As Integer) As String
        ' ExtendLength is added into the length field while hexString is appended as is, so the
        ' field equals the payload byte count only when ExtendLength is hexString.Length / 2; data
        ' AB with hexString 0A0B and ExtendLength 2 gives length 0004.
        Dim sLRC As String = GenerateLRCWithManualHex(sTRXType, sInputData, hexString, ExtendLength)
        Dim mySB As New StringBuilder
        mySB.Append(STX)
        mySB.Append(StringToHexString(sTRXType)) 'TRXType in ASCII
        mySB.Append(LengthtoHex(sInputData.Length + ExtendLength)) 'Length has to be 4 digits
        mySB.Append(StringToHexString(sInputData)) 'Info data in ASCII
        ' hexString goes in unconverted, so it must already be an even count of hex digits,
        ' because LRCGen reads the whole text two digits at a time.
        mySB.Append(hexString) 'Info data in Hex
        mySB.Append(ETX)
        mySB.Append(sLRC)
        Return mySB.ToString
    End Function

    'Return For Logic Checking LRC Compareing for Received Data with Manual Hex string for Extend Data Length
    Public Function GenerateLRCWithManualHex(ByVal sTRXType As String, ByVal InputData As String, ByVal hexString As String, ByVal ExtendLength As Integer) As String
        Dim sb As New StringBuilder
        sb.Append(StringToHexString(sTRXType)) 'TRXType in ASCII
        ' Uses the same length rule as GenerateStringWithManualHex, which calls this with its own
        ' four arguments so the frame and its LRC agree.
        sb.Append(LengthtoHex(InputData.Length + ExtendLength)) 'Length has to be 4 digits
        sb.Append(StringToHexString(InputData)) 'Info data in ASCII
        sb.Append(hexString) 'Info data in Hex
        sb.Append(ETX)

        Return LRCGen(sb.ToString)
    End Function

#End Region

#Region "Length to Hex String function"
    ''' <summary>
    ''' Hex prints uppercase digits without leading zeros and PadLeft fills to 4, so 45 becomes
    ''' 002D; PadLeft never trims, so the 4-digit field holds lengths only up to 65535 (FFFF), and a
    ''' longer length yields 5 or more digits.
    ''' </summary>
    Public Function LengthtoHex(ByVal txtLen As Integer) As String
        Dim theHexValue As String = Hex(txtLen)
        theHexValue = theHexValue.PadLeft(4, "0")
        Return theHexValue
    End Function
#End Region


#Region "LRC Generate Function"
    ''' <summary>
    ''' Decodes the hex text into one character per digit pair and XORs their codes; the result
    ''' stays within 0 to 255 and X2 prints it as two uppercase digits. XOR ignores order, so 31 32
    ''' 33 gives 31^32 = 03, then 03^33 = 30, result 30.
    ''' </summary>
    Public Function LRCGen(ByVal Data As String) As String
        Dim LRC As Integer = 0
        Dim result As String
        Dim sInfoDataAndETX As String = GetStringFromHex(Data)
        For Each c As Char In sInfoDataAndETX
            ' Convert.ToByte(Char) accepts codes up to 255, which every character from
            ' GetStringFromHex has, since each comes from two hex digits.
            LRC = LRC Xor Convert.ToByte(c)
        Next
        result = LRC.ToString("X2")
        Return result
    End Function
#End Region

#Region "Hex to string and Int conversion"
    ''' <summary>
    ''' Digits are read most significant first, unlike HexLittleEndiantoINT; spaces are removed, so
    ''' 0A 0B reads as 0x0A0B = 2571, and an 8-digit value with the top bit set comes back negative,
    ''' FFFFFFFF giving -1.
    ''' </summary>
    Public Function GetIntfromHex(ByVal HexString As String) As Integer
        Return Convert.ToInt32(HexString.Replace(" ", ""), 16)
    End Function


    ''' <summary>
    ''' Turns each byte into its decimal value padded to two digits and joins them, so 17 02 07
    ''' gives 230207; a byte of 64 hex (100) or more adds a third digit and lengthens the result,
    ''' and an odd digit count makes the last Substring throw.
    ''' </summary>
    Public Function GetIntfromHexByByte(ByVal HexString As String) As String
        Dim sNumberFinal As String = ""
        Dim sHexString As String = HexString.Replace(" ", "")
        Dim iCIndex As Integer
        For iCIndex = 0 To sHexString.Length - 1 Step 2
            sNumberFinal = sNumberFinal + Convert.ToInt32(sHexString.Substring(iCIndex, 2), 16).ToString().PadLeft(2, "0")
        Next
        Return sNumberFinal
    End Function


    ''' <summary>
    ''' Each pair of hex digits becomes one character with that code, so 414243 gives ABC; spaces
    ''' are dropped first, and an odd digit count makes the last Substring run past the end and
    ''' throw ArgumentOutOfRangeException.
    ''' </summary>
    Public Function GetStringFromHex(ByVal s As String) As String
        Dim sFinal As String = ""
        Dim sHexString As String = s.Replace(" ", "")
        Dim iCIndex As Integer
        For iCIndex = 0 To sHexString.Length - 1 Step 2
            sFinal += Convert.ToChar(Integer.Parse(sHexString.Substring(iCIndex, 2), System.Globalization.NumberStyles.HexNumber))
        Next
        Return sFinal
    End Function

    ''' <summary>
    ''' Asc gives the character's code in the current ANSI code page and Hex prints it without
    ''' leading zeros, so codes below 16 get a 0 prefix to keep two digits per character; T100
    ''' becomes 54313030 and a tab becomes 09.
    ''' </summary>
    Public Function StringToHexString(ByVal text As String) As String
        Dim length As Integer
        Dim strHexString As String = ""
        Dim TextBinaryArray() As Char
        TextBinaryArray = text.ToCharArray
        For length = 0 To Len(text) - 1
            If Asc(TextBinaryArray(length)) < 16 Then
                strHexString = strHexString & "0" & Hex(Asc(TextBinaryArray(length)))
            Else
                strHexString = strHexString & Hex(Asc(TextBinaryArray(length)))
            End If
        Next length
        Return strHexString
    End Function

    ''' <summary>
    ''' Expects an even count of hex digits with no spaces, which callers strip first; one byte is
    ''' filled per pair until fewer than two characters remain, so 0A0B gives bytes 10 and 11.
    ''' </summary>
    Public Function String_To_Bytes(ByVal strInput As String) As Byte()
        Dim x As Integer = 0
        Dim y As Integer = 0
        ' The / operator divides in floating point and the bound is converted to Integer; for 8
        ' digits the bound is 3, giving four bytes.
        Dim bytes(strInput.Length / 2 - 1) As Byte
        Do While strInput.Length > x + 1
            Dim Hexsinglebyte As Long
            Hexsinglebyte = Convert.ToInt32(strInput.Substring(x, 2), 16)
            bytes(y) = Convert.ToByte(Hexsinglebyte)
            x += 2 : y += 1
        Loop
        Return bytes
    End Function

    ''' <summary>
    ''' BitConverter reads the first four bytes in the machine's byte order, which on little-endian
    ''' hardware puts the first byte lowest: 10 00 00 00 gives 16 and 00 01 00 00 gives 256. Fewer
    ''' than four bytes throw ArgumentException, bytes past the fourth are ignored, and the UInt32
    ''' is returned as decimal text by implicit conversion.
    ''' </summary>
    Public Function HexLittleEndiantoINT(ByVal HexString As String) As String
        Return BitConverter.ToUInt32(String_To_Bytes(HexString.Replace(" ", "")), 0)
    End Function

    ''' <summary>
    ''' Reads 16 bits from high to low as 7 bits of years after 1990, 4 bits of month and 5 bits of
    ''' day. Convert.ToInt16 accepts up to FFFF, turning values above 7FFF negative, and
    ''' Marshal.SizeOf of the boxed Int16 is 2, so the bit string is padded to 16 characters. A
    ''' negative value already prints all 16 bits.
    ''' </summary>
    Public Function GetCardExpiryDate(ByVal HexString As String) As String
        Dim CardExpiryDate As String
        Dim YYYYMMDD As String
        Dim value As Object
        Dim sizeOfValue As Object
        Dim valueBits As String
        Dim YYYYBin As String
        Dim MMBin As String
        Dim DDBin As String

        value = Convert.ToInt16(HexString.Replace(" ", ""), 16)
        sizeOfValue = Runtime.InteropServices.Marshal.SizeOf(value) * 8
        valueBits = Convert.ToString(value, 2).PadLeft(sizeOfValue, "0")

        ' Reached only if the bit string is not 16 characters; CardExpiryDate is still unassigned
        ' there, so the caller receives Nothing.
        If valueBits.Length <> 16 Then
            Return CardExpiryDate
        End If
        YYYYBin = valueBits.Substring(0, 7)
        MMBin = valueBits.Substring(7, 4)
        DDBin = valueBits.Substring(11, 5)

        ' With implicit conversion, + between "1990" and an Integer adds numerically, and & then
        ' appends month and day, each padded to two digits; 0A67 splits into 5, 3 and 7, giving
        ' 1995, 03 and 07.
        YYYYMMDD = ("1990" + Convert.ToInt32(YYYYBin, 2)) & (Convert.ToInt32(MMBin, 2)).ToString.PadLeft(2, "0") & (Convert.ToInt32(DDBin, 2)).ToString.PadLeft(2, "0")
        CardExpiryDate = YYYYMMDD
        Return CardExpiryDate
    End Function

    ''' <summary>
    ''' Pairs digits the same way as GetStringFromHex, so 303030 becomes the text 000 that the
    ''' parsers compare against; the result takes the form that GetErrorCodeInfo matches.
    ''' </summary>
    Public Function ProcessResponseCode(ByVal HexInput As String) As String
        Dim mySB As New StringBuilder
        HexInput = HexInput.Replace(" ", "")
        For i As Integer = 0 To HexInput.Length - 1 Step 2
            Dim HexStr As String = HexInput.Substring(i, 2)
            mySB.Append(Convert.ToChar(Convert.ToUInt32(HexStr, 16)))
        Next
        ProcessResponseCode = mySB.ToString()
    End Function

    ''' <summary>
    ''' Offsets below are in hex digits, two per byte: STX sits at 0, type at 2 to 9, length at 10
    ''' to 13 and data from 14, which is why the length is read at 10 and the data cut starts at 14.
    ''' </summary>
    Public Sub ProcessGetCardDetailResponse(ByVal ResponseHex As String, ByRef TouchNGoResponse As TouchNGoCardReaderResponse)
        Dim sHexString As String = ResponseHex.Replace(" ", "")

        'Start Byte =02
        Dim sByteLength As String = Convert.ToInt32(sHexString.Substring(10, 4), 16)
        ' 18 is the frame overhead in hex digits: STX 2, type 8, length 4, ETX 2, LRC 2. So a
        ' 45-byte payload needs a 108-digit reply. The check runs before sData is cut and before
        ' ResponseCode is set, so a mismatch returns without touching either.
        If CInt(sByteLength) * 2 <> sHexString.Length - 18 Then
            FuncLib.ShowWaitDialog("DataLength not Matched!", True, "")
            Exit Sub
        End If
        ' sByteLength holds the length as decimal text, converted implicitly from Convert.ToInt32,
        ' and CInt turns it back at each use; sData spans exactly the declared bytes, leaving ETX
        ' and LRC outside, and the LRC is not compared here.
        Dim sData = sHexString.Substring(14, CInt(sByteLength) * 2)
        ' The code is three ASCII characters, six hex digits, decoded to text so it can be
        ' compared with 000.
        Dim sResponseCode = sData.Substring(0, 6) '3 byte   012 012 012

        'Handle for 000 – Success
        TouchNGoResponse.ResponseCode = ProcessResponseCode(sResponseCode)
        ' Returning here skips the field cuts, so a reply with a code other than "000" needs to
        ' carry only the 3-byte code.
        If TouchNGoResponse.ResponseCode <> "000" Then
            Exit Sub
        End If

        ' Card number is 18 bytes of text; purse balance is 4 bytes read little-endian, so
        ' 10270000 gives 10000.
        Dim sCardNumber = sData.Substring(6, 36)
        Dim sPurseBalance = sData.Substring(42, 8)
        Dim sUserCategory = sData.Substring(50, 2)
        Dim sIssuerFlag = sData.Substring(52, 2)
        ' Two bytes packed as year, month and day bits, unpacked by GetCardExpiryDate.
        Dim sCardExpiryDate = sData.Substring(54, 4)
        Dim sCertificateVersionNo = sData.Substring(58, 2)
        Dim sCardFormatVersionNo = sData.Substring(60, 2)
        Dim sKeyVerNo = sData.Substring(62, 2)

        Dim sIdentificationCode = sData.Substring(64, 4)
        Dim sCompanyCode = sData.Substring(68, 2)
        Dim sCode1 = sData.Substring(70, 2)
        Dim sAccountCode = sData.Substring(72, 8)
        Dim sLuhnKey = sData.Substring(80, 2)

        ' Serial number is 4 bytes read little-endian like the purse balance.
        Dim sSerialNumber = sData.Substring(82, 8)

        TouchNGoResponse.CardNumber = GetStringFromHex(sCardNumber)
        TouchNGoResponse.PurseBalance = HexLittleEndiantoINT(sPurseBalance)
        TouchNGoResponse.UserCategory = GetStringFromHex(sUserCategory)
        TouchNGoResponse.IssuerFlag = GetIntfromHex(sIssuerFlag)
        TouchNGoResponse.CardExpiryDate = GetCardExpiryDate(sCardExpiryDate)
        TouchNGoResponse.CertificateVersionNo = GetIntfromHex(sCertificateVersionNo)
        TouchNGoResponse.CardFormatVersionNo = GetIntfromHex(sCardFormatVersionNo)
        TouchNGoResponse.KeyVerNo = GetIntfromHex(sKeyVerNo)

        ' These fields go through GetIntfromHex, most significant digit first, while balance and
        ' serial number use HexLittleEndiantoINT.
        TouchNGoResponse.IdentificationCode = GetIntfromHex(sIdentificationCode)
        TouchNGoResponse.CompanyCode = GetIntfromHex(sCompanyCode)
        TouchNGoResponse.Code1 = GetIntfromHex(sCode1)
        TouchNGoResponse.AccountCode = GetIntfromHex(sAccountCode)
        TouchNGoResponse.LuhnKey = GetIntfromHex(sLuhnKey)

        TouchNGoResponse.SerialNumber = HexLittleEndiantoINT(sSerialNumber)

    End Sub

    ''' <summary>
    ''' Uses the same frame checks and 000 gate as ProcessGetCardDetailResponse, but after the card
    ''' number the account code and Luhn key come directly; a success reply needs at least 164 hex
    ''' digits (82 bytes) of data.
    ''' </summary>
    Public Sub ProcessReloadFundRequestResponse(ByVal ResponseHex As String, ByRef TouchNGoResponse As TouchNGoCardReaderResponse)
        Dim sHexString As String = ResponseHex.Replace(" ", "")

        'Start Byte =02
        Dim sByteLength As String = Convert.ToInt32(sHexString.Substring(10, 4), 16)

        ' This overhead check of 18 digits is repeated by every parser below, each reporting
        ' through FuncLib.ShowWaitDialog and returning before TouchNGoResponse is changed.
        If CInt(sByteLength) * 2 <> sHexString.Length - 18 Then
            FuncLib.ShowWaitDialog("DataLength not Matched!", True, "")
            Exit Sub
        End If
        Dim sData = sHexString.Substring(14, CInt(sByteLength) * 2)
        Dim sResponseCode = sData.Substring(0, 6) '3 byte   012 012 012

        'Handle for 000 – Success
        TouchNGoResponse.ResponseCode = ProcessResponseCode(sResponseCode)
        If TouchNGoResponse.ResponseCode <> "000" Then
            Exit Sub
        End If


        Dim sCardNumber = sData.Substring(6, 36)
        Dim sAccountCode = sData.Substring(42, 8)
        Dim sLuhnKey = sData.Substring(50, 2)
        Dim sCardExpiryDate = sData.Substring(52, 4)
        Dim sSerialNumber = sData.Substring(56, 8)
        Dim sPurseBalance = sData.Substring(64, 8)
        Dim sIssuerID = sData.Substring(72, 4)
        Dim sPOSIssuingMachineCode = sData.Substring(76, 8)
        ' The transaction number sector is 16 bytes wide, though only its first four are decoded
        ' further down.
        Dim sCSCTransactionNoSector = sData.Substring(84, 32)
        Dim sLastRefillMachineCode = sData.Substring(116, 8)
        Dim sMachineNo = sData.Substring(124, 8)
        Dim sCryptogram = sData.Substring(132, 16)
        Dim sSAMTerminalID = sData.Substring(148, 16)

        TouchNGoResponse.CardNumber = GetStringFromHex(sCardNumber)
        TouchNGoResponse.AccountCode = GetIntfromHex(sAccountCode)
        TouchNGoResponse.LuhnKey = GetIntfromHex(sLuhnKey)
        TouchNGoResponse.CardExpiryDate = GetCardExpiryDate(sCardExpiryDate)
        TouchNGoResponse.SerialNumber = HexLittleEndiantoINT(sSerialNumber)
        TouchNGoResponse.PurseBalance = HexLittleEndiantoINT(sPurseBalance)
        TouchNGoResponse.IssuerID = GetStringFromHex(sIssuerID)
        ' POS issuing machine code, last refill machine code, machine number and cryptogram are
        ' stored as raw hex text, not decoded.
        TouchNGoResponse.POSIssuingMachineCode = sPOSIssuingMachineCode
        ' HexLittleEndiantoINT reads only the first four of the sector's 16 bytes; PadLeft gives
        ' at least 6 digits, so 7 becomes 000007 while longer values keep their length.
        TouchNGoResponse.CSCTransactionNoSector = HexLittleEndiantoINT(sCSCTransactionNoSector).PadLeft(6, "0")
        TouchNGoResponse.LastRefillMachineCode = sLastRefillMachineCode
        TouchNGoResponse.MachineNo = sMachineNo
        TouchNGoResponse.Cryptogram = sCryptogram
        TouchNGoResponse.SAMTerminalID = GetStringFromHex(sSAMTerminalID)

    End Sub


    Public Sub ProcessReloadResponse(ByVal ResponseHex As String, ByRef TouchNGoResponse As TouchNGoCardReaderResponse)
        Dim sHexString As String = ResponseHex.Replace(" ", "")

        'Start Byte =02
        Dim sByteLength As String = Convert.ToInt32(sHexString.Substring(10, 4), 16)

        If CInt(sByteLength) * 2 <> sHexString.Length - 18 Then
            FuncLib.ShowWaitDialog("DataLength not Matched!", True, "")
            Exit Sub
        End If
        Dim sData = sHexString.Substring(14, CInt(sByteLength) * 2)

        ' The response code is read first, and a code other than "000" returns before the fields
        ' are cut. A success reply must carry at least 192 hex digits (96 bytes) of data.
        Dim sResponseCode = sData.Substring(0, 6)
        TouchNGoResponse.ResponseCode = ProcessResponseCode(sResponseCode)
        If TouchNGoResponse.ResponseCode <> "000" Then
            Exit Sub
        End If
        Dim sCardNumber = sData.Substring(6, 36)
        Dim sAccountCode = sData.Substring(42, 8)
        Dim sLuhnKey = sData.Substring(50, 2)
        Dim sCardExpiryDate = sData.Substring(52, 4)
        Dim sSerialNumber = sData.Substring(56, 8)
        Dim sPurseBalance = sData.Substring(64, 8)
        Dim sIssuerID = sData.Substring(72, 4)
        Dim sPOSIssuingMachineCode = sData.Substring(76, 8)
        Dim sCSCTransactionNoSector = sData.Substring(84, 32)
        ' Card type, user category and OBU sit between the transaction sector and the last refill
        ' machine code, so each later field is 12 digits past its place in
        ' ProcessReloadFundRequestResponse.
        Dim sCardType = sData.Substring(116, 2)
        Dim sUserCategory = sData.Substring(118, 2)
        Dim sOBU = sData.Substring(120, 8)
        Dim sLastRefillMachineCode = sData.Substring(128, 8)
        Dim sMachineNo = sData.Substring(136, 8)
        Dim sCryptogram = sData.Substring(144, 16)
        Dim sSAMTerminalID = sData.Substring(160, 16)
        ' Batch random is the last 8 bytes, kept as hex text like the cryptogram and OBU.
        Dim sBatchRandom = sData.Substring(176, 16)

        'Handle for 000 – Success
        TouchNGoResponse.ResponseCode = ProcessResponseCode(sResponseCode)
        TouchNGoResponse.CardNumber = GetStringFromHex(sCardNumber)
        TouchNGoResponse.AccountCode = GetIntfromHex(sAccountCode)
        TouchNGoResponse.LuhnKey = GetIntfromHex(sLuhnKey)
        TouchNGoResponse.CardExpiryDate = GetCardExpiryDate(sCardExpiryDate)
        TouchNGoResponse.SerialNumber = HexLittleEndiantoINT(sSerialNumber)
        TouchNGoResponse.PurseBalance = HexLittleEndiantoINT(sPurseBalance)
        TouchNGoResponse.IssuerID = GetStringFromHex(sIssuerID)
        TouchNGoResponse.POSIssuingMachineCode = sPOSIssuingMachineCode
        TouchNGoResponse.CSCTransactionNoSector = HexLittleEndiantoINT(sCSCTransactionNoSector).PadLeft(6, "0")
        TouchNGoResponse.CardType = GetStringFromHex(sCardType)
        TouchNGoResponse.UserCategory = GetStringFromHex(sUserCategory)
        TouchNGoResponse.OBU = sOBU
        TouchNGoResponse.LastRefillMachineCode = sLastRefillMachineCode
        TouchNGoResponse.MachineNo = sMachineNo
        TouchNGoResponse.Cryptogram = sCryptogram
        TouchNGoResponse.SAMTerminalID = GetStringFromHex(sSAMTerminalID)
        TouchNGoResponse.BatchRandom = sBatchRandom

    End Sub

    ''' <summary>
    ''' Every field is cut before the code is decoded and there is no 000 gate, so any reply, failed
    ''' or not, needs at least 96 hex digits (48 bytes) of data, or Substring throws before
    ''' ResponseCode is set.
    ''' </summary>
    Public Sub ProcessBlackListResponse(ByVal ResponseHex As String, ByRef TouchNGoResponse As TouchNGoCardReaderResponse)
        Dim sHexString As String = ResponseHex.Replace(" ", "")

        'Start Byte =02
        Dim sByteLength As String = Convert.ToInt32(sHexString.Substring(10, 4), 16)

        If CInt(sByteLength) * 2 <> sHexString.Length - 18 Then
            FuncLib.ShowWaitDialog("DataLength not Matched!", True, "")
            Exit Sub
        End If
        Dim sData = sHexString.Substring(14, CInt(sByteLength) * 2)

        Dim sResponseCode = sData.Substring(0, 6)
        Dim sCardNumber = sData.Substring(6, 36)
        Dim sAccountCode = sData.Substring(42, 8)
        Dim sLuhnKey = sData.Substring(50, 2)
        Dim sCardExpiryDate = sData.Substring(52, 4)
        Dim sSerialNumber = sData.Substring(56, 8)
        Dim sPurseBalance = sData.Substring(64, 8)
        Dim sIssuerID = sData.Substring(72, 4)
        Dim sPOSIssuingMachineCode = sData.Substring(76, 8)
        ' Machine number follows the POS issuing code directly here, at the offset where the
        ' reload replies place the transaction sector.
        Dim sMachineNo = sData.Substring(84, 8)
        ' Blacklist code is two bytes decoded to two characters.
        Dim sBlacklistCode = sData.Substring(92, 4)

        'Handle for 000 – Success
        TouchNGoResponse.ResponseCode = ProcessResponseCode(sResponseCode)
        TouchNGoResponse.CardNumber = GetStringFromHex(sCardNumber)
        TouchNGoResponse.AccountCode = GetIntfromHex(sAccountCode)
        TouchNGoResponse.LuhnKey = GetIntfromHex(sLuhnKey)
        TouchNGoResponse.CardExpiryDate = GetCardExpiryDate(sCardExpiryDate)
        TouchNGoResponse.SerialNumber = HexLittleEndiantoINT(sSerialNumber)
        TouchNGoResponse.PurseBalance = HexLittleEndiantoINT(sPurseBalance)
        TouchNGoResponse.IssuerID = GetStringFromHex(sIssuerID)
        TouchNGoResponse.POSIssuingMachineCode = sPOSIssuingMachineCode
        TouchNGoResponse.MachineNo = sMachineNo
        TouchNGoResponse.BlacklistCode = GetStringFromHex(sBlacklistCode)

    End Sub

    ''' <summary>
    ''' Fields run to hex digit 62, so the data must be at least 31 bytes; as in the blacklist
    ''' parser, all cuts happen before ResponseCode is set, with no 000 gate.
    ''' </summary>
    Public Sub ProcessHostAuthenticationResponse(ByVal ResponseHex As String, ByRef TouchNGoResponse As TouchNGoCardReaderResponse)
        Dim sHexString As String = ResponseHex.Replace(" ", "")

        'Start Byte =02
        Dim sByteLength As String = Convert.ToInt32(sHexString.Substring(10, 4), 16)

        If CInt(sByteLength) * 2 <> sHexString.Length - 18 Then
            FuncLib.ShowWaitDialog("DataLength not Matched!", True, "")
            Exit Sub
        End If
        Dim sData = sHexString.Substring(14, CInt(sByteLength) * 2)

        Dim sResponseCode = sData.Substring(0, 6)
        Dim sSAMTerminalID = sData.Substring(6, 16)
        ' The prepaid balance is 4 bytes read little-endian.
        Dim sSAMPrePaidBalance = sData.Substring(22, 8)
        ' SAM date and time is 6 bytes that GetIntfromHexByByte turns into decimal pairs, giving
        ' 12 digits when each byte is below 100.
        Dim sSAMDateTime = sData.Substring(30, 12)
        ' SAM random is 2 bytes and the SAM cryptogram 8 bytes; both stay as hex text.
        Dim sSAMRandom = sData.Substring(42, 4)
        Dim sSAMCryptogram = sData.Substring(46, 16)

        'Handle for 000 – Success
        TouchNGoResponse.ResponseCode = ProcessResponseCode(sResponseCode)
        TouchNGoResponse.SAMTerminalID = GetStringFromHex(sSAMTerminalID)
        TouchNGoResponse.SAMPrePaidBalance = HexLittleEndiantoINT(sSAMPrePaidBalance)
        TouchNGoResponse.SAMDateTime = GetIntfromHexByByte(sSAMDateTime)
        TouchNGoResponse.SAMRandom = sSAMRandom
        TouchNGoResponse.SAMCryptogram = sSAMCryptogram
    End Sub

    ''' <summary>
    ''' Reads only the 3-byte code, so any data of 3 bytes or more passes and the rest is ignored.
    ''' </summary>
    Public Sub ProcessHostAuthenticationResponseResponse(ByVal ResponseHex As String, ByRef TouchNGoResponse As TouchNGoCardReaderResponse)
        Dim sHexString As String = ResponseHex.Replace(" ", "")

        'Start Byte =02
        Dim sByteLength As String = Convert.ToInt32(sHexString.Substring(10, 4), 16)

        If CInt(sByteLength) * 2 <> sHexString.Length - 18 Then
            FuncLib.ShowWaitDialog("DataLength not Matched!", True, "")
            Exit Sub
        End If
        Dim sData = sHexString.Substring(14, CInt(sByteLength) * 2)

        Dim sResponseCode = sData.Substring(0, 6)
        'Handle for 000 – Success
        TouchNGoResponse.ResponseCode = ProcessResponseCode(sResponseCode)
    End Sub

    ''' <summary>
    ''' Has the same layout as ProcessReloadFundRequestResponse up to the machine number, without
    ''' cryptogram or SAM terminal ID, so the data must reach hex digit 132 (66 bytes), and no code
    ''' gate skips the cuts.
    ''' </summary>
    Public Sub ProcessOnlineCardValidationResponse(ByVal ResponseHex As String, ByRef TouchNGoResponse As TouchNGoCardReaderResponse)
        Dim sHexString As String = ResponseHex.Replace(" ", "")

        'Start Byte =02
        Dim sByteLength As String = Convert.ToInt32(sHexString.Substring(10, 4), 16)

        If CInt(sByteLength) * 2 <> sHexString.Length - 18 Then
            FuncLib.ShowWaitDialog("DataLength not Matched!", True, "")
            Exit Sub
        End If
        Dim sData = sHexString.Substring(14, CInt(sByteLength) * 2)

        Dim sResponseCode = sData.Substring(0, 6)
        Dim sCardNumber = sData.Substring(6, 36)
        Dim sAccountCode = sData.Substring(42, 8)
        Dim sLuhnKey = sData.Substring(50, 2)
        Dim sCardExpiryDate = sData.Substring(52, 4)
        Dim sSerialNumber = sData.Substring(56, 8)
        Dim sPurseBalance = sData.Substring(64, 8)
        Dim sIssuerID = sData.Substring(72, 4)
        Dim sPOSIssuingMachineCode = sData.Substring(76, 8)
        Dim sCSCTransactionNoSector = sData.Substring(84, 32)
        Dim sLastRefillMachineCode = sData.Substring(116, 8)
        Dim sMachineNo = sData.Substring(124, 8)

        'Handle for 000 – Success
        TouchNGoResponse.ResponseCode = ProcessResponseCode(sResponseCode)
        TouchNGoResponse.CardNumber = GetStringFromHex(sCardNumber)
        TouchNGoResponse.AccountCode = GetIntfromHex(sAccountCode)
        TouchNGoResponse.LuhnKey = GetIntfromHex(sLuhnKey)
        TouchNGoResponse.CardExpiryDate = GetCardExpiryDate(sCardExpiryDate)
        TouchNGoResponse.SerialNumber = HexLittleEndiantoINT(sSerialNumber)
        TouchNGoResponse.PurseBalance = HexLittleEndiantoINT(sPurseBalance)
        TouchNGoResponse.IssuerID = GetStringFromHex(sIssuerID)
        TouchNGoResponse.POSIssuingMachineCode = sPOSIssuingMachineCode
        TouchNGoResponse.CSCTransactionNoSector = HexLittleEndiantoINT(sCSCTransactionNoSector).PadLeft(6, "0")
        TouchNGoResponse.LastRefillMachineCode = sLastRefillMachineCode
        TouchNGoResponse.MachineNo = sMachineNo

    End Sub

    ''' <summary>
    ''' Decodes only the response code; the data must hold at least 3 bytes.
    ''' </summary>
    Public Sub ProcessGetProfileResponse(ByVal ResponseHex As String, ByRef TouchNGoResponse As TouchNGoCardReaderResponse)
        Dim sHexString As String = ResponseHex.Replace(" ", "")

        'Start Byte =02
        Dim sByteLength As String = Convert.ToInt32(sHexString.Substring(10, 4), 16)

        If CInt(sByteLength) * 2 <> sHexString.Length - 18 Then
            FuncLib.ShowWaitDialog("DataLength not Matched!", True, "")
            Exit Sub
        End If
        Dim sData = sHexString.Substring(14, CInt(sByteLength) * 2)

        Dim sResponseCode = sData.Substring(0, 6)
        'Handle for 000 – Success
        TouchNGoResponse.ResponseCode = ProcessResponseCode(sResponseCode)

    End Sub

    ''' <summary>
    ''' Like ProcessGetProfileResponse, fills only ResponseCode from the first 3 bytes of data.
    ''' </summary>
    Public Sub ProcessTransactionFailedResponse(ByVal ResponseHex As String, ByRef TouchNGoResponse As TouchNGoCardReaderResponse)
        Dim sHexString As String = ResponseHex.Replace(" ", "")

        'Start Byte =02
        Dim sByteLength As String = Convert.ToInt32(sHexString.Substring(10, 4), 16)

        If CInt(sByteLength) * 2 <> sHexString.Length - 18 Then
            FuncLib.ShowWaitDialog("DataLength not Matched!", True, "")
            Exit Sub
        End If
        Dim sData = sHexString.Substring(14, CInt(sByteLength) * 2)

        Dim sResponseCode = sData.Substring(0, 6)
        'Handle for 000 – Success
        TouchNGoResponse.ResponseCode = ProcessResponseCode(sResponseCode)

    End Sub

    ''' <summary>
    ''' Writes the current local time, in 24-hour yyyy-MM-dd HH:mm:ss form, into
    ''' RMSTouchNGOLastSAMMariesDate on the row whose Terminal is DefaultSetting.sTerminal; the SQL
    ''' text is joined from pieces, with each value passed through FuncLib.stQuotedStr.
    ''' </summary>
    Public Sub UpdateSAMMariesDate()
        FuncLib.OpenSql("update SysTerminalSetting Set RMSTouchNGOLastSAMMariesDate = " & FuncLib.stQuotedStr(DateTime.Now.ToString("yyyy-MM-dd HH:mm:ss")) & " where Terminal = " & FuncLib.stQuotedStr(DefaultSetting.sTerminal))
    End Sub

    ''' <summary>
    ''' Uses the same update shape as UpdateSAMMariesDate, but writes the given TrxDateTime, in the
    ''' same format, to RMSTouchNGOLastTransactionDate.
    ''' </summary>
    Public Sub UpdateLastTransactionDate(ByVal TrxDateTime As DateTime)
        FuncLib.OpenSql("update SysTerminalSetting Set RMSTouchNGOLastTransactionDate = " & FuncLib.stQuotedStr(TrxDateTime.ToString("yyyy-MM-dd HH:mm:ss")) & " where Terminal = " & FuncLib.stQuotedStr(DefaultSetting.sTerminal))
    End Sub


#End Region

#Region "Generate Error Code Info"

    ''' <summary>
    ''' Shared, so it needs no instance. Codes match as whole three-character strings, so the text
    ''' from ProcessResponseCode can be passed straight in; 000 gives Successful, and any unlisted
    ''' value, including an empty one, falls to Other Error.
    ''' </summary>
    Public Shared Function GetErrorCodeInfo(ByVal errorcode As String) As String
        Select Case errorcode
            Case "000"
                Return "Successful"
            Case "T10"
                Return "SAM error"
            Case "T11"
                Return "SAM Select Error"
            Case "T12"
                Return "SAM Get Response Error"
            Case "T13"
                Return "SAM Keyset Version Error"
            Case "T14"
                Return "SAM Version Error"
            Case "T15"
                Return "SAM Get Challenge Error"
            Case "T16"
                Return "SAM External Auth Error"
            Case "T17"
                Return "SAM Generate Key Error"
            Case "T18"
                Return "SAM Get Secure Comm Key Error"
            Case "T19"
                Return "SAM Host Authentication Request Error"
            Case "T1A"
                Return "SAM Host Authentication Response Error"
            Case "T1B"
                Return "SAM Generate MAC Error"
            Case "T1C"
                Return "SAM Generate Cryptogram Error"
            Case "T1D"
                Return "SAM Terminal ID Error"
            Case "T1E"
                Return "SAM SAM ID Error"
            Case "T21"
                Return "Auto-Reload Card"
            Case "T22"
                Return "Exceeding Purse Limit"
            Case "T66"
                Return "Reload NOT allowed"
            Case "T67"
                Return "Blacklist NOT allowed"
            Case "T68"
                Return "Host Authentication Required"
            Case "T69"
                Return "Host Authentication Response NOT allowed"
            Case "T70"
                Return "Reload Fund Request NOT allowed"
            Case "T71"
                Return "Transaction Failed NOT allowed"
            Case "T72"
                Return "Get Profile Required"
            Case "A01"
                Return "Old Card (Kad Tamat Tempoh/Old Card)"
            Case "A02"
                Return "Blacklisted Card (Kad Tidak Sah/Invalid Card)"
            Case "A03"
                Return "Not Sold Card (Kad Tidak Sah/Invalid Card)"
            Case "A04"
                Return "Not Init Card (Kad Tidak Sah/Invalid Card)"
            Case "A05"
                Return "Purse Expired (Kad Tamat Tempoh/Card Expired)"
            Case "A06"
                Return "Wrong ID Code (Kad Tidak Sah/Invalid Card)"
            Case "A07"
                Return "Wrong Company Code (Kad Tidak Sah/Invalid Card)"
            Case "A08"
                Return "Luhn Error (Kad Tidak Sah/Invalid Card)"
            Case "A09"
                Return "Refill Sector Closed (Kad Tidak Sah/Invalid Card)"
            Case "T30"
                Return "Key Load Error"
            Case "T48"
                Return "Invalid Amount"
            Case "T73"
                Return "SAM TID TNG TID not matched"
            Case "T74"
                Return "Approval cryptogram error"
            Case "T75"
                Return "Kad (Trans No) Tidak Sah"
            Case "T76"
                Return "Corrupted purse"
            Case "T78"
                Return "Balance Not Enough"
            Case "TEF"
                Return "Card not detected"
            Case "TFA"
                Return "Card validation failed"
            Case "TFB"
                Return "Card removed"
            Case "TFF"
                Return "Invalid card (not a mifare card)"
            Case "111"
                Return "Different card presented"
            Case "555"
                Return "Invalid Timestamp"
            Case "FAR"
                Return "Flash error"
            Case "FFF"
                Return "Unknown error"
            Case "FBU"
                Return "Buzzer error"
            Case "FLC"
                Return "LCD error"
            Case "FLE"
                Return "LED error"
            Case "T99"
                Return "Invalid Request Code"
            Case Else
                Return "Other Error"
        End Select
    End Function
#End Region

End Class
