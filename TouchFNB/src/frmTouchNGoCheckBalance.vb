' Reads a Touch 'n Go card's balance through a payment terminal on a serial port and shows the
' card number, expiry and balance on the form. Clicking Check Now opens the port and CheckBalance
' builds a fixed-width ASCII request, which mSerialPort_Send frames as STX, payload, a
' four-hex-digit Fletcher16 checksum and ETX. SerialPort1_DataReceived collects the reply bytes
' between STX and ETX in shared buffers and verifies the checksum. A good frame is handed to the
' UI thread for ProcessTouchNGOResponse, which parses fixed character offsets. The port is closed
' after each complete reply, so every check has to reopen it.
Imports System.IO.Ports
Imports System.Text

Public Class frmTouchNGoCheckBalance

    ''' <summary>
    ''' ProcessTouchNGOResponse clears the first six of these fields before parsing each reply, and
    ''' it fills ErrorMessage and Failed when the reply code is not "00".
    ''' </summary>
    Public Status As Boolean
    Public Failed As Boolean
    Public Balance As Decimal
    Public CardNumber As String
    Public ApprovalCode As String
    Public ErrorMessage As String
    Public TransactionNumber As String
    Public DocumentNo As String
    Public PaymentCode As String
    Public TerminalID As String


    ''' <summary>
    ''' Supplies the Fletcher16 checksum, used both to sign outgoing frames and to verify replies.
    ''' </summary>
    Dim NewTouchNGO As New TOUCHNGO

    ''' <summary>
    ''' These fields are Shared, so every instance of the form uses one receive buffer and state;
    ''' Load resets the length and state. New Byte(1024) gives 1025 bytes (indices 0–1024), so the
    ''' terminator written at mRespLength stays in bounds even when the length reaches its cap of
    ''' 1024.
    ''' </summary>
    Private Shared mRespLength As Short
    Private Shared mRespBuffer As Byte() = New Byte(1024) {}
    Private Shared mRespState As Byte

    Private Sub btnCheckNow_Click(sender As Object, e As EventArgs) Handles btnCheckNow.Click
        Try
            lblCardNo.Text = ""
            lblExpiryDate.Text = ""
            lblCardBalance.Text = ""
            ' The port is closed before PortName is set, because SerialPort refuses a PortName
            ' change while open; this also drops a port left open by an unfinished frame.
            SerialPort1.Close()
            SerialPort1.PortName = sTouchNGOPortName

            If Not SerialPort1.IsOpen Then
                SerialPort1.Open()
            End If

        Catch ex As Exception
            CatchError(19999, "Error Open Port", ex.Message)
            Exit Sub
        End Try

        ' The reply arrives later and asynchronously through SerialPort1_DataReceived, not as a
        ' return value.
        CheckBalance()
    End Sub

    Private Sub frmTouchNGoCheckBalance_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        mRespBuffer(1023) = 0
        mRespLength = 0
        mRespState = 0
        ' This is a Shared setting, so it turns off the cross-thread check for every control in
        ' the process, not just this form.
        Control.CheckForIllegalCrossThreadCalls = False
        ' If either credential is blank, the form is closed during Load and never used.
        If sTouchNGOAccessID = "" Or sTouchNGOTerminalID = "" Then
            ShowWaitDialog("TouchNGo TerminalID or Access Code is Blank." & vbLf & "TouchNGO Check Balance Failed.", True, "")
            Call Me.Close()
        End If
    End Sub

    Private Sub LoginTouchNGo()
        Try

            Dim buffer As Byte() = New Byte(1024 - 1) {}
            Dim mesgLength As Short = 0

            ' Build message header...

            Array.Copy(Encoding.ASCII.GetBytes("02"), 0, buffer, mesgLength, 2) 'Transaction Type
            mesgLength += 2

            Array.Copy(Encoding.ASCII.GetBytes("060"), 0, buffer, mesgLength, 3) 'Process Code
            mesgLength += 3

            Array.Copy(Encoding.ASCII.GetBytes(sTouchNGOTerminalID), 0, buffer, mesgLength, 8) 'TerminalID
            mesgLength += 8

            Array.Copy(Encoding.ASCII.GetBytes(sTouchNGOAccessID), 0, buffer, mesgLength, 8) 'Access Code
            mesgLength += 8

            Dim sOperator As String = frmLogin.sCashier
            Array.Copy(Encoding.ASCII.GetBytes(sOperator.PadRight(8)), 0, buffer, mesgLength, 8) 'Operator ID
            mesgLength += 8

            Array.Copy(Encoding.ASCII.GetBytes("000"), 0, buffer, mesgLength, 3) 'Pump Number
            mesgLength += 3

            mSerialPort_Send(buffer, mesgLength)
        Catch ex As Exception
            MessageBox.Show(ex.ToString(), "Exception")
        End Try
    End Sub


    ''' <summary>
    ''' A frame is 0x02, the payload, four uppercase hex digits of the payload's Fletcher16
    ''' checksum, then 0x03.
    ''' </summary>
    Private Sub mSerialPort_Send(buffer As Byte(), length As Short)
        Try


            ' Ten bytes are allocated, but at most five are used: first the lone STX, then the
            ' checksum digits at 0–3 and the ETX at 4.
            Dim footer As Byte() = New Byte(10 - 1) {}

            ' Calculate checksum (CRC/XOR/etc)
            Dim crcVal As UShort = NewTouchNGO.Fletcher16(buffer, length)

            ' Send STX
            footer(0) = &H2
            SerialPort1.Write(footer, 0, 1)

            ' SEND MESSAGE BUFFER
            SerialPort1.Write(buffer, 0, length)

            ' Convert checksum (CRC/XOR/etc) to Hex String
            Dim strCrcVal As String = [String].Format("{0:X4}", crcVal)

            ' Send checksum (CRC/XOR/etc)
            Array.Copy(Encoding.ASCII.GetBytes(strCrcVal), 0, footer, 0, 4)


            ' Send ETX
            footer(4) = &H3
            ' For CheckBalance's 40-byte payload, the wire frame is 1 + 40 + 4 + 1 = 46 bytes.
            SerialPort1.Write(footer, 0, 5)


        Catch ex As Exception
            MessageBox.Show(ex.ToString(), "Exception")
        End Try
    End Sub
    ''' <summary>
    ''' The request payload is 2+3+10+6+8+8+3 = 40 bytes; invoice number and amount are all zeros
    ''' for a balance query.
    ''' </summary>
    Private Sub CheckBalance()
        Try

            Dim buffer As Byte() = New Byte(1024 - 1) {}
            Dim mesgLength As Short = 0

            ' Build message header...

            Array.Copy(Encoding.ASCII.GetBytes("01"), 0, buffer, mesgLength, 2) 'Transaction Type
            mesgLength += 2

            Array.Copy(Encoding.ASCII.GetBytes("010"), 0, buffer, mesgLength, 3) 'Process Code
            mesgLength += 3

            Array.Copy(Encoding.ASCII.GetBytes("0000000000"), 0, buffer, mesgLength, 10) 'Invoice No
            mesgLength += 10

            Array.Copy(Encoding.ASCII.GetBytes("000000"), 0, buffer, mesgLength, 6) 'Amount
            mesgLength += 6

            ' Array.Copy takes exactly 8 bytes, so a terminal ID shorter than 8 characters throws
            ' and lands in the Catch, and a longer one is truncated.
            Array.Copy(Encoding.ASCII.GetBytes(sTouchNGOTerminalID), 0, buffer, mesgLength, 8) 'TerminalID
            mesgLength += 8

            Dim sOperator As String = frmLogin.sCashier
            ' PadRight(8) fills short cashier names with spaces; a name longer than 8 characters
            ' is cut to its first 8 by the fixed copy length.
            Array.Copy(Encoding.ASCII.GetBytes(sOperator.PadRight(8)), 0, buffer, mesgLength, 8) 'Operator ID
            mesgLength += 8

            Array.Copy(Encoding.ASCII.GetBytes("000"), 0, buffer, mesgLength, 3) 'Pump Number
            mesgLength += 3

            mSerialPort_Send(buffer, mesgLength)
        Catch ex As Exception
            MessageBox.Show(ex.ToString(), "Exception")
        End Try
    End Sub
    Private Sub ProcessResponse(ByVal response As String)
        Try
            If response.Substring(0, 2) = "01" Then
                lblCardNo.Text = response.Substring(7, 18)
                lblExpiryDate.Text = response.Substring(31, 2) & "-" & response.Substring(29, 2) & "-" & response.Substring(25, 4)
                lblCardBalance.Text = CDec(response.Substring(63, 10)) / 100
            Else
                ShowWaitDialog("Invalid Response Message " & response, True, "")
            End If
        Catch ex As Exception
            MessageBox.Show(ex.ToString(), "Exception")
        End Try
    End Sub
    ''' <summary>
    ''' Runs on a serial-port worker thread, not the UI thread. Reply handling that touches the
    ''' form is passed to the UI thread with BeginInvoke.
    ''' </summary>
    Private Sub SerialPort1_DataReceived(sender As Object, e As SerialDataReceivedEventArgs) Handles SerialPort1.DataReceived
        Dim readBuffer As Integer
        Dim readIndex As Integer
        Dim readLength As Integer

        Dim rcvStr As String
        Dim errStr As String
        Dim temp As UShort
        Dim strCRC As Byte()

        Try

            ' Only the bytes already buffered when the event fires are read; later bytes raise
            ' another DataReceived event and resume with the shared state.
            readLength = SerialPort1.BytesToRead - 1
            For readIndex = 0 To readLength
                readBuffer = SerialPort1.ReadByte()

                ' ReadByte returns -1 at end of stream.
                If -1 = readBuffer Then
                    Exit For
                End If

                ' Any STX restarts the frame, discarding partial data from an earlier unterminated
                ' frame.
                If 2 = readBuffer Then
                    ' receiving STX
                    mRespLength = 0
                    mRespState = 1
                ElseIf 3 = readBuffer Then
                    ' receiving ETX

                    ' terminate STRING
                    mRespBuffer(mRespLength) = 0
                    ' The whole 1025-byte buffer is decoded, including stale bytes past the
                    ' terminator, so all later parsing relies only on fixed offsets within
                    ' mRespLength.
                    rcvStr = Encoding.ASCII.GetString(mRespBuffer)

                    ' Received message's CRC/XOR/etc
                    temp = NewTouchNGO.Fletcher16(mRespBuffer, mRespLength - 4)
                    strCRC = NewTouchNGO.StringToByteArray(rcvStr.Substring(mRespLength - 4, 4), 4)

                    ' The last four collected bytes hold the sender's checksum as hex text; for
                    ' example, with mRespLength 84, bytes 0–79 are checked and compared with
                    ' characters 80–83, formatted the same way.
                    If [String].Format("{0:X4}", temp) = rcvStr.Substring(mRespLength - 4, 4) Then
                        ' BeginInvoke queues the parsing on the UI thread without blocking the
                        ' serial thread.
                        Me.BeginInvoke(New Action(Of String)(AddressOf ProcessTouchNGOResponse), rcvStr)
                    Else
                        errStr = "CRC error! - Expecting "
                        errStr += [String].Format("0x{0:X4}", temp)
                        errStr += ", received 0x" + rcvStr.Substring(mRespLength - 4, 4)
                        Dim crcMsg As String = errStr
                        Me.BeginInvoke(New Action(Sub() CatchError(29999, "TouchNGO CRC Error", crcMsg)))

                    End If

                    ' The state is reset whether or not the checksum matched, so the next frame
                    ' needs a fresh STX, and the port-closing test below sees an idle state.
                    mRespState = 0
                    mRespLength = 0
                Else
                    ' Bytes outside an STX…ETX frame are dropped, and once 1024 bytes are
                    ' collected, further payload bytes are ignored until ETX.
                    If (1 = mRespState) And (1024 > mRespLength) Then
                        mRespBuffer(mRespLength) = CByte(readBuffer)
                        mRespLength += 1
                    End If
                End If

            Next
        Catch ex As Exception
            MessageBox.Show(ex.ToString(), "Exception")
        End Try

        ' The port is closed once no frame is in progress, so btnCheckNow_Click reopens it for each
        ' check.
        If mRespState = 0 AndAlso SerialPort1.IsOpen Then
            SerialPort1.Close()
        End If
    End Sub

    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        ' Dispose both closes the form and releases it, including SerialPort1's component.
        Call Me.Dispose()
    End Sub

    ''' <summary>
    ''' The reply string starts with the bytes after STX; characters 5–6 carry the result code, with
    ''' "00" meaning success.
    ''' </summary>
    Private Sub ProcessTouchNGOResponse(ByVal response As String)
        ' Assigning Nothing sets the Boolean fields to False and Balance to 0.
        Status = Nothing
        Balance = Nothing
        CardNumber = ""
        ApprovalCode = ""
        ErrorMessage = ""
        Failed = Nothing
        Try
            If response.Substring(5, 2) = "00" Then
                ' Characters 7–24 are the card number, and characters 25–32 are shown as 31–32,
                ' 29–30, then 25–28, joined by dashes.
                lblCardNo.Text = response.Substring(7, 18)
                lblExpiryDate.Text = response.Substring(31, 2) & "-" & response.Substring(29, 2) & "-" & response.Substring(25, 4)
                ' The balance is ten digits in cents; for example, "0000001550" becomes 1550 / 100
                ' = 15.5, shown through implicit conversion to text.
                lblCardBalance.Text = CDec(response.Substring(63, 10)) / 100
            Else
                ' A code not listed here leaves ErrorMessage blank, but the dialog still shows and
                ' Failed is still set.
                Select Case response.Substring(5, 2)
                    Case "01"
                        ErrorMessage = "Not TNG card"
                    Case "02"
                        ErrorMessage = "Retail payment not allowed"
                    Case "03"
                        ErrorMessage = "Invalid issuer flag"
                    Case "04"
                        ErrorMessage = "Invalid sold flag"
                    Case "05"
                        ErrorMessage = "Operation not allowed for autoreload card."
                    Case "06"
                        ErrorMessage = "Card expired."
                    Case "07"
                        ErrorMessage = "Invalid key version"
                    Case "08"
                        ErrorMessage = "Invalid card prefix"
                    Case "09"
                        ErrorMessage = "Invalid luhn number"
                    Case "10"
                        ErrorMessage = "Read card fail"
                    Case "11"
                        ErrorMessage = "Card already blacklist"
                    Case "12"
                        ErrorMessage = "Invalid purse value"
                    Case "13"
                        ErrorMessage = "Negative purse"
                    Case "14"
                        ErrorMessage = "Insufficient purse"
                    Case "15"
                        ErrorMessage = "Invalid card transaction number"
                    Case "16"
                        ErrorMessage = "Card transaction number reached limit"
                    Case "17"
                        ErrorMessage = "Expected data not found in card."
                    Case "18"
                        ErrorMessage = "Card blacklisted"
                    Case "19"
                        ErrorMessage = "Invalid card issuer"
                    Case "20"
                        ErrorMessage = "Exceed purse limit"
                    Case "21"
                        ErrorMessage = "Exceed daily payment limit."
                    Case "22"
                        ErrorMessage = "Transaction failed, please try again."
                    Case "98"
                        ErrorMessage = "Card not found"
                    Case "99"
                        ErrorMessage = "Error. Please Check Device or Login Host."

                End Select
                ShowWaitDialog("Invalid Card" & Environment.NewLine & "Code: " & response.Substring(5, 2) & " " & ErrorMessage & Environment.NewLine & Environment.NewLine & "Please Contact TouchNGo", True, "")
                Failed = True
            End If
        Catch ex As Exception
            MessageBox.Show(ex.ToString(), "Exception")
        End Try

    End Sub

End Class
