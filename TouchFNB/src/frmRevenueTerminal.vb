' Runs one card, QR or void payment against a serial-port payment terminal from a modal dialog,
' then reports the outcome back to frmPayment. On Shown, the port is probed, a request frame is
' built as a hex string and written as raw bytes, and the form then waits for the terminal.
' Incoming bytes arrive on the serial thread, are turned into hex text, and are marshalled to the
' UI thread. There they are reassembled into whole frames, acknowledged and parsed. An approved
' reply is checked and stored through InsertPaymentSettle, and frmPayment.bIsRevenueRequestSuccess
' is set. Every other reply, a timeout or a cancel closes the form, which then puts frmPayment
' back on the CASH payment type.
Imports System.IO.Ports
Imports System.Text
Imports System.Threading

Public Class frmRevenueTerminal

    ''' <summary>
    ''' Holds the hex text of a frame that has not fully arrived yet. SetResponseTextEvent puts it
    ''' in front of the next piece that is received and clears it again.
    ''' </summary>
    Private sMessageReadBuffer As String = String.Empty
    ''' <summary>
    ''' The buffered hex text joined to the newest piece from the port. It is also written into
    ''' error logs when parsing fails.
    ''' </summary>
    Private sMessageReceived As String = String.Empty
    Private MyFilePath As String = String.Empty
    Public Enum TransmissionType
        Text
        Hex
    End Enum
    Public Enum MessageType
        Outgoing
        Normal
        Warning
        [Error]
    End Enum

    ''' <summary>
    ''' Backing fields for the public properties below. The caller sets them before showing the
    ''' form, and the request builders read them when the frame is built.
    ''' </summary>
    Private FCOMPort As String
    Private FPOSPaymentCode As String
    Private FTransactionCode As String
    Private FAmountTransaction As Decimal = 0.00
    Private FTransactionID As String
    Private FSTAN As String

    ''' <summary>
    ''' The parse methods fill their own local RevenueTerminalSalesResponse instances, so this
    ''' public field keeps whatever a caller puts in it.
    ''' </summary>
    Public newA920SalesResponse As New RevenueTerminalSalesResponse
    Private iCountDown As Integer
    ''' <summary>
    ''' Set only after a non-cancel request has been written. While it is True, Cancel and the
    ''' timeout send a terminal cancel instead of just disposing the form.
    ''' </summary>
    Private bIsTerminalHasSalesRequest As Boolean = False
    ''' <summary>
    ''' True once a cancel has been sent. ParseResponseText checks it so that the decline reply to a
    ''' POS-initiated cancel closes the form without a warning.
    ''' </summary>
    Private bIsPOSCancelRequest As Boolean = False
    Private bIsPOSCancelRequestSuccess As Boolean = False
    Private FDocumentNo As String
    ''' <summary>
    ''' Chosen by the caller. When True, Shown sends a void request keyed by STAN instead of a sale
    ''' request keyed by amount.
    ''' </summary>
    Public bIsVoidSales As Boolean = False

    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()
    End Sub

    Public Property COMPort() As String
        Get
            Return FCOMPort
        End Get
        Set(ByVal value As String)
            FCOMPort = value
        End Set
    End Property

    Public Property POSPaymentCode() As String
        Get
            Return FPOSPaymentCode
        End Get
        Set(ByVal value As String)
            FPOSPaymentCode = value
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

    Public Property AmountTransaction() As Decimal
        Get
            Return FAmountTransaction
        End Get
        Set(ByVal value As Decimal)
            FAmountTransaction = value
        End Set
    End Property

    Public Property TransactionID() As String
        Get
            Return FTransactionID
        End Get
        Set(ByVal value As String)
            FTransactionID = value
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
    ''' Runs before Shown. It captures the document number used by every log call and fills the
    ''' labels from the transaction code the caller set.
    ''' </summary>
    Private Sub FrmMobileTabletTerminalA920_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        bIsTerminalHasSalesRequest = False
        ' FDocumentNo comes from whatever row is current in frmMain.BSAccsm when the dialog loads,
        ' so that row must already be selected.
        Dim rowMenu As DataRow = CType(frmMain.BSAccsm.Current, DataRowView).Row
        FDocumentNo = rowMenu("DocumentNo").ToString
        ' Only codes "20", "21" and "26" get a label. Any other code leaves the type label blank
        ' and the amount label untouched, but the request is still sent later.
        If FTransactionCode = "20" Then
            lblTransactionType.Text = "Card Sale"
            lblTransactionAmount.Text = FAmountTransaction.ToString
        ElseIf FTransactionCode = "21" Then
            lblTransactionType.Text = "QR Code Sale"
            lblTransactionAmount.Text = FAmountTransaction.ToString
        ElseIf FTransactionCode = "26" Then
            lblTransactionType.Text = "Void Sale"
            lblTransactionAmount.Text = FAmountTransaction.ToString
        Else
            lblTransactionType.Text = ""

        End If

    End Sub

    Private Sub frmRevenueTerminal_Shown(sender As Object, e As EventArgs) Handles Me.Shown

        ' This aborts before any request is sent if the port cannot be opened. The close waits
        ' for the dialog's message loop: Mono raises Shown before it, and a form closed and
        ' disposed (FormClosed) by then leaves the screens beneath disabled.
        If Not CheckIsCOMPortReady() Then
            Me.BeginInvoke(New Action(AddressOf Me.Close))
            Exit Sub
        End If
        ' Starts the marquee and sends exactly one request. The void path uses FSTAN, and the sale
        ' path uses the amount and TransactionID.
        lblProcessMessage.Visible = True
        MarqueeProgressBarControl1.Properties.Stopped = False
        If bIsVoidSales = True Then
            ProcessTerminalRefundRequest()
        Else
            ProcessTerminalRequest()
        End If
    End Sub

    ''' <summary>
    ''' Probes the port by opening and closing it right away, so the real write in
    ''' SubmitTerminalRequest can open it again. Any exception, such as a missing or busy port,
    ''' shows the abort dialog and returns False.
    ''' </summary>
    Private Function CheckIsCOMPortReady() As Boolean
        Try
            SerialPort1.PortName = FCOMPort
            If Not SerialPort1.IsOpen Then
                SerialPort1.Open()
                SerialPort1.Close()
                Return True
            End If
        Catch ex As Exception
            ShowWaitDialog("Please Make Sure Serial Port " & FCOMPort & " is Available." & vbCrLf & "Process Abort !", True, "")
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Builds a sale request, where every field is given to the request object as hex text.
    ''' Example: "0" becomes "30" and FTransactionCode "20" becomes "3230".
    ''' </summary>
    Public Sub ProcessTerminalRequest()
        Dim newA920SalesRequest As New RevenueTerminalSalesRequest
        With newA920SalesRequest
            .RequestResponseIndicator = StringToHexString("0")
            .ResponseCode = StringToHexString("00")
            .MoreIndicator = StringToHexString("0")
            .TransactionCode = StringToHexString(FTransactionCode)
            ' The amount becomes 12 digits of cents with no decimal point. Example: 12.5 becomes
            ' "12.50", then "1250", then "000000001250", and each digit then becomes two hex
            ' characters. Invariant culture keeps the separator a "." so that Replace removes it.
            .F40_Amount_Transaction = StringToHexString(FAmountTransaction.ToString("0.00", System.Globalization.CultureInfo.InvariantCulture).Replace(".", "").PadLeft(12, "0"c))
            ' TransactionID is padded with spaces to 50 characters, giving 100 hex characters. A
            ' null TransactionID would throw here, before anything is sent.
            .F77_POS_Transation_ID = StringToHexString(TransactionID.PadRight(50, " "c))
        End With
        SubmitTerminalRequest(newA920SalesRequest.SalesRequestMessage, False)
    End Sub

    ''' <summary>
    ''' Sends the same frame layout as a sale, but with transaction code "96" and the current amount
    ''' and ID, so the terminal can drop its pending sale. The reply comes back through
    ''' ParseResponseText like any other.
    ''' </summary>
    Public Sub CancelTerminalRequest()
        Dim newA920SalesRequest As New RevenueTerminalSalesRequest
        With newA920SalesRequest
            .RequestResponseIndicator = StringToHexString("0")
            .ResponseCode = StringToHexString("00")
            .MoreIndicator = StringToHexString("0")
            ' A reply whose transaction code is "96" is handled in ParseResponseText as a cancel
            ' confirmation rather than a settlement.
            .TransactionCode = StringToHexString("96")
            .F40_Amount_Transaction = StringToHexString(FAmountTransaction.ToString("0.00", System.Globalization.CultureInfo.InvariantCulture).Replace(".", "").PadLeft(12, "0"c))
            .F77_POS_Transation_ID = StringToHexString(FTransactionID.PadRight(50, " "c))
            bIsPOSCancelRequest = True
        End With
        SubmitTerminalRequest(newA920SalesRequest.SalesRequestMessage, True)
    End Sub

    ''' <summary>
    ''' A void needs no amount or transaction ID. It names the original sale by the STAN the caller
    ''' supplies.
    ''' </summary>
    Public Sub ProcessTerminalRefundRequest()
        Dim newA920VoidSalesRequest As New RevenueTerminalVoidSalesRequest
        With newA920VoidSalesRequest
            .RequestResponseIndicator = StringToHexString("0")
            .ResponseCode = StringToHexString("00")
            .MoreIndicator = StringToHexString("0")
            .TransactionCode = StringToHexString(FTransactionCode)
            ' FSTAN must be set before Shown. StringToHexString reads its characters, so a null
            ' value throws before the frame is built.
            .STAN = StringToHexString(FSTAN)
        End With
        SubmitTerminalRequest(newA920VoidSalesRequest.VoidSalesRequestMessage, False)
    End Sub

    ''' <summary>
    ''' Writes a complete request frame and records which kind of request is now outstanding. Data
    ''' is hex text, two characters per byte.
    ''' </summary>
    Private Sub SubmitTerminalRequest(Data As String, bIsCancel As Boolean)
        ' An empty frame is dropped silently, so no flag changes and the form stays open until the
        ' timeout or Cancel.
        If Data = "" Then Exit Sub

        Try
            Dim bytesToSend As Byte()
            bytesToSend = String_To_Bytes(Data)
            If Not SerialPort1.IsOpen Then SerialPort1.Open()
            ' The log row is written before the port write, so a failed write still leaves a "W"
            ' entry for the document.
            InsertCreditCardTerminalLog("REVENUE", FDocumentNo, Data, "W")
            SerialPort1.Write(bytesToSend, 0, bytesToSend.Length)
            ' A cancel keeps bIsTerminalHasSalesRequest as it was. A sale or void clears the
            ' cancel flag and marks a request as pending.
            If bIsCancel = True Then
                bIsPOSCancelRequest = True
            Else
                bIsPOSCancelRequest = False
                bIsTerminalHasSalesRequest = True
            End If

        Catch ex As Exception
            CatchError(92010, "Error Process Terminal A920 Payment.", ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Sends a single acknowledgement byte. "06" becomes byte 6 in String_To_Bytes, and it is
    ''' logged like any other outgoing data.
    ''' </summary>
    Private Sub SubmitTerminalACK(Data As String)

        Try
            Dim bytesToSend As Byte()
            bytesToSend = String_To_Bytes(Data)
            If Not SerialPort1.IsOpen Then SerialPort1.Open()
            InsertCreditCardTerminalLog("REVENUE", FDocumentNo, Data, "W")
            SerialPort1.Write(bytesToSend, 0, bytesToSend.Length)
        Catch ex As Exception
            CatchError(92010, "Error Process Terminal A920 Payment.", ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' When a request is pending, the port is closed first and then reopened by
    ''' SubmitTerminalRequest, which writes the "96" cancel. Without a pending request the form is
    ''' simply disposed.
    ''' </summary>
    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        If bIsTerminalHasSalesRequest Then
            SerialPort1.Close()
            CancelTerminalRequest()
        Else
            ' Disposing here bypasses Close, so it depends on how the form was shown whether
            ' FormClosed and its reset to CASH run.
            SerialPort1.Dispose()
            MyBase.Dispose()
        End If
    End Sub

    ''' <summary>
    ''' Parses hex text two characters at a time into bytes. Example: "0206" gives {2, 6}.
    ''' </summary>
    Private Function String_To_Bytes(ByVal strInput As String) As Byte()
        Dim t1 As Integer = 0
        Dim t2 As Integer = 0
        ' VB's "/" is floating division, so a length of 6 gives 6 / 2 - 1 = 2, which is an upper
        ' bound of 2 and three bytes.
        Dim bytes(strInput.Length / 2 - 1) As Byte
        Dim i As Long

        ' Stops when fewer than two characters are left, so a trailing odd character is ignored.
        ' Any non-hex pair throws from Convert.ToInt32.
        Do Until strInput.Length <= t1 + 1

            i = Convert.ToInt32(strInput.Substring(t1, 2), 16)
            bytes(t2) = Convert.ToByte(i)
            t1 = t1 + 2
            t2 = t2 + 1

        Loop

        Return bytes
    End Function

    Private Function UnicodeBytesToString(bytes As Byte()) As String
        Return System.Text.Encoding.Unicode.GetString(bytes)
    End Function

    ''' <summary>
    ''' Raised on a serial-port thread, not the UI thread, so no controls or form state are touched
    ''' here.
    ''' </summary>
    Private Sub SerialPort1_DataReceived(ByVal sender As Object, ByVal e As System.IO.Ports.SerialDataReceivedEventArgs) Handles SerialPort1.DataReceived
        Try

            ' ReadExisting returns only what has arrived so far. One event can hold part of a
            ' frame or several frames. Each piece is passed on and joined to any unfinished
            ' frame kept in sMessageReadBuffer.
            Dim data As String = _SerialPort1.ReadExisting()
            ' Each received character becomes two hex digits. Example: a character with code 2
            ' becomes "02", so framing checks can compare text such as "02", "06" and "15".
            Dim HexText As String = ""
            For Each s As Char In data
                HexText = HexText & AsciiCharToHexSring(s)
            Next
            ' Hands the hex text to the UI thread as the sender argument. BeginInvoke queues the
            ' pieces in arrival order without blocking the port thread. Exceptions here are
            ' swallowed by the empty Catch.
            Me.BeginInvoke(New EventHandler(AddressOf SetResponseTextEvent), HexText, EventArgs.Empty)
        Catch

        End Try
    End Sub

    ''' <summary>
    ''' Hex() drops leading zeros, so codes below 16 are padded. Example: code 6 gives "6" and then
    ''' "06".
    ''' </summary>
    Private Function AsciiCharToHexSring(s As Char) As String
        Dim result As String = Hex(Asc(s))
        If result.Length = 1 Then result = "0" & result
        Return result
    End Function

    ''' <summary>
    ''' Runs on the UI thread for every received piece. It rebuilds whole frames, acknowledges them,
    ''' and passes them to ParseResponseText.
    ''' </summary>
    Private Sub SetResponseTextEvent(ByVal sender As Object, ByVal e As EventArgs)

        ' Once a reply has been settled, all later data is ignored, so a repeated or late frame
        ' cannot be settled a second time.
        If frmPayment.bIsRevenueRequestSuccess Then
            Exit Sub
        End If
        ' The buffer is cleared right away and refilled only if the joined text is still an
        ' unfinished frame.
        sMessageReceived = sMessageReadBuffer & CStr(sender)
        sMessageReadBuffer = String.Empty
        Try

            Dim newA920SalesResponse As New RevenueTerminalSalesResponse
            ' The rest of this block reads fixed offsets, so empty input does nothing.
            If sMessageReceived.Length > 0 And Not String.IsNullOrEmpty(sMessageReceived) Then
                ' A frame starts with "02", followed by four hex characters read as a decimal
                ' length. The frame is complete when that length equals the total bytes minus 5.
                ' Example: 30 hex characters are 15 bytes, so "0010" is complete, while "0012" (12
                ' > 10) or text under 6 characters is kept and waited on.
                If sMessageReceived.Substring(0, 2) = "02" AndAlso (Len(sMessageReceived) < 6 OrElse (IsNumeric(sMessageReceived.Substring(2, 4)) AndAlso Convert.ToInt32(sMessageReceived.Substring(2, 4)) > Len(sMessageReceived) / 2 - 5)) Then
                    'Incomplete frame, wait for the rest
                    sMessageReadBuffer = sMessageReceived
                    Exit Sub
                End If
                ' Logs the whole received text once it is no longer buffered, including any bytes
                ' that follow the frame.
                InsertCreditCardTerminalLog("REVENUE", FDocumentNo, sMessageReceived, "R")
                ' A non-numeric length cannot be checked, so the frame is still acknowledged and
                ' parsed as it stands.
                If sMessageReceived.Substring(0, 2) = "02" Then
                    If Not IsNumeric(sMessageReceived.Substring(2, 4)) Then
                        'Not Complete Data, Request More Response Data
                        SubmitTerminalACK("06")
                        ParseResponseText(sMessageReceived)
                    Else
                        ' Reaching this point with a numeric length means the data is at least as
                        ' long as the frame claims. Equality is the normal single-frame case.
                        If Convert.ToInt32(sMessageReceived.Substring(2, 4)) = Len(sMessageReceived) / 2 - 5 Then
                            'Complete Data
                            SubmitTerminalACK("06")
                            ParseResponseText(sMessageReceived)
                        Else
                            'Handling Next Response Data
                            Dim sSubMessageReceived As String = sMessageReceived.Substring(0, ((Convert.ToInt32(sMessageReceived.Substring(2, 4))) * 2) + 10)
                            InsertCreditCardTerminalLog("REVENUE", FDocumentNo, sSubMessageReceived, "R")
                            If Convert.ToInt32(sSubMessageReceived.Substring(2, 4)) = Len(sSubMessageReceived) / 2 - 5 Then
                                'Complete Data
                                SubmitTerminalACK("06")
                                ParseResponseText(sSubMessageReceived)
                            Else
                                'Incomplete Data
                                ShowWaitDialog("InComplete Response Message from Terminal !", True, "")
                            End If
                        End If
                    End If
                Else
                    ' Text that does not start with "02" is treated as a bare control byte. An ACK
                    ' keeps waiting for the real reply, and a NACK ends the dialog.
                    If sMessageReceived = "06" Then  'ACK
                        'do nothing, waiting for next response
                    ElseIf sMessageReceived = "15" Then 'NACK
                        Me.Close()
                    Else
                        'unknown Respond Message ! error 
                    End If

                End If
            End If
        Catch ex As Exception
            ' The whole joined text goes into the error log, so the raw frame that failed can be
            ' seen there.
            InsertError(92010, "", "SetResponseTextEvent - " & ex.Message & vbNewLine & " Message:" & sMessageReceived)
            MessageBox.Show("errror SetResponseTextEvent" & vbNewLine & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Decodes one whole frame from hex text. Fixed offsets hold the transaction and response
    ''' codes, and separated fields follow. The method then settles, cancels, or reports a decline,
    ''' and closes the form in each of these cases.
    ''' </summary>
    Private Sub ParseResponseText(sResponseHexText As String)
        Try
            Dim oLogMessage As New System.Text.StringBuilder
            Dim sDataFieldsList() As String
            Dim iPosition As Integer
            Dim sSubData As String = String.Empty
            ' Each parse fills a fresh local response. Fields absent from the frame stay at their
            ' default values when InsertPaymentSettle reads them.
            Dim newA920SalesResponse As New RevenueTerminalSalesResponse

            ' Hex characters 30 to 33 are bytes 15 and 16 of the frame, decoded into the
            ' two-character transaction code, for example "20".
            newA920SalesResponse.TransactionCode = HexStringToString(sResponseHexText.Substring(10 * 3, 4))  'F60
            ' Hex characters 34 to 37 are bytes 17 and 18, decoded into the two-character response
            ' code that decides approval below.
            newA920SalesResponse.ResponseCode = HexStringToString(sResponseHexText.Substring(34, 4))  'F62
            ' The field list starts at the first separator. If no separator is present, IndexOf
            ' returns -1 and Substring throws, which ends in the Catch below.
            iPosition = sResponseHexText.IndexOf(RevenueTerminalBaseRequest.FieldSeperator)
            sSubData = sResponseHexText.Substring(iPosition, Len(sResponseHexText) - iPosition)
            ' Empty pieces between adjacent separators are dropped, so each entry should start
            ' with a field code.
            sDataFieldsList = sSubData.Split(New String() {RevenueTerminalBaseRequest.FieldSeperator}, StringSplitOptions.RemoveEmptyEntries)

            For Each sDataFields In sDataFieldsList
                Dim sField As String = String.Empty
                Dim sFieldName As String = String.Empty
                Dim sFieldHexValue As String = String.Empty
                Dim sFieldStringValue As String = String.Empty
                ' A piece shorter than 4 hex characters (2 bytes) cannot hold a field code. It is
                ' only logged, using the message's last 4 characters when it is the tail.
                If Len(sDataFields) < 4 Then
                    'not proper terminated field, find next field.
                    If sSubData.Substring(Len(sSubData) - 4, 4) = sDataFields & "1C" Then 'end of message
                        oLogMessage.AppendLine(sSubData.Substring(Len(sSubData) - 4, 4)) 'print last trimmed field
                    Else
                        oLogMessage.AppendLine(sDataFields)
                    End If
                Else
                    ' The first 4 hex characters are the field code as 2 ASCII characters.
                    ' Example: "4439" becomes "D9".
                    sField = sDataFields.Substring(0, 4)
                    ' A piece starting with "03" is logged raw instead of being decoded as a
                    ' field.
                    If sField.Substring(0, 2) <> "03" Then
                        'handle incomplete value fetch.
                        sFieldName = HexStringToString(sField)
                        ' The value starts at hex character 8, so 4 bytes, including the 2-byte
                        ' code, are skipped before the value text.
                        sFieldHexValue = sDataFields.Substring(4 * 2, Len(sDataFields) - (4 * 2))
                        sFieldStringValue = HexStringToString(sFieldHexValue)
                        oLogMessage.AppendLine(sFieldName & " -> " & sFieldStringValue)
                        ' Each case compares against characters 3 and 4 of the enum member name.
                        ' For example, FT_D9 gives "D9". Codes not listed are logged but not
                        ' stored.
                        Select Case sFieldName
                            Case (RevenueTerminalBaseRequest.FieldTypeList.FT_01.ToString.Substring(3, 2))
                                newA920SalesResponse.F01_ApprovalCode = sFieldStringValue
                            Case (RevenueTerminalBaseRequest.FieldTypeList.FT_02.ToString.Substring(3, 2))
                                newA920SalesResponse.F02_ResponseText = sFieldStringValue
                            Case (RevenueTerminalBaseRequest.FieldTypeList.FT_03.ToString.Substring(3, 2))
                                newA920SalesResponse.F03_TransactionDate = sFieldStringValue
                            Case (RevenueTerminalBaseRequest.FieldTypeList.FT_04.ToString.Substring(3, 2))
                                newA920SalesResponse.F04_TransactionTime = sFieldStringValue
                            Case (RevenueTerminalBaseRequest.FieldTypeList.FT_16.ToString.Substring(3, 2))
                                newA920SalesResponse.F16_TerminalIdentificationNumber = sFieldStringValue
                            Case (RevenueTerminalBaseRequest.FieldTypeList.FT_30.ToString.Substring(3, 2))
                                newA920SalesResponse.F30_PrimaryAccountNumber = sFieldStringValue
                            Case (RevenueTerminalBaseRequest.FieldTypeList.FT_40.ToString.Substring(3, 2))
                                newA920SalesResponse.F40_AmountTransaction = sFieldStringValue
                            Case (RevenueTerminalBaseRequest.FieldTypeList.FT_50.ToString.Substring(3, 2))
                                newA920SalesResponse.F50_BatchNumber = sFieldStringValue
                            Case (RevenueTerminalBaseRequest.FieldTypeList.FT_65.ToString.Substring(3, 2))
                                newA920SalesResponse.F65_InvoiceNumber = sFieldStringValue
                            Case (RevenueTerminalBaseRequest.FieldTypeList.FT_D1.ToString.Substring(3, 2))
                                newA920SalesResponse.FD1_MerchantNumber = sFieldStringValue
                            Case (RevenueTerminalBaseRequest.FieldTypeList.FT_D2.ToString.Substring(3, 2))
                                newA920SalesResponse.FD2_CardIssuerName = sFieldStringValue
                            Case (RevenueTerminalBaseRequest.FieldTypeList.FT_D3.ToString.Substring(3, 2))
                                newA920SalesResponse.FD3_RetrievalReferenceNo = sFieldStringValue
                            Case (RevenueTerminalBaseRequest.FieldTypeList.FT_D4.ToString.Substring(3, 2))
                                newA920SalesResponse.FD4_IssuerID = sFieldStringValue
                            Case (RevenueTerminalBaseRequest.FieldTypeList.FT_D9.ToString.Substring(3, 2))
                                newA920SalesResponse.FD9_STAN = sFieldStringValue
                            Case (RevenueTerminalBaseRequest.FieldTypeList.FT_E0.ToString.Substring(3, 2))
                                newA920SalesResponse.FE0_ApplicationIdentifier = sFieldStringValue
                            Case (RevenueTerminalBaseRequest.FieldTypeList.FT_E1.ToString.Substring(3, 2))
                                newA920SalesResponse.FE1_ApplicationName = sFieldStringValue
                            Case (RevenueTerminalBaseRequest.FieldTypeList.FT_E2.ToString.Substring(3, 2))
                                newA920SalesResponse.FE2_Cryptogram = sFieldStringValue
                            Case (RevenueTerminalBaseRequest.FieldTypeList.FT_E3.ToString.Substring(3, 2))
                                newA920SalesResponse.FE3_TVR = sFieldStringValue
                            Case (RevenueTerminalBaseRequest.FieldTypeList.FT_E4.ToString.Substring(3, 2))
                                newA920SalesResponse.FE4_CVM = sFieldStringValue
                            Case (RevenueTerminalBaseRequest.FieldTypeList.FT_E5.ToString.Substring(3, 2))
                                newA920SalesResponse.FE5_CVMDescription_Merchant = sFieldStringValue
                            Case (RevenueTerminalBaseRequest.FieldTypeList.FT_E6.ToString.Substring(3, 2))
                                newA920SalesResponse.FE6_CVMDescription_Customer = sFieldStringValue
                            Case (RevenueTerminalBaseRequest.FieldTypeList.FT_F1.ToString.Substring(3, 2))
                                newA920SalesResponse.FF1_PaymentIndicator = sFieldStringValue
                            Case (RevenueTerminalBaseRequest.FieldTypeList.FT_Q0.ToString.Substring(3, 2))
                                newA920SalesResponse.FQ0_QRTransactionID = sFieldStringValue
                            Case (RevenueTerminalBaseRequest.FieldTypeList.FT_Q1.ToString.Substring(3, 2))
                                newA920SalesResponse.FQ1_QRHostRetrievalReferenceNumber = sFieldStringValue

                        End Select
                    Else
                        'handle incomplete terminated field, but the end is the same, mean the value is equal to the end new line
                        oLogMessage.AppendLine(sDataFields)
                    End If
                End If
            Next

            ' The raw hex and the decoded "name -> value" lines are logged before any decision, so
            ' declined and rejected replies are recorded too.
            InsertRevenueTerminalFieldDataLog("REVENUE", FDocumentNo, sResponseHexText, oLogMessage.ToString)

            Dim sResponseText As String = String.Empty

            ' Approval codes are the enum names with "R_" removed: "00", "Y1" and "Y3". Every
            ' other code goes to the decline branch.
            If newA920SalesResponse.ResponseCode = RevenueTerminalSalesResponse.ResponseCodeList.R_00.ToString.Substring(2, 2) OrElse newA920SalesResponse.ResponseCode = RevenueTerminalSalesResponse.ResponseCodeList.R_Y1.ToString.Substring(2, 2) OrElse newA920SalesResponse.ResponseCode = RevenueTerminalSalesResponse.ResponseCodeList.R_Y3.ToString.Substring(2, 2) Then
                ' Looks up any earlier settlement for the STAN in the reply. A missing D9 field
                ' means the default value is used in the query.
                Dim Dtb As DataTable = OpenSql("select * from AcCSMPaymentSettle where PaymentVendor=" & stQuotedStr("REVENUE") & " and TRACENO=" & stQuotedStr(newA920SalesResponse.FD9_STAN))
                ' F40, when numeric, is in cents. "000000001250" / 100 = 12.50 must equal the requested amount. A
                ' trace number already present in AcCSMPaymentSettle also rejects the reply, so
                ' one STAN is never settled twice.
                If (IsNumeric(newA920SalesResponse.F40_AmountTransaction) AndAlso CDec(newA920SalesResponse.F40_AmountTransaction) / 100 <> FAmountTransaction) Or Dtb.Rows.Count > 0 Then
                    CatchWarning(30022, "Request Failed!", "InCorrect Transaction Amount or duplicated Trace No " & newA920SalesResponse.F40_AmountTransaction.ToString & " received from Revenue Terminal. Please check Terminal status and Try Again!")
                    Me.Close()
                    Exit Sub
                End If

                ' The settlement type comes from the requested code, while the branch below is
                ' chosen by the code the terminal returned.
                Dim TransactionType As String = String.Empty
                Select Case FTransactionCode
                    Case "20"
                        TransactionType = "CARDSALE"
                    Case "21"
                        TransactionType = "QRSALE"
                    Case "26"
                        TransactionType = "VOIDSALE"
                End Select

                Dim TransactionAmount As Decimal = 0
                ' Only sale, QR sale and void replies are settled. Any other approved code apart
                ' from "96" falls through without closing the form.
                If newA920SalesResponse.TransactionCode = "20" Or newA920SalesResponse.TransactionCode = "21" Or newA920SalesResponse.TransactionCode = "26" Then
                    'Insert into Settle table
                    If IsNumeric(newA920SalesResponse.F40_AmountTransaction) Then
                        ' Example: "000000001250" / 100 gives 12.50. It is formatted with N2 and
                        ' then converted back to Decimal. When F40 is not numeric, the requested
                        ' amount is used instead.
                        TransactionAmount = (CDec(newA920SalesResponse.F40_AmountTransaction) / 100).ToString("N2")
                    Else
                        TransactionAmount = FAmountTransaction
                    End If

                    ' Math.Abs stores the amount as positive whatever the sign of the reply's
                    ' amount.
                    InsertPaymentSettle(newA920SalesResponse.FD1_MerchantNumber, FTransactionID, FPOSPaymentCode, newA920SalesResponse.F30_PrimaryAccountNumber, "REVENUE", "REVENUE", Math.Abs(TransactionAmount), "", newA920SalesResponse.F01_ApprovalCode, newA920SalesResponse.FD3_RetrievalReferenceNo, newA920SalesResponse.FD2_CardIssuerName, newA920SalesResponse.F65_InvoiceNumber, "SUCCESS", newA920SalesResponse.F16_TerminalIdentificationNumber, newA920SalesResponse.F50_BatchNumber, TransactionType, newA920SalesResponse.FD1_MerchantNumber, newA920SalesResponse.FE0_ApplicationIdentifier, newA920SalesResponse.FE1_ApplicationName, "False", newA920SalesResponse.FD9_STAN, "Y", newA920SalesResponse.FQ0_QRTransactionID, newA920SalesResponse.FQ1_QRHostRetrievalReferenceNumber)
                    ' The card number, approval code and issuer name are copied to frmPayment so
                    ' that it can complete the payment. Setting the success flag also stops
                    ' FormClosed from switching to CASH.
                    frmPayment.txtCardNo2.Text = newA920SalesResponse.F30_PrimaryAccountNumber
                    frmPayment.txtApprovalCode2.Text = newA920SalesResponse.F01_ApprovalCode
                    frmPayment.sRevenueCardType = newA920SalesResponse.FD2_CardIssuerName
                    ' With this flag set, SetResponseTextEvent ignores any further data from the
                    ' terminal.
                    frmPayment.bIsRevenueRequestSuccess = True
                    Me.Close()
                ElseIf newA920SalesResponse.TransactionCode = "96" Then
                    bIsTerminalHasSalesRequest = False
                    ' Sleep blocks the UI thread for 2 seconds before the message is shown.
                    System.Threading.Thread.Sleep(2000)
                    ShowWaitDialog("Terminal Request is Cancelled !", True, "")
                    Me.Close()
                End If
            Else
                ' Maps the response code to a readable message. The codes are again enum names
                ' with the two-character prefix removed, for example R_51 gives "51".
                If newA920SalesResponse.ResponseCode = RevenueTerminalSalesResponse.ResponseCodeList.R_01.ToString.Substring(2, 2) Then
                    sResponseText = "Voice Referral. POS does not support this mode of operation."
                ElseIf newA920SalesResponse.ResponseCode = RevenueTerminalSalesResponse.ResponseCodeList.R_02.ToString.Substring(2, 2) Then
                    sResponseText = "REFERRAL"
                ElseIf newA920SalesResponse.ResponseCode = RevenueTerminalSalesResponse.ResponseCodeList.R_03.ToString.Substring(2, 2) Then
                    sResponseText = "Error Call Help-SN"
                ElseIf newA920SalesResponse.ResponseCode = RevenueTerminalSalesResponse.ResponseCodeList.R_04.ToString.Substring(2, 2) Then
                    sResponseText = "Pick up Card"
                ElseIf newA920SalesResponse.ResponseCode = RevenueTerminalSalesResponse.ResponseCodeList.R_05.ToString.Substring(2, 2) Then
                    sResponseText = "Do not Honour."
                ElseIf newA920SalesResponse.ResponseCode = RevenueTerminalSalesResponse.ResponseCodeList.R_12.ToString.Substring(2, 2) Then
                    sResponseText = "Error Call Help-TR ! Invalid Transaction"
                ElseIf newA920SalesResponse.ResponseCode = RevenueTerminalSalesResponse.ResponseCodeList.R_13.ToString.Substring(2, 2) Then
                    sResponseText = "Error-Call Help-AM ! Invalid Amount"
                ElseIf newA920SalesResponse.ResponseCode = RevenueTerminalSalesResponse.ResponseCodeList.R_14.ToString.Substring(2, 2) Then
                    sResponseText = "Error-CallHelp-RE. Invalid Card Reader."
                ElseIf newA920SalesResponse.ResponseCode = RevenueTerminalSalesResponse.ResponseCodeList.R_19.ToString.Substring(2, 2) Then
                    sResponseText = "Re-enter Transaction"
                ElseIf newA920SalesResponse.ResponseCode = RevenueTerminalSalesResponse.ResponseCodeList.R_21.ToString.Substring(2, 2) Then
                    sResponseText = "No Transactions"
                ElseIf newA920SalesResponse.ResponseCode = RevenueTerminalSalesResponse.ResponseCodeList.R_25.ToString.Substring(2, 2) Then
                    sResponseText = "Error-Call Help-NT ! Unable to locate record on file."
                ElseIf newA920SalesResponse.ResponseCode = RevenueTerminalSalesResponse.ResponseCodeList.R_30.ToString.Substring(2, 2) Then
                    sResponseText = "Error-Call Help-FE ! Format Error."
                ElseIf newA920SalesResponse.ResponseCode = RevenueTerminalSalesResponse.ResponseCodeList.R_31.ToString.Substring(2, 2) Then
                    sResponseText = "Sale Call-Help ! Bank not supported switch."
                ElseIf newA920SalesResponse.ResponseCode = RevenueTerminalSalesResponse.ResponseCodeList.R_41.ToString.Substring(2, 2) Then
                    sResponseText = "This is a lost card !"
                ElseIf newA920SalesResponse.ResponseCode = RevenueTerminalSalesResponse.ResponseCodeList.R_43.ToString.Substring(2, 2) Then
                    sResponseText = "This is a stolen card !"
                ElseIf newA920SalesResponse.ResponseCode = RevenueTerminalSalesResponse.ResponseCodeList.R_51.ToString.Substring(2, 2) Then
                    sResponseText = "Declined !"
                ElseIf newA920SalesResponse.ResponseCode = RevenueTerminalSalesResponse.ResponseCodeList.R_52.ToString.Substring(2, 2) Then
                    sResponseText = "No Cheque Acc"
                ElseIf newA920SalesResponse.ResponseCode = RevenueTerminalSalesResponse.ResponseCodeList.R_53.ToString.Substring(2, 2) Then
                    sResponseText = "No Savings Acc"
                ElseIf newA920SalesResponse.ResponseCode = RevenueTerminalSalesResponse.ResponseCodeList.R_54.ToString.Substring(2, 2) Then
                    sResponseText = "This is an expired card !"
                ElseIf newA920SalesResponse.ResponseCode = RevenueTerminalSalesResponse.ResponseCodeList.R_55.ToString.Substring(2, 2) Then
                    sResponseText = "Incorrect PIN !"
                ElseIf newA920SalesResponse.ResponseCode = RevenueTerminalSalesResponse.ResponseCodeList.R_56.ToString.Substring(2, 2) Then
                    sResponseText = "No Card Record !"
                ElseIf newA920SalesResponse.ResponseCode = RevenueTerminalSalesResponse.ResponseCodeList.R_58.ToString.Substring(2, 2) Then
                    sResponseText = "Invalid Transaction !"
                ElseIf newA920SalesResponse.ResponseCode = RevenueTerminalSalesResponse.ResponseCodeList.R_61.ToString.Substring(2, 2) Then
                    sResponseText = "Exceeds Limit !"
                ElseIf newA920SalesResponse.ResponseCode = RevenueTerminalSalesResponse.ResponseCodeList.R_63.ToString.Substring(2, 2) Then
                    sResponseText = "Security Violation !"
                ElseIf newA920SalesResponse.ResponseCode = RevenueTerminalSalesResponse.ResponseCodeList.R_75.ToString.Substring(2, 2) Then
                    sResponseText = "Pin Tried Exceed !"
                ElseIf newA920SalesResponse.ResponseCode = RevenueTerminalSalesResponse.ResponseCodeList.R_76.ToString.Substring(2, 2) Then
                    sResponseText = "Error-Call Help ! Invalid Product Codes."
                ElseIf newA920SalesResponse.ResponseCode = RevenueTerminalSalesResponse.ResponseCodeList.R_77.ToString.Substring(2, 2) Then
                    sResponseText = "Reconcile Error !"
                ElseIf newA920SalesResponse.ResponseCode = RevenueTerminalSalesResponse.ResponseCodeList.R_78.ToString.Substring(2, 2) Then
                    sResponseText = "Transaction Not Found. Trace number not found !"
                ElseIf newA920SalesResponse.ResponseCode = RevenueTerminalSalesResponse.ResponseCodeList.R_79.ToString.Substring(2, 2) Then
                    sResponseText = "Batch Already Open !"
                ElseIf newA920SalesResponse.ResponseCode = RevenueTerminalSalesResponse.ResponseCodeList.R_80.ToString.Substring(2, 2) Then
                    sResponseText = "Bad Batch No !"
                ElseIf newA920SalesResponse.ResponseCode = RevenueTerminalSalesResponse.ResponseCodeList.R_85.ToString.Substring(2, 2) Then
                    sResponseText = "Batch Not Found !"
                ElseIf newA920SalesResponse.ResponseCode = RevenueTerminalSalesResponse.ResponseCodeList.R_89.ToString.Substring(2, 2) Then
                    sResponseText = "Bad Terminal ID !"
                ElseIf newA920SalesResponse.ResponseCode = RevenueTerminalSalesResponse.ResponseCodeList.R_91.ToString.Substring(2, 2) Then
                    sResponseText = "Error-Call Help ! Issuer or switch inoperative !"
                ElseIf newA920SalesResponse.ResponseCode = RevenueTerminalSalesResponse.ResponseCodeList.R_94.ToString.Substring(2, 2) Then
                    sResponseText = "Please Try Again ! Duplicate transmission"
                ElseIf newA920SalesResponse.ResponseCode = RevenueTerminalSalesResponse.ResponseCodeList.R_95.ToString.Substring(2, 2) Then
                    sResponseText = "Batch Transfer(settlement) error."
                ElseIf newA920SalesResponse.ResponseCode = RevenueTerminalSalesResponse.ResponseCodeList.R_96.ToString.Substring(2, 2) Then
                    sResponseText = "Error-Call Help ! System Malfunction"

                ElseIf newA920SalesResponse.ResponseCode = RevenueTerminalSalesResponse.ResponseCodeList.R_ND.ToString.Substring(2, 2) Then
                    sResponseText = "Declined !"
                ElseIf newA920SalesResponse.ResponseCode = RevenueTerminalSalesResponse.ResponseCodeList.R_ED.ToString.Substring(2, 2) Then
                    sResponseText = "Destination Error !"
                ElseIf newA920SalesResponse.ResponseCode = RevenueTerminalSalesResponse.ResponseCodeList.R_EN.ToString.Substring(2, 2) Then
                    sResponseText = "Network Request Error !"
                ElseIf newA920SalesResponse.ResponseCode = RevenueTerminalSalesResponse.ResponseCodeList.R_TO.ToString.Substring(2, 2) Then
                    sResponseText = "Timeout Error !"
                ElseIf newA920SalesResponse.ResponseCode = RevenueTerminalSalesResponse.ResponseCodeList.R_NA.ToString.Substring(2, 2) Then
                    sResponseText = "Transaction not available."
                ElseIf newA920SalesResponse.ResponseCode = RevenueTerminalSalesResponse.ResponseCodeList.R_LC.ToString.Substring(2, 2) Then
                    sResponseText = "Lost Carrier."
                ElseIf newA920SalesResponse.ResponseCode = RevenueTerminalSalesResponse.ResponseCodeList.R_CE.ToString.Substring(2, 2) Then
                    sResponseText = "Communication Error"

                Else
                    sResponseText = "Unknown Response Code"
                End If
                ' After a POS-initiated cancel, the terminal's failure reply is expected, so no
                ' warning is shown. Any other failure shows its code and text.
                If Not bIsPOSCancelRequest Then
                    CatchWarning(30022, "Request Failed!", "Response Code:" & newA920SalesResponse.ResponseCode & " - " & sResponseText)
                End If
                ' Every non-approved reply closes the dialog, and FormClosed then resets the
                ' payment type to CASH.
                Me.Close()
            End If

        Catch ex As Exception
            InsertError(92010, "", "ParseResponseText - " & ex.Message & vbNewLine & " Message:" & sResponseHexText)
            MessageBox.Show("errror ParseResponseText." & vbNewLine & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Port errors only show a message. The pending request and the timers keep running.
    ''' </summary>
    Private Sub SerialPort1_ErrorReceived(ByVal sender As Object, ByVal e As System.IO.Ports.SerialErrorReceivedEventArgs) Handles SerialPort1.ErrorReceived
        MessageBox.Show("Error in SerialPort1_ErrorReceived")
    End Sub

    ''' <summary>
    ''' Turns hex text back into ASCII text, two characters per byte. Example: "3230" gives "20". On
    ''' bad input, such as an odd length or non-hex characters, it reports the error and returns the
    ''' input unchanged.
    ''' </summary>
    Public Function HexStringToString(ByVal text As String) As String
        Try
            Dim lst = New List(Of Byte)()
            ' With an odd length, text(i + 1) is out of range on the last pair, which lands in the
            ' Catch.
            For i As Integer = 0 To text.Length - 1 Step 2
                lst.Add(CByte(Convert.ToInt32(text(i) & text(i + 1), 16)))
            Next
            Return System.Text.Encoding.ASCII.GetString(lst.ToArray())
        Catch ex As Exception
            CatchError(92020, "Error in Hex String conversion.", text & vbNewLine & ex.Message)
            Return text
        End Try

    End Function

    ''' <summary>
    ''' Encodes each character's code as two hex digits, the reverse of HexStringToString. Example:
    ''' "12" gives "3132".
    ''' </summary>
    Public Function StringToHexString(ByVal text As String) As String
        Dim nIndex As Integer
        Dim sHex As String = ""
        Dim chrs As Char() = text.ToCharArray
        For nIndex = 0 To Len(text) - 1
            ' Codes below 16 get a leading zero to keep exactly two digits per character. Example:
            ' code 6 gives "06".
            If Asc(chrs(nIndex)) < 16 Then
                sHex = sHex & "0" & Hex(Asc(chrs(nIndex)))
            Else
                sHex = sHex & Hex(Asc(chrs(nIndex)))
            End If
        Next
        Return sHex
    End Function

    Private Sub btnRetry_Click(sender As Object, e As EventArgs)


    End Sub

    ''' <summary>
    ''' Timeout handler. Both timers are stopped first so that the timeout cannot fire again while
    ''' the dialog is open.
    ''' </summary>
    Private Sub TimerProcess_Tick(sender As Object, e As EventArgs) Handles TimerProcess.Tick
        TimerProcess.Enabled = False
        TimerCountDown.Enabled = False
        MarqueeProgressBarControl1.Properties.Stopped = True
        ShowWaitDialog("Process Time Out !" & vbCrLf & "Please Try Again.", True, "")
        ' A pending request is cancelled through the Cancel button's handler, so the terminal gets
        ' a "96" frame. Without one, the form is disposed directly.
        If bIsTerminalHasSalesRequest Then
            btnCancel.PerformClick()
        Else
            MyBase.Dispose()
        End If

    End Sub

    Private Sub TimerCountDown_Tick(sender As Object, e As EventArgs) Handles TimerCountDown.Tick
        ShowProcessMessage()
    End Sub

    ''' <summary>
    ''' Counts down once per tick and shows the seconds left in the label. Example: from 5, the
    ''' ticks show 4, 3, 2, 1, 0, -1 and then clear the label.
    ''' </summary>
    Private Sub ShowProcessMessage()
        iCountDown -= 1
        lblProcessMessage.Text = "Processing ... (Time remaining in " & iCountDown.ToString & " second(s))"
        ' The countdown stops itself once it passes zero, while TimerProcess enforces the actual
        ' timeout on its own.
        If iCountDown < 0 Then
            TimerCountDown.Enabled = False
            lblProcessMessage.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Runs for every close path that goes through Close, including NACK, decline, cancel and
    ''' success.
    ''' </summary>
    Private Sub frmMobileTabletTerminalA920_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        ' Unless a payment was settled, frmPayment is switched to the row whose AcPaymentCode is
        ' "CASH", so a failed terminal payment never stays selected.
        If Not frmPayment.bIsRevenueRequestSuccess Then
            frmPayment.cboPaymentType.SelectedIndex = frmPayment.BsAcPayment.Find("AcPaymentCode", "CASH")
        End If
        ' The port is released here so that the next dialog's CheckIsCOMPortReady can open it.
        SerialPort1.Close()
        SerialPort1.Dispose()
        MyBase.Dispose()
    End Sub
End Class
