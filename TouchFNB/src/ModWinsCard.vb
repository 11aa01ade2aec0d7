Imports System.Runtime.InteropServices

''' <summary>
''' PC/SC calls of the system's smart-card service (WinSCard.dll; Mono maps it to pcsc-lite where a
''' dllmap is given), as the theme-park MIFARE reader uses them, and the codes they return.
''' </summary>
Module ModWinsCard
    ''' <summary>
    ''' Every PC/SC call returns one of these Integer codes, and only zero means success. Callers
    ''' compare the result against the codes below.
    ''' </summary>
    Public Const SCARD_S_SUCCESS As Integer = 0
    Public Const SCARD_SCOPE_USER As Integer = 0
    ''' <summary>
    ''' Shared mode lets other applications use the same reader while this connection is open.
    ''' </summary>
    Public Const SCARD_SHARE_SHARED As Integer = 2
    ''' <summary>
    ''' The protocols are bit flags. Or-ing them (1 Or 2 = 3) lets the reader pick either one, and
    ''' SCardConnect reports the one it chose.
    ''' </summary>
    Public Const SCARD_PROTOCOL_T0 As Integer = 1
    Public Const SCARD_PROTOCOL_T1 As Integer = 2

    ''' <summary>
    ''' These hex literals have the high bit set, so VB types them as negative Integers. For
    ''' example, &amp;H80100001 is -2146435071, which lets them match the Integer return values
    ''' directly.
    ''' </summary>
    Public Const SCARD_F_INTERNAL_ERROR As Integer = &H80100001
    Public Const SCARD_E_CANCELLED As Integer = &H80100002
    Public Const SCARD_E_INVALID_HANDLE As Integer = &H80100003
    Public Const SCARD_E_INVALID_PARAMETER As Integer = &H80100004
    Public Const SCARD_E_INVALID_TARGET As Integer = &H80100005
    Public Const SCARD_E_NO_MEMORY As Integer = &H80100006
    Public Const SCARD_F_WAITED_TOO_LONG As Integer = &H80100007
    Public Const SCARD_E_INSUFFICIENT_BUFFER As Integer = &H80100008
    Public Const SCARD_E_UNKNOWN_READER As Integer = &H80100009
    Public Const SCARD_E_TIMEOUT As Integer = &H8010000A
    Public Const SCARD_E_SHARING_VIOLATION As Integer = &H8010000B
    Public Const SCARD_E_NO_SMARTCARD As Integer = &H8010000C
    Public Const SCARD_E_UNKNOWN_CARD As Integer = &H8010000D
    Public Const SCARD_E_CANT_DISPOSE As Integer = &H8010000E
    Public Const SCARD_E_PROTO_MISMATCH As Integer = &H8010000F
    Public Const SCARD_E_NOT_READY As Integer = &H80100010
    Public Const SCARD_E_INVALID_VALUE As Integer = &H80100011
    Public Const SCARD_E_SYSTEM_CANCELLED As Integer = &H80100012
    Public Const SCARD_F_COMM_ERROR As Integer = &H80100013
    Public Const SCARD_F_UNKNOWN_ERROR As Integer = &H80100014
    Public Const SCARD_E_INVALID_ATR As Integer = &H80100015
    Public Const SCARD_E_NOT_TRANSACTED As Integer = &H80100016
    Public Const SCARD_E_READER_UNAVAILABLE As Integer = &H80100017
    Public Const SCARD_E_PCI_TOO_SMALL As Integer = &H80100019
    Public Const SCARD_E_READER_UNSUPPORTED As Integer = &H8010001A
    Public Const SCARD_E_DUPLICATE_READER As Integer = &H8010001B
    Public Const SCARD_E_CARD_UNSUPPORTED As Integer = &H8010001C
    Public Const SCARD_E_NO_SERVICE As Integer = &H8010001D
    Public Const SCARD_E_SERVICE_STOPPED As Integer = &H8010001E
    Public Const SCARD_W_UNSUPPORTED_CARD As Integer = &H80100065
    Public Const SCARD_W_UNRESPONSIVE_CARD As Integer = &H80100066
    Public Const SCARD_W_UNPOWERED_CARD As Integer = &H80100067
    Public Const SCARD_W_RESET_CARD As Integer = &H80100068
    Public Const SCARD_W_REMOVED_CARD As Integer = &H80100069

    ''' <summary>
    ''' Sequential layout keeps the native field order: protocol first, then length.
    ''' </summary>
    <StructLayout(LayoutKind.Sequential)>
    Public Structure SCARD_IO_REQUEST
        Public dwProtocol As Integer
        ''' <summary>
        ''' This is the size of the whole structure, 8 bytes for these two Integers.
        ''' </summary>
        Public cbPciLength As Integer
    End Structure

    ''' <summary>One command to the card: class, instruction and parameter bytes.</summary>
    Public Structure APDURec
        Public bCLA As Byte
        Public bINS As Byte
        Public bP1 As Byte
        Public bP2 As Byte
        ''' <summary>
        ''' Under ISO 7816 T=0, P3 is the length byte that follows P1 and P2 in the command header.
        ''' </summary>
        Public bP3 As Byte
    End Structure

    ''' <summary>
    ''' The reserved arguments are passed as 0. phContext receives the context handle that
    ''' SCardListReaders and SCardConnect need.
    ''' </summary>
    Public Declare Function SCardEstablishContext Lib "WinSCard.dll" (ByVal dwScope As Integer, ByVal pvReserved1 As Integer, ByVal pvReserved2 As Integer, ByRef phContext As IntPtr) As Integer
    ''' <summary>
    ''' A Declare passes a ByVal String so that native writes come back into it, so the buffer must
    ''' already hold pcchReaders characters. The reader names come back separated by null
    ''' characters.
    ''' </summary>
    Public Declare Ansi Function SCardListReaders Lib "WinSCard.dll" Alias "SCardListReadersA" (ByVal hContext As IntPtr, ByVal mszGroups As String, ByVal mszReaders As String, ByRef pcchReaders As Integer) As Integer
    Public Declare Ansi Function SCardConnect Lib "WinSCard.dll" Alias "SCardConnectA" (ByVal hContext As IntPtr, ByVal szReader As String, ByVal dwShareMode As Integer, ByVal dwPreferredProtocols As Integer, ByRef phCard As IntPtr, ByRef pdwActiveProtocol As Integer) As Integer
    ''' <summary>
    ''' pcbRecvLength goes in as the receive buffer size and comes back as the byte count. The last
    ''' two received bytes are the card's status word, 90 00 on success.
    ''' </summary>
    Public Declare Function SCardTransmit Lib "WinSCard.dll" (ByVal hCard As IntPtr, ByRef pioSendRequest As SCARD_IO_REQUEST, ByVal pbSendBuffer As Byte(), ByVal cbSendLength As Integer, ByRef pioRecvRequest As SCARD_IO_REQUEST, ByVal pbRecvBuffer As Byte(), ByRef pcbRecvLength As Integer) As Integer
End Module
