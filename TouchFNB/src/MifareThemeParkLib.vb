Imports System.Text


''' <summary>
''' Every function here works through the shared fields below rather than locals. GetCardSerial
''' opens the connection into hCard and Aprotocol, then GetAuthenticate, ReadCardInfo and
''' WriteCardInfo each fill SendBuff, transmit on that handle and test the status in RecvBuff, so
''' the order is connect, authenticate, then read or write, and overlapping calls would overwrite
''' each other's buffers.
''' </summary>
Module MifareThemeParkLib
    ''' <summary>
    ''' Nothing in this module assigns these; cmbReaderName is the reader the GetBlockNInfo
    ''' functions connect to, and cboUIDTypeIndex picks the reply length in GetCardSerial (0 for 6
    ''' bytes, anything else for 9).
    ''' </summary>
    Public cmbReaderName As String
    Public cboUIDTypeIndex As Integer


    Private retCode As Integer
    Private Protocol As Integer
    Private Aprotocol As Integer
    Private ReaderCount As Integer
    Private hContext As IntPtr
    ''' <summary>
    ''' Filled by SCardConnect in GetCardSerial, together with Aprotocol, and reused by
    ''' PerformTransmitAPDU for every later APDU.
    ''' </summary>
    Private hCard As IntPtr
    Private apdu As APDURec
    ''' <summary>
    ''' Every APDU is built from index 0, and the last two reply bytes are the status word, where 90
    ''' 00 means success.
    ''' </summary>
    Private SendBuff(0 To 262) As Byte
    Private RecvBuff(0 To 262) As Byte
    Private sendBuffLen As Integer
    Private RecvBuffLen As Integer
    Private Data(0 To 256) As Byte
    Private AppendCounter As Integer = 0
    Private GlobalKey As Byte() = New Byte(7) {}
    ''' <summary>
    ''' Sixteen bytes, one card block; WriteCardInfo stages outgoing characters here and
    ''' ReadCardInfo copies the reply here before decoding it.
    ''' </summary>
    Private arrData(15) As Byte

    ''' <summary>
    ''' Connects in shared mode allowing T0 or T1, sends the UID request with Le 00 and hex-encodes
    ''' each reply byte before the status word. With cboUIDTypeIndex 0 a 6-byte reply such as 1A 2B
    ''' 3C 4D 90 00 returns "1A2B3C4D". On failure it shows a message box and returns an empty
    ''' string, which the GetBlockNInfo functions treat as their stop signal.
    ''' </summary>
    Public Function GetCardSerial(sReaderName As String) As String
        '--------------------------------------------------------
        '-- Command
        '-- FF CA 01 00 04 -- Get UID of FeliCa
        '-- FF CA 00 00 04 -- Get Serial Number of MifareCard
        '--------------------------------------------------------
        Dim sSerialNumber As String
        ' Connect to card
        retCode = ModWinsCard.SCardConnect(hContext, sReaderName, ModWinsCard.SCARD_SHARE_SHARED, ModWinsCard.SCARD_PROTOCOL_T0 Or ModWinsCard.SCARD_PROTOCOL_T1, hCard, Aprotocol)
        If retCode <> ModWinsCard.SCARD_S_SUCCESS Then
            MsgBox("Connection Failed." & GetScardErrMsg(retCode))
            Return ""
        End If

        ClearBuffers()

        SendBuff(0) = &HFF
        SendBuff(1) = &HCA
        SendBuff(2) = &H0
        SendBuff(3) = &H0
        SendBuff(4) = &H0
        sendBuffLen = 5

        If cboUIDTypeIndex = 0 Then
            RecvBuffLen = 6
        Else
            RecvBuffLen = 9
        End If

        PerformTransmitAPDU(apdu, sendBuffLen, RecvBuffLen, True)

        ' The status is read where the requested length puts it, so a shorter reply leaves the
        ' zeros from ClearBuffers there and is reported as a failure.
        If RecvBuff(RecvBuffLen - 2) = &H90 And RecvBuff(RecvBuffLen - 1) = &H0 Then
            Dim i As Integer
            ' Stopping at RecvBuffLen - 3 leaves out the two status bytes.
            For i = 0 To RecvBuffLen - 3
                sSerialNumber = sSerialNumber + String.Format("{0:X2}", RecvBuff(i))
            Next
            Return sSerialNumber
        Else
            MsgBox("Get Card Serial Number Fail")
            Return ""
        End If

    End Function

    ''' <summary>
    ''' Connects, loads the key of six FF bytes, authenticates block 8 and reads its 16 bytes. If
    ''' any step fails the result variable is never assigned, so Nothing is returned rather than an
    ''' empty string; a block of zero bytes reads back as 16 NUL characters, which passes the
    ''' empty-string test.
    ''' </summary>
    Public Function GetBlock8Info(sReaderName As String) As String
        Dim BlockeMapInfoFromMifareCard As String

        If GetCardSerial(cmbReaderName) = "" Then

        Else
            'blocks 8-11 use the same authenticate string
            Dim isAuthenticate As Boolean = GetAuthenticate("8", "FF", "FF", "FF", "FF", "FF", "FF")
            If isAuthenticate = True Then
                Dim Block8DataFromMifareCard As String = ReadCardInfo(8, 16)
                If Block8DataFromMifareCard <> "" Then
                    BlockeMapInfoFromMifareCard = Block8DataFromMifareCard
                Else
                End If

            Else
            End If
        End If
        Return BlockeMapInfoFromMifareCard

    End Function

    ''' <summary>
    ''' Same sequence as GetBlock8Info for block 9, with the same Nothing result on any failure.
    ''' </summary>
    Public Function GetBlock9Info(sReaderName As String) As String
        Dim BlockeMapInfoFromMifareCard As String

        If GetCardSerial(cmbReaderName) = "" Then

        Else
            'blocks 8-11 use the same authenticate string
            Dim isAuthenticate As Boolean = GetAuthenticate("9", "FF", "FF", "FF", "FF", "FF", "FF")
            If isAuthenticate = True Then
                Dim Block9DataFromMifareCard As String = ReadCardInfo(9, 16)
                If Block9DataFromMifareCard <> "" Then
                    BlockeMapInfoFromMifareCard = Block9DataFromMifareCard
                Else
                End If

            Else
            End If
        End If
        Return BlockeMapInfoFromMifareCard

    End Function

    ''' <summary>
    ''' Same sequence for block 10; block 11, the sector trailer, is refused by the trailer check in
    ''' GetAuthenticate.
    ''' </summary>
    Public Function GetBlock10Info(sReaderName As String) As String
        Dim BlockeMapInfoFromMifareCard As String

        If GetCardSerial(cmbReaderName) = "" Then

        Else
            'blocks 8-11 use the same authenticate string
            Dim isAuthenticate As Boolean = GetAuthenticate("10", "FF", "FF", "FF", "FF", "FF", "FF")
            If isAuthenticate = True Then
                Dim Block10DataFromMifareCard As String = ReadCardInfo(10, 16)
                If Block10DataFromMifareCard <> "" Then
                    BlockeMapInfoFromMifareCard = Block10DataFromMifareCard
                Else
                End If

            Else
            End If
        End If
        Return BlockeMapInfoFromMifareCard

    End Function

    ''' <summary>
    ''' Sends an update-binary APDU (FF D6 00 block Lc data). It neither connects nor authenticates,
    ''' so GetCardSerial and GetAuthenticate for the block must have succeeded first. Returns True
    ''' only on 90 00.
    ''' </summary>
    Public Function WriteCardInfo(sBlockId As String, iWriteLength As Integer, sWriteData As String) As Boolean
        Dim SWriteData1 As String
        Dim iBlock As Integer
        Dim iLength As Integer
        Dim i As Integer
        Dim sAsc As String

        ' Block 7 gives 8 Mod 4 = 0 and is refused; block 8 gives 1 and passes. An empty sBlockId
        ' gets past this test because Val("") is 0, and is caught by the next one.
        If (1 + Val(sBlockId)) Mod 4 = 0 Then
            MsgBox("This block is for Sector Trailer. Can not be edited")
            Return False
        End If

        If sBlockId = "" Then
            MsgBox("Please provide input for block no")
            Return False
        End If

        SWriteData1 = sWriteData

        ' Each character becomes its code as a hex literal string, converted back to a number on
        ' assignment: "A" gives 65, "&H41", stored as 65. sWriteData may hold at most 16
        ' characters, the size of arrData.
        For i = 0 To SWriteData1.Length - 1
            sAsc = "&H" & Asc(SWriteData1.Substring(i, 1)).ToString("x").ToUpper
            arrData(i) = sAsc
        Next i

        ClearBuffers()

        iBlock = Val(sBlockId)
        iLength = Val(iWriteLength)

        SendBuff(0) = &HFF
        SendBuff(1) = &HD6
        SendBuff(2) = &H0
        SendBuff(3) = iBlock
        ' Lc comes from iWriteLength, not from the data; bytes past the data are zeros left by
        ' ClearBuffers, so writing "AB" with length 16 sends 41 42 and fourteen 00 bytes.
        SendBuff(4) = iLength
        For i = 0 To SWriteData1.Length - 1
            SendBuff(5 + i) = arrData(i)
        Next i

        sendBuffLen = SendBuff(4) + 5
        RecvBuffLen = 2

        PerformTransmitAPDU(apdu, sendBuffLen, RecvBuffLen, True)

        If RecvBuff(RecvBuffLen - 2) = &H90 And RecvBuff(RecvBuffLen - 1) = &H0 Then
            Return True
        Else
            Return False
        End If

    End Function

    ''' <summary>
    ''' Unlisted codes give "?". The &amp;H8010xxxx literals are Integers with the sign bit set, so
    ''' they match the signed retCode directly.
    ''' </summary>
    Public Function GetScardErrMsg(ReturnCode As Integer) As String
        Select Case ReturnCode
            Case &H80100002
                Return "The action was canceled by an SCardCancel request."
            Case &H8010000E
                Return "The system could not dispose of the media in the requested manner."
            Case &H8010001C
                Return "The smart card does not meet minimal requirements for support."
            Case &H8010001B
                Return "The reader driver didn't produce a unique reader name."
            Case &H80100008
                Return "The data buffer for returned data is too small for the returned data."
            Case &H80100015
                Return "An ATR string obtained from the registry is not a valid ATR string."
            Case &H80100003
                Return "The supplied handle was invalid."
            Case &H80100004
                Return "One or more of the supplied parameters could not be properly interpreted."
            Case &H80100005
                Return "Registry startup information is missing or invalid."
            Case &H80100011
                Return "One or more of the supplied parameter values could not be properly interpreted."
            Case &H80100010
                Return "The reader or card is not ready to accept commands."
            Case &H80100016
                Return "An attempt was made to end a non-existent transaction."
            Case &H80100006
                Return "Not enough memory available to complete this command."
            Case &H8010001D
                Return "The smart card resource manager is not running."
            Case &H8010000C
                Return "The operation requires a smart card, but no smart card is currently in the device."
            Case &H80100019
                Return "The PCI receive buffer was too small."
            Case &H8010000F
                Return "The requested protocols are incompatible with the protocol currently in use with the card."
            Case &H80100017
                Return "The specified reader is not currently available for use."
            Case &H8010001A
                Return "The reader driver does not meet minimal requirements for support."
            Case &H8010001E
                Return "The smart card resource manager has shut down."
            Case &H8010000B
                Return "The smart card cannot be accessed because of other outstanding connections."
            Case &H80100012
                Return "The action was canceled by the system, presumably to log off or shut down."
            Case &H8010000A
                Return "The user-specified timeout value has expired."
            Case &H8010000D
                Return "The specified smart card name is not recognized."
            Case &H80100009
                Return "The specified reader name is not recognized."
            Case &H80100013
                Return "An internal communications error has been detected."
            Case &H80100001
                Return "An internal consistency check failed."
            Case &H80100014
                Return "An internal error has been detected, but the source is unknown."
            Case &H80100007
                Return "An internal consistency timer has expired."
            Case 0
                Return "No error was encountered."
            Case &H80100069
                Return "The smart card has been removed, so that further communication is not possible."
            Case &H80100068
                Return "The smart card has been reset, so any shared state information is invalid."
            Case &H80100067
                Return "Power has been removed from the smart card, so that further communication is not possible."
            Case &H80100066
                Return "The smart card is not responding to a reset."
            Case &H80100065
                Return "The reader cannot communicate with the card, due to ATR string configuration conflicts."
            Case Else
                Return "?"
        End Select
    End Function

    ''' <summary>
    ''' Zeros indices 0 to 128 of both buffers, enough for the longest reply requested here (18
    ''' bytes for a 16-byte read).
    ''' </summary>
    Private Sub ClearBuffers()
        Dim i As Long
        For i = 0 To 128
            RecvBuff(i) = 0
            SendBuff(i) = 0
        Next
    End Sub

    ''' <summary>
    ''' Transmits the first SendLength bytes of SendBuff on hCard and puts the reply in RecvBuff.
    ''' Lengths are passed by value, so callers assume the card replied with exactly the length they
    ''' asked for; a length above 255 would not fit the Byte parameters. A failed transmit returns
    ''' silently, leaving RecvBuff as it was.
    ''' </summary>
    Private Sub PerformTransmitAPDU(ByRef apdu As APDURec, ByVal SendLength As Byte, ByVal RecvBuffLen As Byte, ByVal DataFlag As Boolean)
        Dim pioSendRequest As SCARD_IO_REQUEST
        Dim pioRecvRequest As SCARD_IO_REQUEST
        Dim i As Integer
        Dim sApduHex As String

        pioSendRequest.dwProtocol = Aprotocol
        pioSendRequest.cbPciLength = Len(pioSendRequest)

        pioRecvRequest.dwProtocol = Aprotocol
        pioRecvRequest.cbPciLength = Len(pioRecvRequest)

        retCode = ModWinsCard.SCardTransmit(hCard, pioSendRequest, SendBuff, SendLength, pioRecvRequest, RecvBuff, RecvBuffLen)

        If retCode <> ModWinsCard.SCARD_S_SUCCESS Then
            Return
        End If

        sApduHex = ""
        For i = 0 To SendLength - 1
            sApduHex = sApduHex + " " + String.Format("{0:X2}", SendBuff(i))
        Next

        sApduHex = ""
        For i = 0 To RecvBuffLen - 1
            sApduHex = sApduHex + " " + String.Format("{0:X2}", RecvBuff(i))
        Next

    End Sub

    ''' <summary>
    ''' Sends two APDUs in order: the first loads the six key bytes into the reader, the second
    ''' authenticates the block against that key. Returns True only when both answer 90 00.
    ''' </summary>
    Public Function GetAuthenticate(sBlockId As String, sKey1 As String, sKey2 As String, sKey3 As String, sKey4 As String, sKey5 As String, sKey6 As String) As Boolean
        '--------------------------------------------------------
        '-- Command
        'FF 82 00 60 06 [Key1 .. Key6] -- load Key A
        'FF 86 00 00 05 01 00 [block no] 60 [Key Location]
        '-------------------------------------------------------
        Dim bBlock As Integer
        Dim bKeyA1 As Integer
        Dim bKeyA2 As Integer
        Dim bKeyA3 As Integer
        Dim bKeyA4 As Integer
        Dim bKeyA5 As Integer
        Dim bKeyA6 As Integer

        If sBlockId = "" Then
            MsgBox("Please provide input for block no")
            Return False
        End If

        If sKey1 = "" Or sKey2 = "" Or sKey3 = "" Or sKey4 = "" Or sKey5 = "" Or sKey6 = "" Then
            MsgBox("One or more of the key is empty")
            Return False
        End If

        ' Block 11 is refused here although it shares sector 2 with blocks 8 to 10.
        If (1 + Val(sBlockId)) Mod 4 = 0 Then
            MsgBox("This block is for Sector Trailer. Can not be edited")
            Return False
        End If

        SendBuff(0) = &HFF 'class byte
        SendBuff(1) = &H82 'INS
        SendBuff(2) = &H0 'P1 (fixed to &H00)
        SendBuff(3) = &H60 'P2 (Authentication type) &H60 - for Key A;&H61 - for Key B
        SendBuff(4) = &H6 'Number of bytes to send
        'six bytes authentication key


        bKeyA1 = Val("&H" & sKey1)
        bKeyA2 = Val("&H" & sKey2)
        bKeyA3 = Val("&H" & sKey3)
        bKeyA4 = Val("&H" & sKey4)
        bKeyA5 = Val("&H" & sKey5)
        bKeyA6 = Val("&H" & sKey6)
        ' Each key part was read as hex by prefixing &H, so "FF" becomes 255.
        SendBuff(5) = bKeyA1
        SendBuff(6) = bKeyA2
        SendBuff(7) = bKeyA3
        SendBuff(8) = bKeyA4
        SendBuff(9) = bKeyA5
        SendBuff(10) = bKeyA6

        ' Six key bytes plus the five header bytes gives 11.
        sendBuffLen = SendBuff(4) + 5
        RecvBuffLen = 2

        PerformTransmitAPDU(apdu, sendBuffLen, RecvBuffLen, True)

        If RecvBuff(RecvBuffLen - 2) = &H90 And RecvBuff(RecvBuffLen - 1) = &H0 Then
        Else
            Return False
        End If

        'Performing authentication
        bBlock = Val(sBlockId)
        ' Clears the load-key reply so the next status test sees only the authenticate reply.
        ClearBuffers()


        SendBuff(0) = &HFF
        SendBuff(1) = &H86
        SendBuff(2) = &H0
        SendBuff(3) = &H0
        SendBuff(4) = &H5
        SendBuff(5) = &H1
        SendBuff(6) = &H0
        SendBuff(7) = bBlock

        SendBuff(8) = &H60
        SendBuff(9) = &H20  'sec 2, key 0 auth key locaion on reader location

        sendBuffLen = 10
        RecvBuffLen = 2

        PerformTransmitAPDU(apdu, sendBuffLen, RecvBuffLen, True)


        If RecvBuff(RecvBuffLen - 2) = &H90 And RecvBuff(RecvBuffLen - 1) = &H0 Then
            Return True
        Else
            Return False
        End If


    End Function

    ''' <summary>
    ''' Sends a read-binary APDU (FF B0 00 block Le) and expects Le bytes plus the status word, so a
    ''' 16-byte read asks for 18. iReadLength may be at most 16.
    ''' </summary>
    Private Function ReadCardInfo(iBlock As Integer, iReadLength As Integer) As String
        Dim sResult As String
        Dim i As Integer

        If (1 + Val(iBlock)) Mod 4 = 0 Then
            MsgBox("This block is for Sector Trailer. Can not be edited")
            Return ""
        End If

        ClearBuffers()

        Dim asciiEncoding As Encoding = Encoding.ASCII

        Dim iiBlock As Integer
        Dim iiReadLength As Integer

        iiBlock = Val(iBlock)
        iiReadLength = Val(iReadLength)

        SendBuff(0) = &HFF
        SendBuff(1) = &HB0
        SendBuff(2) = &H0
        SendBuff(3) = iiBlock      'block no
        SendBuff(4) = iiReadLength     'bytes to read

        sendBuffLen = 5
        RecvBuffLen = SendBuff(4) + 2

        PerformTransmitAPDU(apdu, sendBuffLen, RecvBuffLen, True)


        If RecvBuff(RecvBuffLen - 2) = &H90 And RecvBuff(RecvBuffLen - 1) = &H0 Then

            For i = 0 To SendBuff(4) - 1
                arrData(i) = RecvBuff(i)
            Next

            ' Decodes all 16 bytes of arrData, so the result is 16 characters; zero bytes become
            ' NUL characters and bytes above 127 become "?".
            sResult = asciiEncoding.GetString(arrData)
            Return sResult
        Else
            MsgBox("Read Record Fail")
            Return ""
        End If


    End Function


End Module
