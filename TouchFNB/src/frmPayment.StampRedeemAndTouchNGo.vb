' Runs two payment flows for the current sale on the payment form: InCard stamp redemption and its
' refund through SmartIncardManager, and TouchNGO card payments and refunds over a serial port.
' The stamp methods first look for an API response stored under the document number, and replay it
' instead of calling the service again, so a retried step writes only the rows still missing. A
' TouchNGO request starts in ProcessTouchNGO, which resets the shared receive state, opens the
' port and sends one checksummed frame. Reply bytes are assembled by SerialPort1_DataReceived and
' parsed by NewTouchNGO, whose Status and Failed flags WaitReplyTimer_Tick polls to record the
' settlement or report failure.
Imports System.IO.Ports
Imports DevExpress.Utils
Imports SmartIMSConnectionLib

Partial Public Class frmPayment
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shared by every frmPayment instance and holding 1025 bytes (indices 0 to 1024): the receive
    ''' loop stores payload bytes only below index 1024, so the terminator written at mRespLength
    ''' always fits.
    ''' </summary>
    Private Shared mRespBuffer As Byte() = New Byte(1024) {}

    ''' <summary>
    ''' Redeems the stamps listed in dtStampRedeem for the current sale's InCard, records one REDEEM
    ''' row per stamp in AcCSMINCardStampTrx, and returns True once those rows exist.
    ''' </summary>
    Public Function IncardRedeemStamp(sStamp As String, sIncardPassword As String, dtStampRedeem As DataTable) As Boolean
        Dim incardStampTRX As New FNBDataSetTableAdapters.AcCSMINCardStampTrxTableAdapter
        Try
            Dim SmartIncardManager As New SmartIncardManager
            Dim NewInCard = New SmartIncard
            Dim sr As String
            Dim SalesData As DataRow = CType(frmMain.BSAccsm.Current, DataRowView).Row
            ' A blank SesCode means no session has been opened yet, so a login is attempted first.
            If frmMain.NewSmartInCard.SesCode = "" Then
                SmartIncardManager.DoLogin(frmMain.NewSmartInCard)
            End If
            ' If the login still leaves SesCode blank, control reaches the end of the function and
            ' it returns False, the Boolean default.
            If frmMain.NewSmartInCard.SesCode <> "" Then
                frmMain.NewSmartInCard.CardNo = SalesData("InCardNo")

                Dim bPostSales As Boolean = False

                ' A stored response means the service already accepted this redemption. If stamp
                ' rows are also saved, the work is finished and True is returned. If they are not,
                ' the stored response and stamp list are replayed so only the database rows are
                ' written.
                If LoadSuccessResult(SalesData("documentNO"), "IncardStampRedeem") <> "NotFound" Then
                    If Not (FuncLib.OpenSql("Select 1 from AcCSMINCardStampTrx where documentno = " & FuncLib.stQuotedStr(SalesData("documentNO"))).Rows.Count > 0) Then
                        sr = LoadSuccessResult(SalesData("documentNO"), "IncardStampRedeem")
                        ' dtStampRedeem is passed ByVal, so the restored table replaces it only
                        ' inside this call.
                        dtStampRedeem = XMLDataTableConvert(SalesData("documentNO"), dtStampRedeem, "IncardStampRedeem_dtStampRedeem", True)
                    Else
                        Return True
                    End If
                Else
                    ' Only a sale with no stored response contacts the service.
                    sr = SmartIncardManager.RedeemStamp(frmMain.NewSmartInCard, SalesData("documentNO"), SalesData("Amount"), sStamp, sIncardPassword)
                End If
                If sr <> "" Then
                    ' Only the first row's Status decides the outcome: BALANCE or COMPLETE count
                    ' as success, and any other value is treated as a failure.
                    Dim dtReturnAPIResult As DataTable = SmartIncardManager.ReadGetStampJson(sr, dtStampRedeem, False)
                    If dtReturnAPIResult.Rows(0)("Status") = "BALANCE" Or dtReturnAPIResult.Rows(0)("Status") = "COMPLETE" Then
                        ' The response and the stamp list are stored before any row is written, so
                        ' a failure while saving leaves enough for the replay branch above to
                        ' finish the work on the next call.
                        StoreSuccessResult(SalesData("documentNO"), sr, "IncardStampRedeem")
                        XMLDataTableConvert(SalesData("documentNO"), dtStampRedeem, "IncardStampRedeem_dtStampRedeem", False)
                        For Each DTR As DataRow In dtStampRedeem.Rows
                            If DTR.RowState <> DataRowState.Deleted Then
                                ' Rows.Find searches by primary key, so the table from
                                ' ReadGetStampJson must be keyed on the stamp ID for each
                                ' requested stamp to find its result.
                                Dim drResultRow As DataRow = dtReturnAPIResult.Rows.Find(DTR("StampId"))
                                Dim RedeemStampRow As DataRow = FNBDataSet.AcCSMINCardStampTrx.NewRow
                                RedeemStampRow.BeginEdit()
                                RedeemStampRow("DocumentNo") = SalesData("DocumentNo")
                                RedeemStampRow("AcIncardStampID") = DTR("StampId")
                                RedeemStampRow("InCardTrxType") = "REDEEM"
                                RedeemStampRow("InCardNo") = frmMain.NewSmartInCard.CardNo
                                RedeemStampRow("InCardOpenStamp") = drResultRow("StampOpening")
                                ' The redeemed count comes from the caller's list, while the
                                ' opening balance, closing balance and approval number come from
                                ' the service result.
                                RedeemStampRow("InCardStamp") = DTR("Count")
                                RedeemStampRow("InCardStampBalance") = drResultRow("StampBalance")
                                RedeemStampRow("InCardStampApprovalNo") = drResultRow("ApprovalNo")
                                RedeemStampRow.EndEdit()
                                FNBDataSet.AcCSMINCardStampTrx.Rows.Add(RedeemStampRow)
                            End If
                        Next
                        ' A single Update writes every row added in the loop.
                        incardStampTRX.Update(FNBDataSet.AcCSMINCardStampTrx)
                        Return True
                    Else
                        ' On a failed status the raw JSON goes to frmIncardProcess for display,
                        ' and nothing is stored or saved.
                        frmIncardProcess.Show()
                        frmIncardProcess.lblfunction.Text = "INCard REDEEM Stamp"
                        frmIncardProcess.ProcessJsonResult(sr)
                        Application.DoEvents()
                        Return False
                    End If
                Else
                    Return False
                End If
            End If
        Catch ex As Exception
            FuncLib.CatchError(99004, "InCard Process Error", "IncardRedeemStamp() - " & ex.Message)
            Return False
        End Try

    End Function

    ''' <summary>
    ''' Reverses the stamp redemption of the receipt sRefundReceipt for the current refund document.
    ''' It writes REDEEM REFUND stamp rows and an INCARDSTP payment row, and returns True once both
    ''' exist.
    ''' </summary>
    Public Function IncardRedeemStampVoid(sRefundReceipt As String) As Boolean
        Dim incardStampTRX As New FNBDataSetTableAdapters.AcCSMINCardStampTrxTableAdapter
        Dim IncardPayment As New FNBDataSetTableAdapters.AcCSMPaymentTableAdapter
        Try
            Dim SmartIncardManager As New SmartIncardManager
            Dim NewInCard = New SmartIncard
            Dim SalesData As DataRow = CType(frmMain.BSAccsm.Current, DataRowView).Row
            Dim sr As String
            Dim sStampApproval As String
            Dim PaymentSource As DataTable
            Dim StampSource As DataTable
            Dim bIncardPayment As Boolean = False
            Dim bVoid As Boolean = False
            ' The login result replaces dtStampTerminalInfo only when a new session is opened.
            If frmMain.NewSmartInCard.SesCode = "" Then
                frmMain.dtStampTerminalInfo.Clear()
                frmMain.dtStampTerminalInfo = SmartIncardManager.DoLogin(frmMain.NewSmartInCard)
            End If
            If frmMain.NewSmartInCard.SesCode <> "" Then

                ' Reads the original sale, and any prepaid record for it, by the refunded receipt
                ' number. Rows(0) below assumes this query finds the sale.
                Dim SourceSales As DataTable = FuncLib.OpenSql("Select csm.DocumentNo, csm.CardID,csm.InCardSaleApprovalNo, csm.Amount , ictrx.InCardCreditApprovalNo  from Accsm csm left join AcCSMInCardPrePaidTrx ictrx on csm.DocumentNo = ictrx.DocumentNo where csm.Documentno = " & FuncLib.stQuotedStr(sRefundReceipt))
                StampSource = FuncLib.OpenSql("Select DocumentNo, InCardNo, InCardStamp , InCardStampApprovalNo ,AcIncardStampId from AcCSMInCardStampTrx where Documentno = " & FuncLib.stQuotedStr(sRefundReceipt))
                Dim sAllStamp As String

                ' Builds the JSON stamp list from the original redemption rows. For example, stamp
                ' 5 with count 2 and stamp 7 with count 1 give
                ' [{"ID":"5","Q":"2"},{"ID":"7","Q":"1"}].
                For Each sourceRow As DataRow In StampSource.Rows
                    If sourceRow.RowState <> DataRowState.Deleted Then
                        If sAllStamp <> "" Then
                            sAllStamp &= ","
                        End If
                        sAllStamp = sAllStamp & "{""ID"":""" & sourceRow("AcIncardStampId") & ""","
                        sAllStamp &= """" & "Q" & """" & ":"""
                        sAllStamp &= sourceRow("InCardStamp").ToString & """}"
                        ' When there are several rows, the approval number sent is that of the
                        ' last row read.
                        sStampApproval = sourceRow("InCardStampApprovalNo")
                    End If
                Next
                sAllStamp = "[" & sAllStamp & "]"
                ' The card number comes from the original sale's CardID, not from the current
                ' sale.
                frmMain.NewSmartInCard.CardNo = SourceSales.Rows(0)("CardID")

                ' With a stored response, each missing step is found separately. For example, if
                ' stamp rows were saved but the payment row was not, bVoid is True and
                ' bIncardPayment is False, so the response is replayed and only the payment row is
                ' added.
                If LoadSuccessResult(SalesData("documentNO"), "IncardStampRedeemRefund") <> "NotFound" Then
                    If FuncLib.OpenSql("Select 1 from AcCSMINCardStampTrx where documentno = " & FuncLib.stQuotedStr(SalesData("documentNO"))).Rows.Count > 0 Then
                        bVoid = True
                    End If
                    PaymentSource = FNBDataSet.AcCSMPayment
                    ' This checks the in-memory AcCSMPayment table, not the database, for an
                    ' INCARDSTP/INCARD row of the current document.
                    Dim SelectedPaymentRow() As DataRow = PaymentSource.Select("DocumentNo =  " & FuncLib.stQuotedStr(SalesData("documentNO")) & " and ACPaymentCode = " & "'INCARDSTP'" & " and PaymentType = " & "'INCARD'")
                    If SelectedPaymentRow.Length > 0 Then
                        bIncardPayment = True
                    End If
                    If Not bIncardPayment Or Not bVoid Then
                        sr = LoadSuccessResult(SalesData("documentNO"), "IncardStampRedeemRefund")
                    Else
                        Return True
                    End If
                Else
                    ' The service is called only when no response is stored for this refund
                    ' document.
                    sr = SmartIncardManager.RedeemStampVoid(frmMain.NewSmartInCard, SourceSales.Rows(0)("CardID").ToString, sRefundReceipt, sStampApproval, SourceSales.Rows(0)("Amount"), sAllStamp)
                End If


                If sr <> "" Then
                    ' The third argument of ReadGetStampJson differs from the redeem path, and
                    ' here any status other than FAIL is treated as success.
                    Dim dtReturnAPIResult As DataTable = SmartIncardManager.ReadGetStampJson(sr, StampSource, True)
                    If dtReturnAPIResult.Rows(0)("Status") <> "FAIL" Then
                        StoreSuccessResult(SalesData("documentNO"), sr, "IncardStampRedeemRefund")
                        ' Refund stamp rows are written only if none exist yet for this document,
                        ' so a replay does not duplicate them.
                        If bVoid = False Then
                            For Each DTR As DataRow In StampSource.Rows
                                If DTR.RowState <> DataRowState.Deleted Then
                                    Dim drResultRow As DataRow = dtReturnAPIResult.Rows.Find(DTR("AcIncardStampId"))
                                    Dim RefundStampRow As DataRow = FNBDataSet.AcCSMINCardStampTrx.NewRow
                                    RefundStampRow.BeginEdit()
                                    RefundStampRow("DocumentNo") = SalesData("DocumentNo")
                                    RefundStampRow("AcIncardStampID") = DTR("AcIncardStampId")
                                    RefundStampRow("InCardTrxType") = "REDEEM REFUND"
                                    RefundStampRow("InCardNo") = frmMain.NewSmartInCard.CardNo
                                    ' A stamp missing from the service result still gets a row,
                                    ' but its opening balance, closing balance and approval number
                                    ' are left unset.
                                    If drResultRow IsNot Nothing Then RefundStampRow("InCardOpenStamp") = drResultRow("StampOpening")
                                    RefundStampRow("InCardStamp") = DTR("InCardStamp")
                                    If drResultRow IsNot Nothing Then RefundStampRow("InCardStampBalance") = drResultRow("StampBalance")
                                    If drResultRow IsNot Nothing Then RefundStampRow("InCardStampApprovalNo") = drResultRow("ApprovalNo")
                                    RefundStampRow.EndEdit()
                                    FNBDataSet.AcCSMINCardStampTrx.Rows.Add(RefundStampRow)
                                End If
                            Next
                            incardStampTRX.Update(FNBDataSet.AcCSMINCardStampTrx)
                        End If

                        ' The payment row takes the original sale's Amount and is added only if
                        ' the in-memory table lacks one.
                        If bIncardPayment = False Then
                            Dim PaymentRow As DataRow = FNBDataSet.AcCSMPayment.NewRow
                            PaymentRow.BeginEdit()
                            PaymentRow("DocumentNo") = SalesData("DocumentNo")
                            PaymentRow("AcPaymentCode") = "INCARDSTP"
                            PaymentRow("AcPaymentDesc") = "INCARD STAMP"
                            PaymentRow("PaymentType") = "INCARD"
                            PaymentRow("Amount") = SourceSales.Rows(0)("Amount")
                            PaymentRow("CreateBy") = frmLogin.sCashier
                            PaymentRow("Terminal") = DefaultSetting.sTerminal
                            PaymentRow.EndEdit()
                            FNBDataSet.AcCSMPayment.Rows.Add(PaymentRow)
                            IncardPayment.Update(FNBDataSet.AcCSMPayment)
                        End If

                        Return True
                    Else
                        frmIncardProcess.Show()
                        frmIncardProcess.lblfunction.Text = "INCard REDEEM Stamp Refund"
                        frmIncardProcess.ProcessJsonResult(sr)
                        Application.DoEvents()
                        Return False
                    End If
                Else
                    Return False
                End If
            End If
        Catch ex As Exception
            FuncLib.CatchError(99004, "InCard Process Error", "IncardRedeemStampVoid() - " & ex.Message)
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Marks the online order sOrderID as COLLECTED, passing the current document number in both
    ''' document arguments. It returns True when there is no pin number or the update succeeds.
    ''' Otherwise it shows any error text and returns False.
    ''' </summary>
    Private Function DoUpdateStatus() As Boolean

        If Not String.IsNullOrEmpty(sPinNumber) Then
            Dim errMsg As String = String.Empty
            Dim row As DataRow = CType(frmMain.BSAccsm.Current, DataRowView).Row

            If frmOnlineOrder.SmartOnlineOrderList.DoUpdateOrderStatus(errMsg, sOrderID, SmartOnlineOrderList.OrderStatusList.COLLECTED.ToString, row("DocumentNo").ToString, row("DocumentNo").ToString, sPinNumber) Then
                Return True
            Else
                If Not String.IsNullOrEmpty(errMsg) Then
                    MessageBox.Show(errMsg, "Payment", MessageBoxButtons.OK, MessageBoxIcon.Error)
                End If

                Return False
            End If
        End If

        Return True
    End Function

    Public Sub ProcessGKash(ByVal Amount As Decimal, ByVal DocNo As String, ByVal PaymentCode As String, ByVal TranType As String, ByVal RefundDocNo As String, ByVal EmailAddress As String)

    End Sub

    ''' <summary>
    ''' Starts a TouchNGO payment or refund. It loads this terminal's device settings, opens
    ''' SerialPort1, fills NewTouchNGO, then sends the request whose reply SerialPort1_DataReceived
    ''' will assemble.
    ''' </summary>
    Public Sub ProcessTouchNGO(ByVal DocumentNo As String, ByVal PaymentCode As String, ByVal REfundAmount As Decimal, ByVal RefundTransactionNumber As String, ByVal TranType As String)
        ' The receive state is reset before each request, so leftover bytes from an earlier frame
        ' are not appended to the new reply.
        mRespBuffer(1023) = 0
        mRespLength = 0
        mRespState = 0

        Dim dtTB As DataTable
        ' This query runs outside the Try, so a terminal with no settings row raises an exception
        ' from Rows(0) to the caller.
        dtTB = FuncLib.OpenSql("Select TouchNGoPortName,TouchNGoAccessCode, TouchNGoTerminalID from SysterminalSetting Where Terminal= " & FuncLib.stQuotedStr(DefaultSetting.sTerminal))
        TouchNGoPort = dtTB.Rows(0)("TouchNGoPortName")
        TouchNGOAccessCode = dtTB.Rows(0)("TouchNGOAccessCode")
        TouchNGoTerminalID = dtTB.Rows(0)("TouchNGoTerminalID")
        Control.CheckForIllegalCrossThreadCalls = False

        ' Without both the access code and the terminal ID no request is sent, and the form is
        ' closed and disposed.
        If TouchNGOAccessCode = "" Or TouchNGoTerminalID = "" Then
            ShowWaitDialog("TouchNGo TerminalID or Access Code is Blank." & vbLf & "TouchNGO Check Balance Failed.", True, "")
            Close()
            Dispose()
            Exit Sub
        End If

        Try
            ' If the port cannot be opened, the payment type returns to the first entry and the
            ' amount is cleared, so no TouchNGO line stays half entered.
            SerialPort1.PortName = TouchNGoPort
            If Not SerialPort1.IsOpen Then
                SerialPort1.Open()
            End If
        Catch ex As Exception
            CatchError(19999, "Error Open TouchNGO Device Port", ex.Message)
            cboPaymentType.SelectedIndex = 0
            FSelectedPaymentType = cboPaymentType.Text
            txtPaymentAmount.Text = ""
            Exit Sub
        End Try

        NewTouchNGO.DocumentNo = DocumentNo
        NewTouchNGO.PaymentCode = PaymentCode
        NewTouchNGO.TerminalID = TouchNGoTerminalID
        ' The recorded amount is the text box value, which ShowTouchNGORefund sets to the negated
        ' refund amount.
        NewTouchNGO.TransactionAmount = CDec(txtPaymentAmount.Text)
        NewTouchNGO.TransactionType = TranType

        ' The refund request always carries a positive amount because of Math.Abs, whatever sign
        ' the stored refund amount has.
        If frmMain.bRefund = True Then
            TouchNGORefundPayment(Math.Abs(REfundAmount), RefundTransactionNumber)
        Else
            TouchNGOPayment(CDec(txtPaymentAmount.Text))
        End If
    End Sub

    ''' <summary>
    ''' Sends one frame: STX (0x02), the first length bytes of buffer, four ASCII hex digits of the
    ''' Fletcher16 checksum of those bytes, then ETX (0x03).
    ''' </summary>
    Private Sub mSerialPort_Send(ByVal buffer() As Byte, ByVal length As Short)
        Dim sTempS As String
        Dim aArray(9) As Byte
        Dim nCrc As UShort

        Try
            nCrc = NewTouchNGO.Fletcher16(buffer, length)
            aArray(0) = &H2
            SerialPort1.Write(aArray, 0, 1)
            SerialPort1.Write(buffer, 0, length)
            sTempS = String.Format("{0:X4}", nCrc)
            ' The checksum is written as uppercase hex. For example, 0x1A2B is sent as the bytes
            ' "1A2B", and aArray is reused to hold those four bytes and the ETX.
            Array.Copy(System.Text.Encoding.ASCII.GetBytes(sTempS), 0, aArray, 0, 4)
            aArray(4) = &H3
            SerialPort1.Write(aArray, 0, 5)
        Catch ex As Exception
            CatchError(61000, "Error Communicate with TouchNGO Device.", ex.Message)
            cboPaymentType.SelectedIndex = 0
            FSelectedPaymentType = cboPaymentType.Text
            txtPaymentAmount.Text = ""
            frmProcess.Dispose()
            Exit Sub
        End Try
    End Sub

    ''' <summary>
    ''' Builds a 35-byte sale request: "01", command "020", the amount in cents as 10 digits,
    ''' "000000", the 8-byte terminal ID, the cashier padded to 8 bytes, and "000".
    ''' </summary>
    Private Sub TouchNGOPayment(ByVal dPaymentAmount As Decimal)
        Dim sRawData(1024) As Byte
        Dim lAmount As Integer
        Dim dAmount As Double
        Dim sDataS As String
        Dim nRawDataIndex As Short
        nRawDataIndex = 0

        Try
            Array.Copy(System.Text.Encoding.ASCII.GetBytes("01"), 0, sRawData, nRawDataIndex, 2)
            nRawDataIndex = nRawDataIndex + 2
            Array.Copy(System.Text.Encoding.ASCII.GetBytes("020"), 0, sRawData, nRawDataIndex, 3)
            nRawDataIndex = nRawDataIndex + 3

            dAmount = Convert.ToDouble(dPaymentAmount)
            ' The amount becomes whole cents. 12.35 gives 1235.001, then 1235 and "0000001235". A
            ' half-cent value such as 12.345 is pushed to about 1234.501 and so rounds up to 1235.
            dAmount = dAmount * 100 + 0.001
            lAmount = CInt(dAmount)
            sDataS = String.Format("{0:d10}", lAmount)
            Array.Copy(System.Text.Encoding.ASCII.GetBytes(sDataS), 0, sRawData, nRawDataIndex, 10)
            nRawDataIndex = nRawDataIndex + 10

            Array.Copy(System.Text.Encoding.ASCII.GetBytes("000000"), 0, sRawData, nRawDataIndex, 6)
            nRawDataIndex = nRawDataIndex + 6

            ' Exactly 8 bytes are copied: a longer terminal ID is cut to 8, and a shorter one
            ' makes Array.Copy throw, which is reported as error 61001.
            Array.Copy(System.Text.Encoding.ASCII.GetBytes(TouchNGoTerminalID), 0, sRawData, nRawDataIndex, 8)
            nRawDataIndex = nRawDataIndex + 8

            Array.Copy(System.Text.Encoding.ASCII.GetBytes(frmLogin.sCashier.ToString.PadRight(8)), 0, sRawData, nRawDataIndex, 8)
            nRawDataIndex = nRawDataIndex + 8

            Array.Copy(System.Text.Encoding.ASCII.GetBytes("000"), 0, sRawData, nRawDataIndex, 3)
            nRawDataIndex = nRawDataIndex + 3

            ' The wait dialog opens only after the frame is written, and it stays until
            ' WaitReplyTimer_Tick acts on the reply.
            mSerialPort_Send(sRawData, nRawDataIndex)
            ShowProcess("TouchNGo-Payment", "Please Place the Payment Card." & vbLf & vbLf & "To Cancel Press Cancel Button on Device.", "")
        Catch ex As Exception
            CatchError(61001, "Error Generating TouchNGO Request Packet.", ex.Message)
            cboPaymentType.SelectedIndex = 0
            FSelectedPaymentType = cboPaymentType.Text
            txtPaymentAmount.Text = ""
            Exit Sub
        End Try
    End Sub

    ''' <summary>
    ''' Builds the same 35-byte layout as a sale, but with command "026" and the original
    ''' transaction number in place of the six zeros.
    ''' </summary>
    Public Sub TouchNGORefundPayment(ByVal dRefundAmount As Decimal, ByVal TransactionNumber As String)
        Dim sRawData(1024) As Byte
        Dim lAmount As Integer
        Dim dAmount As Double
        Dim sDataS As String
        Dim nRawDataIndex As Short
        nRawDataIndex = 0

        Try
            Array.Copy(System.Text.Encoding.ASCII.GetBytes("01"), 0, sRawData, nRawDataIndex, 2)
            nRawDataIndex = nRawDataIndex + 2

            Array.Copy(System.Text.Encoding.ASCII.GetBytes("026"), 0, sRawData, nRawDataIndex, 3)
            nRawDataIndex = nRawDataIndex + 3

            dAmount = Convert.ToDouble(dRefundAmount)
            dAmount = dAmount * 100 + 0.001
            lAmount = CInt(dAmount)
            sDataS = String.Format("{0:d10}", lAmount)
            Array.Copy(System.Text.Encoding.ASCII.GetBytes(sDataS), 0, sRawData, nRawDataIndex, 10)
            nRawDataIndex = nRawDataIndex + 10

            ' The transaction number must parse as an Int32 and is written as 6 digits, for
            ' example "42" becomes "000042". A non-numeric value throws and is reported as error
            ' 61002.
            lAmount = Convert.ToInt32(TransactionNumber)
            sDataS = String.Format("{0:d6}", lAmount)
            Array.Copy(System.Text.Encoding.ASCII.GetBytes(sDataS), 0, sRawData, nRawDataIndex, 6)
            nRawDataIndex = nRawDataIndex + 6

            Array.Copy(System.Text.Encoding.ASCII.GetBytes(TouchNGoTerminalID), 0, sRawData, nRawDataIndex, 8)
            nRawDataIndex = nRawDataIndex + 8

            Array.Copy(System.Text.Encoding.ASCII.GetBytes(frmLogin.sCashier.ToString.PadRight(8)), 0, sRawData, nRawDataIndex, 8)
            nRawDataIndex = nRawDataIndex + 8

            Array.Copy(System.Text.Encoding.ASCII.GetBytes("000"), 0, sRawData, nRawDataIndex, 3)
            nRawDataIndex = nRawDataIndex + 3

            mSerialPort_Send(sRawData, nRawDataIndex)
            ShowProcess("TouchNGo-Refund Payment", "Please Place the Payment Card." & vbLf & vbLf & "To Cancel Press Cancel Button on Device.", "")
        Catch ex As Exception
            CatchError(61002, "Error Generating TouchNGO Request Packet.", ex.Message)
            cboPaymentType.SelectedIndex = 0
            FSelectedPaymentType = cboPaymentType.Text
            txtPaymentAmount.Text = ""
            Exit Sub
        End Try
    End Sub

    ''' <summary>
    ''' Assembles a reply frame byte by byte. STX starts a frame, ordinary bytes are buffered while
    ''' inside it, and ETX checks the checksum and hands the text to NewTouchNGO. Bytes that arrive
    ''' outside a frame are dropped.
    ''' </summary>
    Private Sub SerialPort1_DataReceived(Sender As Object, e As SerialDataReceivedEventArgs) Handles SerialPort1.DataReceived
        Dim bFrameDone As Boolean = False
        Try

            Dim preceive As Integer

            For i = 0 To SerialPort1.BytesToRead - 1
                preceive = SerialPort1.ReadByte
                If preceive = -1 Then Exit For
                ' STX drops any partial frame and starts a new one.
                If preceive = &H2 Then
                    mRespLength = 0
                    mRespState = 1
                Else
                    If preceive = &H3 Then
                        bFrameDone = True
                        ' The whole 1025-byte buffer is decoded, so later code locates the
                        ' checksum by mRespLength rather than by the string's length.
                        mRespBuffer(mRespLength) = 0
                        Dim RespBufferAsString As String
                        RespBufferAsString = System.Text.Encoding.ASCII.GetString(mRespBuffer)
                        Dim nCrc As UShort
                        ' The last four buffered bytes are the hex checksum. For example, the
                        ' payload "ABCD1234" is checked as the Fletcher16 of "ABCD" against
                        ' "1234". A frame shorter than four bytes makes Substring throw, which
                        ' ends up in the Catch below.
                        nCrc = NewTouchNGO.Fletcher16(mRespBuffer, mRespLength - 4)
                        Dim bArry() As Byte
                        bArry = NewTouchNGO.StringToByteArray(RespBufferAsString.Substring(mRespLength - 4, 4), 4)
                        ' The comparison is on uppercase hex text, so a device that sends
                        ' lowercase digits fails the check.
                        If String.Format("{0:X4}", nCrc) = RespBufferAsString.Substring(mRespLength - 4, 4) Then
                            NewTouchNGO.ProcessTouchNGOResponse(RespBufferAsString)
                            If NewTouchNGO.Status = True Then Exit For
                            Exit For
                        Else
                            Dim sTempS As String
                            sTempS = "CRC error! - Expecting "
                            sTempS = sTempS & String.Format("0x{0:X4}", nCrc)
                            sTempS = sTempS & ", received 0x" & RespBufferAsString.Substring(mRespLength - 4, 4)
                            ShowProcess("TouchNGO Payment Failed.", "Invalid CRC Data Returned", "FAILED")
                            CatchError(29999, "TouchNGO CRC Error", sTempS)
                            ' After a checksum error the frame state is cleared, so bytes are
                            ' ignored until the next STX.
                            mRespState = 0
                            mRespLength = 0
                        End If
                    Else
                        ' Bytes are kept only after an STX, and at most 1024 of them, so an
                        ' overlong frame is silently cut short.
                        If mRespState = 1 And mRespLength < 1024 Then
                            mRespBuffer(mRespLength) = CByte(preceive)
                            mRespLength = mRespLength + 1
                        End If
                    End If
                End If
            Next

        Catch ex As Exception
            ' Setting bFrameDone here closes the port on any receive error, including a frame too
            ' short to hold a checksum.
            CatchError(61003, "Error Receiving TouchNGO Respon Packet.", ex.Message)
            bFrameDone = True
        End Try

        ' The port is closed once a frame has ended or receiving failed. ProcessTouchNGO reopens it
        ' for each request.
        If bFrameDone AndAlso SerialPort1.IsOpen Then SerialPort1.Close()
    End Sub

    ''' <summary>
    ''' The timer hands the reply waiting on the port to DataReceived (which Mono's SerialPort never
    ''' raises), then polls the Status and Failed flags set while the response is processed. Each flag
    ''' is cleared once handled so a result is acted on only once.
    ''' </summary>
    Private Sub WaitReplyTimer_Tick(sender As Object, e As EventArgs) Handles WaitReplyTimer.Tick
        ' The handler is called directly with no event arguments, and it ignores them.
        If SerialPort1.IsOpen AndAlso SerialPort1.BytesToRead > 0 Then SerialPort1_DataReceived(SerialPort1, Nothing)
        If NewTouchNGO.Status Then
            WaitReplyTimer.Enabled = False
            NewTouchNGO.Status = False
            frmProcess.Dispose()
            gbCreditCard.Visible = True
            txtCardNo2.Text = NewTouchNGO.CardNumber
            txtApprovalCode2.Text = NewTouchNGO.ApprovalCode
            ' The settlement is recorded with the absolute transaction amount and a SUCCESS status
            ' before btnAdd adds the payment line, so a refund is also settled as a positive
            ' amount.
            InsertPaymentSettle(NewTouchNGO.TerminalID, NewTouchNGO.DocumentNo, NewTouchNGO.PaymentCode, NewTouchNGO.CardNumber, "TOUCHNGO", "TOUCHNGO", Math.Abs(NewTouchNGO.TransactionAmount), "", NewTouchNGO.ApprovalCode, NewTouchNGO.BatchNumber, NewTouchNGO.CardType, NewTouchNGO.TransactionNumber, "SUCCESS", "", "", NewTouchNGO.TransactionType, "", "", "", "False", "", "Y", "", "")
            btnAdd.PerformClick()
        End If

        ' On failure the form returns to the first payment type with an empty amount, and the
        ' device's error message is shown.
        If NewTouchNGO.Failed Then
            WaitReplyTimer.Enabled = False
            cboPaymentType.SelectedIndex = 0
            FSelectedPaymentType = cboPaymentType.Text
            txtPaymentAmount.Text = ""
            ShowProcess("TouchNGo-Payment", "Failed to Process Payment Request" & vbLf & NewTouchNGO.ErrorMessage, "FAILED")
            NewTouchNGO.Failed = False
        End If
    End Sub
    ''' <summary>
    ''' Starts a TouchNGO refund for the current sale using the amount and transaction number stored
    ''' on frmMain. The text box shows the negated refund amount, while ProcessTouchNGO sends its
    ''' absolute value to the device.
    ''' </summary>
    Private Sub ShowTouchNGORefund()
        Dim SalesData As DataRow = CType(frmMain.BSAccsm.Current, DataRowView).Row
        cboPaymentType.Text = "TOUCHNGO"
        txtPaymentAmount.Text = frmMain.TouchNGORefundAmount * -1
        ProcessTouchNGO(SalesData("DocumentNO"), "TOUCHNGO", frmMain.TouchNGORefundAmount, frmMain.TouchNGORefundTransactionNumber, "REFUND")
        Application.DoEvents()
    End Sub

End Class
