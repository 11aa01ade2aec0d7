' Runs one payment-terminal transaction from a form that the caller configures through its
' properties and flags before showing it. On Shown it builds a sale, QR sale or void request and
' sends it as hex bytes over a local TCP socket. The decoded reply goes to ParseCSVResponseText,
' which records a settlement and passes the card details back to frmPayment. A countdown timer and
' a marquee run while the form waits. Success sets frmPayment.bIsPineLabsRequestSuccess before the
' form closes, and FormClosed uses that flag to reset frmPayment to cash otherwise, while the
' shared CancellationTokenSource lets closing abort a pending socket call.
Imports System.IO
Imports System.Net.Sockets
Imports System.Text
Imports System.Threading
Imports Newtonsoft.Json.Linq

Public Class frmPineLabsTerminal
    Public Sub New()
        InitializeComponent()
    End Sub

    Enum MessageType
        Outgoing
        Normal
        Warning
        [Error]
    End Enum

    Enum TransmissionType
        Text
        Hex
    End Enum

    ''' <summary>
    ''' Backing fields for the public properties, which the caller must set before Show because Load
    ''' and Shown read them straight away.
    ''' </summary>
    Private FPOSPaymentCode As String
    Private FTransactionCode As String
    ''' <summary>
    ''' Amount in currency units; the request builders multiply it by 100 to get the integer
    ''' minor-unit value sent to the terminal.
    ''' </summary>
    Private FAmountTransaction As Decimal = New Decimal(0)
    Private FTransactionID As String
    Private FTransactionIDToTerminal As String

    Private FSTAN As String
    Private FInvoiceNo As String

    ''' <summary>
    ''' Seconds left on screen, seeded in Load from DefaultSetting and decreased by
    ''' ShowProcessMessage.
    ''' </summary>
    Private iCountDown As Integer
    Private bIsTerminalHasSalesRequest As Boolean = False
    Private bIsPOSCancelRequest As Boolean = False
    Private bIsPOSCancelRequestSuccess As Boolean = False
    Private FDocumentNo As String

    ''' <summary>
    ''' Set by the caller before Show: True sends a void request through
    ''' ProcessTerminalRefundRequest instead of a sale.
    ''' </summary>
    Public bIsVoidSales As Boolean = False
    Private iCountQRInquiryTry As Int16 = 0
    ''' <summary>
    ''' Only read for transaction code 5120, where it picks the QR label in Load and the acquirer
    ''' host ID in ProcessTerminalRequest.
    ''' </summary>
    Public bIsDuitNowQR As Boolean = False

    Public Property POSPaymentCode() As String
        Get
            Return FPOSPaymentCode
        End Get
        Set(ByVal Value As String)
            FPOSPaymentCode = Value

        End Set
    End Property

    Public Property TransactionCode() As String
        Get
            Return FTransactionCode
        End Get
        Set(ByVal Value As String)
            FTransactionCode = Value

        End Set
    End Property

    Public Property AmountTransaction() As Decimal
        Get
            Return FAmountTransaction
        End Get
        Set(ByVal Value As Decimal)
            FAmountTransaction = Value

        End Set
    End Property

    Public Property TransactionID() As String
        Get
            Return FTransactionID
        End Get
        Set(ByVal Value As String)
            FTransactionID = Value

        End Set
    End Property

    ''' <summary>
    ''' Whatever is assigned here is replaced in Shown by a copy of TransactionID, so the terminal
    ''' always receives TransactionID.
    ''' </summary>
    Public Property TransactionIDToTerminal() As String
        Get
            Return FTransactionIDToTerminal
        End Get
        Set(ByVal Value As String)
            FTransactionIDToTerminal = Value

        End Set
    End Property

    Public Property STAN() As String
        Get
            Return FSTAN
        End Get
        Set(ByVal Value As String)
            FSTAN = Value

        End Set
    End Property

    Public Property InvoiceNo() As String
        Get
            Return FInvoiceNo
        End Get
        Set(ByVal Value As String)
            FInvoiceNo = Value

        End Set
    End Property
    ''' <summary>
    ''' Runs before Shown, so the countdown and labels are already in place when the request starts.
    ''' ShowProcessMessage is called once here so the first text shows the full countdown before the
    ''' first timer tick.
    ''' </summary>
    Private Sub frmPineLabsTerminal_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        bIsTerminalHasSalesRequest = False
        TimerCountDown.Enabled = True
        iCountDown = DefaultSetting.iPineLabsTerminalCountDownTimer
        ShowProcessMessage()

        ' The current DocumentNo in frmMain.BSAccsm is kept so each terminal log row written by
        ' SubmitTerminalRequest can be tied to the sale document.
        Dim drAcCSM As DataRow = DirectCast(frmMain.BSAccsm.Current, DataRowView).Row
        FDocumentNo = drAcCSM("DocumentNo").ToString

        ' The labels follow the transaction code: 4001 card sale, 5120 QR sale, 4006 void and 5121
        ' void QR. Any other code leaves the type blank and the amount label unchanged.
        If FTransactionCode = "4001" Then
            lblTransactionType.Text = "Card Sale"
            lblTransactionAmount.Text = FAmountTransaction.ToString
        ElseIf FTransactionCode = "5120" Then
            If bIsDuitNowQR = True Then
                lblTransactionType.Text = "QR Code Sale (DuitNow)"
            Else
                lblTransactionType.Text = "QR Code Sale"
            End If
            lblTransactionAmount.Text = FAmountTransaction.ToString
        ElseIf FTransactionCode = "4006" Then
            lblTransactionType.Text = "Void Sale"
            lblTransactionAmount.Text = FAmountTransaction.ToString
        ElseIf FTransactionCode = "5121" Then
            lblTransactionType.Text = "Void QR Sale"
            lblTransactionAmount.Text = FAmountTransaction.ToString
        Else
            lblTransactionType.Text = ""
        End If

    End Sub

    ''' <summary>
    ''' Requests start here, not in Load, so the form is on screen while the Async Sub awaits the
    ''' socket.
    ''' </summary>
    Private Sub frmPineLabsTerminal_Shown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Shown
        FTransactionIDToTerminal = FTransactionID

        lblProcessMessage.Visible = True
        MarqueeProgressBarControl1.Properties.Stopped = False

        ' bIsVoidSales alone decides the path. The transaction code is sent as given in either
        ' case, so the caller must pair the flag with a matching code.
        If bIsVoidSales = True Then
            ProcessTerminalRefundRequest()
        Else
            ProcessTerminalRequest()
        End If
    End Sub

    Public Sub CancelTerminalRequest()
    End Sub

    Public Sub ProcessQRInquiryTerminalRequest(ByVal D9_STAN As String)
    End Sub

    ''' <summary>
    ''' Closing here does not set the success flag, so FormClosed resets frmPayment to cash. A
    ''' request still running on the terminal is not cancelled by this code, which is why the user
    ''' is told to cancel it on the device.
    ''' </summary>
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        FuncLib.ShowWaitDialog("Please manual cancel on-going sales request on terminal (if there is any).", True, "")
        Me.Close()
    End Sub

    ''' <summary>
    ''' Turns each pair of hex digits into one byte, for example "0A1B" becomes {10, 27}. Non-hex
    ''' characters make Convert.ToInt32 throw a FormatException.
    ''' </summary>
    Private Function String_To_Bytes(ByVal strInput As String) As Byte()
        Dim counter As Int32 = 0
        Dim x As Integer = 0
        Dim numBytes(CInt(strInput.Length / 2 - 1)) As Byte

        While strInput.Length > (x + 1)
            Dim nText As Int64
            nText = Convert.ToInt32(strInput.Substring(x, 2), 16)
            numBytes(counter) = Convert.ToByte(nText)
            x += 2
            counter += 1
        End While
        Return numBytes
    End Function

    ''' <summary>
    ''' Decodes the bytes as UTF-16 little-endian, two bytes per character.
    ''' </summary>
    Private Function UnicodeBytesToString(ByVal bytes As Byte()) As String
        Return Encoding.Unicode.GetString(bytes)
    End Function

    ''' <summary>
    ''' Pads single-digit codes to two uppercase hex digits, for example a tab character gives "09"
    ''' and "A" gives "41".
    ''' </summary>
    Private Function AsciiCharToHexSring(ByVal s As Char) As String
        Dim sHex As String = Hex(Asc(s))
        If (sHex.Length = 1) Then
            sHex = "0" + sHex
        End If

        Return sHex
    End Function

    ''' <summary>
    ''' Takes the decoded reply from SubmitTerminalRequest. The timer and marquee stop first, so the
    ''' waiting display ends whatever the outcome.
    ''' </summary>
    Private Sub ParseCSVResponseText(ByVal sCSVResponseText As String)
        Try
            TimerCountDown.Enabled = False
            MarqueeProgressBarControl1.Properties.Stopped = True

            ' A void reply counts as approved only when the whole text is "APPROVED" in any case.
            ' Any other void reply falls through to the CSV parsing below.
            If FTransactionCode = "4006" Then
                'Void Sales Response
                If sCSVResponseText.ToUpper = "APPROVED" Then
                    ' Looks up the original sale's payment row by the refund document number and
                    ' this payment code, so frmPayment can show the same card number, approval
                    ' code and card type for the void.
                    Dim sSQL As String = "Select * from AcCSMPayment Where DocumentNo=" & FuncLib.stQuotedStr(frmMain.sSalesDocumentNo_ForRefund) &
                        " And AcPaymentCode=" & FuncLib.stQuotedStr(FPOSPaymentCode)
                    Dim MyTable As DataTable = FuncLib.OpenSql(sSQL)

                    If MyTable.Rows.Count > 0 Then
                        frmPayment.txtCardNo2.Text = MyTable.Rows(0).Item("CardNo").ToString
                        frmPayment.txtApprovalCode2.Text = MyTable.Rows(0).Item("ApprovalCode").ToString
                        frmPayment.sPineLabsCardType = MyTable.Rows(0).Item("EWalletPaymentType").ToString
                    Else
                        ' If no original payment row exists, placeholder values are shown and the
                        ' card type is left empty.
                        frmPayment.txtCardNo2.Text = "000000"
                        frmPayment.txtApprovalCode2.Text = "000000"
                        frmPayment.sPineLabsCardType = ""
                    End If

                    'Payment Settlement Lookup
                    Dim sSQL1 As String = "Select * from AcCSMPaymentSettle Where DocumentNo=" & FuncLib.stQuotedStr(frmMain.sSalesDocumentNo_ForRefund)

                    Dim MyTable1 As DataTable = FuncLib.OpenSql(sSQL1)

                    ' Copies the original settlement's details into a new VOIDSALE settlement row
                    ' under the current transaction ID, with the amount made positive by Math.Abs.
                    ' If there is no original settlement row, nothing is written but the void
                    ' still counts as a success.
                    If MyTable1.Rows.Count > 0 Then
                        Dim sMerchantID As String = MyTable1(0)("MerchantID").ToString
                        Dim sCardNo As String = MyTable1(0)("CardNo").ToString
                        Dim sCardName As String = MyTable1(0)("CardName").ToString
                        Dim sApprovalCode As String = MyTable1(0)("ApprovalCode").ToString
                        Dim sVendorReferenceNo As String = MyTable1(0)("VendorReferenceNo").ToString
                        Dim sCardType As String = MyTable1(0)("CardType").ToString
                        Dim sTransactionNumber As String = MyTable1(0)("TransactionNumber").ToString
                        Dim sTID As String = MyTable1(0)("TID").ToString
                        Dim sTransactionOrderNumber As String = MyTable1(0)("TransactionOrderNumber").ToString
                        Dim sMID As String = MyTable1(0)("MID").ToString
                        Dim sQRTransactionID As String = MyTable1(0)("QRTransactionID").ToString
                        Dim sCardExpiry As String = MyTable1(0)("CardExpiry").ToString

                        FuncLib.InsertPaymentSettle(sMerchantID, FTransactionID, FPOSPaymentCode, sCardNo, "PINELABS", "PINELABS", Math.Abs(FAmountTransaction),
                                                    sCardName, sApprovalCode, sVendorReferenceNo, sCardType, sTransactionNumber, "SUCCESS", sTID, sTransactionOrderNumber, "VOIDSALE", sMID, "",
                                                    "", "False", "", "Y", sQRTransactionID, "", "", "", "", sCardExpiry)

                    End If
                    frmPayment.bIsPineLabsRequestSuccess = True
                    Me.Close()
                    Exit Sub
                End If
            End If

            'Normal Card/QR Sales - CSV Data

            Dim delimiter As String = PineLabsTerminalBaseRequest.FieldSeperator
            ' All lines of the reply are merged into one list, so field positions run across line
            ' breaks as one sequence.
            Dim fields_Renamed As List(Of String) = New List(Of String)

            Using parser As New FileIO.TextFieldParser(New StringReader(sCSVResponseText))
                parser.TextFieldType = FileIO.FieldType.Delimited
                parser.SetDelimiters(delimiter)

                While Not parser.EndOfData
                    fields_Renamed.AddRange(parser.ReadFields())
                End While
            End Using

            Dim oResponse As New PineLabsTerminalSalesResponse
            Dim prefix As String

            ' Maps field i to the property whose name starts with "F" plus the two-digit position
            ' i+1. For example, field 0 fills the property starting "F01_" and field 2 fills
            ' "F03_". At most 33 fields are used, and positions without a writable property are
            ' skipped.
            For i As Integer = 0 To Math.Min(fields_Renamed.Count, 33) - 1
                prefix = String.Format("F{0:00}_", i + 1)
                Dim prop = oResponse.GetType().GetProperties().FirstOrDefault(Function(p) p.Name.StartsWith(prefix))

                If prop IsNot Nothing AndAlso prop.CanWrite Then
                    prop.SetValue(oResponse, fields_Renamed(i))
                End If
            Next i

            ' If the reply had fewer than three fields, F03_HostResponse is never set and this
            ' call throws, which ends in the Catch with error 93010 and leaves the form open.
            If oResponse.F03_HostResponse.ToUpper = "APPROVED" Then
                TimerCountDown.Enabled = False
                MarqueeProgressBarControl1.Properties.Stopped = True

                Dim sTransactionType As String = String.Empty

                ' Codes 4006 and 5121 are both stored as VOIDSALE. Any other code leaves the type
                ' empty.
                Select Case FTransactionCode
                    Case "4001"
                        sTransactionType = "CARDSALE"
                    Case "5120"
                        sTransactionType = "QRSALE"
                    Case "4006"
                        sTransactionType = "VOIDSALE"
                    Case "5121"
                        sTransactionType = "VOIDSALE"
                End Select

                ' The merchant ID is passed in two argument positions, and F30_ is stored where
                ' the void path stores QRTransactionID.
                FuncLib.InsertPaymentSettle(oResponse.F14_MerchantID, FTransactionID, FPOSPaymentCode, oResponse.F04_CardNumber,
                                            "PINELABS", "PINELABS", Math.Abs(FAmountTransaction), oResponse.F06_CardHoldersName,
                                            oResponse.F02_ApprovalCode, oResponse.F15_RetrievalReferenceNumber, oResponse.F07_CardType,
                                            oResponse.F08_InvoiceNumberOrEDC_ROC, "SUCCESS", oResponse.F10_TerminalID,
                                            oResponse.F09_BatchNumberOrEDC_BatchID, sTransactionType, oResponse.F14_MerchantID, "",
                                            "", "False", "", "Y", oResponse.F30_, "", "", "", "", oResponse.F05_ExpirationDate)

                frmPayment.txtCardNo2.Text = oResponse.F04_CardNumber.ToString
                frmPayment.txtApprovalCode2.Text = oResponse.F02_ApprovalCode.ToString
                ' The card type shown to frmPayment is built as the acquirer name and the card
                ' type joined by a hyphen.
                frmPayment.sPineLabsCardType = oResponse.F13_TransactionAcquirerName.ToString & "-" & oResponse.F07_CardType.ToString

                frmPayment.bIsPineLabsRequestSuccess = True
                Me.Close()
            Else
                'Card Payment Error
                If Me.IsHandleCreated Then
                    Dim sRemark As String = String.Empty
                    If oResponse.F12_Remark IsNot Nothing Then
                        sRemark = oResponse.F12_Remark.ToString
                    End If
                    FuncLib.ShowWaitDialog("Payment Failed." & vbCrLf & sRemark, True, "")
                    Me.Close()
                End If
            End If
        Catch ex As Exception
            ' With a live form the error is shown through CatchError; otherwise it is only
            ' recorded with InsertError.
            If Me.IsHandleCreated Then
                FuncLib.CatchError(93010, "Pine Labs Payment", "Error Parse Response Message." & ex.Message)
            Else
                FuncLib.InsertError(93010, "Pine Labs Payment", "Error Parse Response Message." & ex.Message)
            End If
        End Try
    End Sub

    Private Sub SerialPort1_ErrorReceived(ByVal sender As System.Object, ByVal e As System.IO.Ports.SerialErrorReceivedEventArgs) Handles SerialPort1.ErrorReceived
        MessageBox.Show("Error in SerialPort1_ErrorReceived")
    End Sub

    ''' <summary>
    ''' Reads the text two characters at a time as hex bytes and decodes them as ASCII, for example
    ''' "4142" gives "AB". Odd-length or non-hex input throws, is reported as error 92020, and the
    ''' input comes back unchanged.
    ''' </summary>
    Public Function HexStringToString(ByVal text As String) As String
        Try
            Dim bytes = New List(Of Byte)()
            For i As Integer = 0 To text.Length - 1 Step 2
                bytes.Add(Convert.ToInt32(CStr(text(i)) + CStr(text(i + 1)), 16))
            Next
            Return Encoding.ASCII.GetString(bytes.ToArray())
        Catch ex As Exception
            FuncLib.CatchError(92020, "Error in Hex String conversion.", text & vbCrLf & ex.Message)
            Return text
        End Try
    End Function

    ''' <summary>
    ''' Does the reverse: each character's code becomes uppercase hex, with codes below 16 padded to
    ''' two digits, for example "A" plus a line feed gives "410A".
    ''' </summary>
    Public Function StringToHexString(ByVal text As String) As String
        Dim n As Integer
        Dim retStr As String = ""
        Dim c() As Char = text.ToCharArray
        For n = 0 To Len(text) - 1
            If Asc(c(n)) < 16 Then
                retStr = retStr + "0" + Hex(Asc(c(n)))
            Else
                retStr = retStr + Hex(Asc(c(n)))
            End If
        Next
        Return retStr
    End Function


    Private Sub TimerCountDown_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TimerCountDown.Tick
        ShowProcessMessage()
    End Sub

    ''' <summary>
    ''' The number is shown first and then decreased. With a seed of 60, the text shows 60 down to
    ''' 0. When the count drops below zero, waiting is treated as over: the timer stops, the text
    ''' clears and the Cancel button appears so the user can leave.
    ''' </summary>
    Private Sub ShowProcessMessage()
        lblProcessMessage.Text = "Processing ... (Time remaining in " & iCountDown.ToString & " second(s))"
        iCountDown -= 1

        If iCountDown < 0 Then
            TimerCountDown.Enabled = False
            MarqueeProgressBarControl1.Properties.Stopped = True
            lblProcessMessage.Text = ""
            btnCancel.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Without a recorded success, frmPayment's payment type goes back to CASH and its amount is
    ''' cleared, so an unconfirmed terminal payment is not kept.
    ''' </summary>
    Private Sub frmPineLabsTerminal_FormClosed(ByVal sender As Object, ByVal e As FormClosedEventArgs) Handles MyBase.FormClosed
        If frmPayment.bIsPineLabsRequestSuccess = False Then
            frmPayment.cboPaymentType.SelectedIndex = frmPayment.BsAcPayment.Find("AcPaymentCode", "CASH")
            frmPayment.txtPaymentAmount.Text = ""
        End If

        ' Cancelling the token aborts a WriteAsync or ReadAsync still pending in
        ' SubmitTerminalRequest. That call then goes to its Catch, which checks IsHandleCreated.
        If cts IsNot Nothing Then
            cts.Cancel()
        End If

        Dispose()
    End Sub

    Private Sub TimerCancelClose_Tick(sender As Object, e As EventArgs) Handles TimerCancelClose.Tick
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' A new source is created on each request and shared with FormClosed, which is the only place
    ''' it is cancelled.
    ''' </summary>
    Private cts As CancellationTokenSource
    ''' <summary>
    ''' Sends one request and returns the reply payload as text, or "" on any error. Callers treat
    ''' "" as "nothing to parse", so error handling and showing the Cancel button happen here, not
    ''' in the callers.
    ''' </summary>
    Private Async Function SubmitTerminalRequest(dataHexString As String, bIsCancel As Boolean) As Task(Of String)
        Dim sDataHexString As String = dataHexString
        Dim tcpClient As New TcpClient()

        Try
            cts = New CancellationTokenSource()

            Dim URL As String = "127.0.0.1" 'hostname
            Dim PortNumber As Integer = "8082"
            tcpClient.ReceiveTimeout = 60000

            Await tcpClient.ConnectAsync(URL, PortNumber)
            Dim networkStream As NetworkStream = tcpClient.GetStream()
            Dim sb As New StringBuilder

            ' The outgoing hex is written to the file log and to the terminal log table with
            ' direction "W". The reply is logged later with "R".
            sb.AppendLine("W" & vbTab & "DateTime:" & Now.ToString("yyyy-MM-dd HH:mm:ss.fff") & vbTab & "Data:" & sDataHexString)
            FuncLib.WriteLog(sb.ToString)
            FuncLib.InsertCreditCardTerminalLog("PINELABS", FDocumentNo, sDataHexString, "W")

            ' Each two-character slice becomes one byte, for example "02A1" gives {2, 161}.
            Dim bytes As Byte() = Enumerable.Range(0, sDataHexString.Length \ 2).[Select](Function(i) Convert.ToByte(sDataHexString.Substring(i * 2, 2), 16)).ToArray()
            Await networkStream.WriteAsync(bytes, 0, bytes.Length, cts.Token)
            Dim GetResponse As Byte()

            GetResponse = New Byte(1024) {}
            ' Only a single read is done, so the reply must arrive within one read of at most 1025
            ' bytes.
            Dim bytesRead As Integer = Await networkStream.ReadAsync(GetResponse, 0, GetResponse.Length, cts.Token)
            Dim j2 As String = System.Text.Encoding.ASCII.GetString(GetResponse, 0, bytesRead)

            Dim r3 As Byte()
            Dim r4 As Byte()
            Dim r5 As Byte
            ' The reply is split into an 8-byte header, a payload and one trailing byte. For
            ' example, with 50 bytes read, bytes 8 to 48 (41 bytes) are the payload and byte 49 is
            ' dropped. A read of fewer than 9 bytes makes this slicing throw and ends in the
            ' Catch.
            r3 = GetResponse.Take(8).ToArray()
            r4 = GetResponse.Skip(8).Take(bytesRead - 9).ToArray()
            r5 = GetResponse(bytesRead - 1)

            Dim r6 As String = BitConverter.ToString(r3)
            ' Only the payload, decoded as UTF-8, is logged and returned for ParseCSVResponseText.
            Dim j4 As String = Encoding.UTF8.GetString(r4)

            FuncLib.InsertCreditCardTerminalLog("PINELABS", FDocumentNo, j4, "R")
            networkStream.Close()
            tcpClient.Close()
            Return j4
        Catch ex As Exception
            tcpClient.Close()
            ' Stops the waiting display and reveals Cancel so the user can close the form after a
            ' connection, write or read failure.
            TimerCountDown.Enabled = False
            MarqueeProgressBarControl1.Properties.Stopped = True
            If Me.IsHandleCreated Then
                FuncLib.CatchError(93010, "Pine Labs Payment Failed", "PineLabs:" & ex.Message)
            Else
                FuncLib.InsertError(93010, "Pine Labs Payment Failed", "PineLabs:" & ex.Message)
            End If
            btnCancel.Visible = True
        End Try
        Return ""
    End Function

    ''' <summary>
    ''' Async Sub so Shown can start it without waiting. Its result comes back only through
    ''' ParseCSVResponseText and the form's state.
    ''' </summary>
    Public Async Sub ProcessTerminalRequest()
        Dim json As String = String.Empty

        If FTransactionCode = "5120" Then
            'QR Terminal Sales Reqeust
            Dim oPineLabsQRSalesReq As New PineLabsTerminalQRSalesRequest
            With oPineLabsQRSalesReq
                .TransactionCode = FTransactionCode

                ' The amount becomes an integer number of minor units. Math.Round on a Decimal
                ' rounds halves to even, so 10.125 gives 1012.5, which rounds to 1012, while
                ' 10.135 gives 1014. Values beyond the Int32 range make Convert.ToInt32 throw an
                ' OverflowException.
                .F03_Amount_Transaction = Convert.ToInt32(Math.Round(FAmountTransaction * 100, 0))
                .F02_POS_Transaction_ID = FTransactionIDToTerminal

                If FTransactionCode = "5120" Then
                    'QR Sales
                    If bIsDuitNowQR = True Then
                        .bIsDuitNowRequest = True
                        'Live Mode
                        If DefaultSetting.bIsPineLabsTerminalProductionMode Then
                            .F04_ACQUIRER_HOST_ID = "20"
                        Else
                            .F04_ACQUIRER_HOST_ID = "18"
                        End If
                    Else
                        .bIsDuitNowRequest = False
                        .F04_ACQUIRER_HOST_ID = "19"
                    End If
                Else
                    .F04_ACQUIRER_HOST_ID = ""
                End If
            End With

            json = Await SubmitTerminalRequest(oPineLabsQRSalesReq.SalesRequestMessage, False)

            If Not String.IsNullOrEmpty(json) Then
                ParseCSVResponseText(json)
            End If
        Else
            'Card Terminal Sales
            Dim oPineLabsSalesReq As New PineLabsTerminalSalesRequest
            With oPineLabsSalesReq
                .TransactionCode = FTransactionCode
                .F03_Amount_Transaction = Convert.ToInt32(Math.Round(FAmountTransaction * 100, 0))
                .F02_POS_Transaction_ID = FTransactionIDToTerminal
            End With

            json = Await SubmitTerminalRequest(oPineLabsSalesReq.SalesRequestMessage, False)

            If Not String.IsNullOrEmpty(json) Then
                ParseCSVResponseText(json)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Used when bIsVoidSales is set. Unlike a sale, it also sends the invoice number, which the
    ''' caller must set through InvoiceNo before Show.
    ''' </summary>
    Public Async Sub ProcessTerminalRefundRequest()
        Dim json As String = String.Empty

        'void sales
        Dim oPineLabsVoidSalesReq As New PineLabsTerminalVoidSalesRequest
        With oPineLabsVoidSalesReq
            .TransactionCode = FTransactionCode
            .F03_Amount_Transaction = Convert.ToInt32(Math.Round(FAmountTransaction * 100, 0))
            .F02_POS_Transaction_ID = FTransactionIDToTerminal
            .F07_InvoiceNo_VoidUse = FInvoiceNo
        End With

        json = Await SubmitTerminalRequest(oPineLabsVoidSalesReq.VoidSalesRequestMessage, False)

        If Not String.IsNullOrEmpty(json) Then
            ParseCSVResponseText(json)
        End If
    End Sub
End Class
