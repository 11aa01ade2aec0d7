' Drives a TouchNGo card reader on SerialPort1 for balance checks and reloads, and resubmits
' pending reload uploads to the RMS service. Requests go out as hex strings through
' SubmitCardReaderRequest. Each reply in sMessageReceived is parsed by SetResponseTextEvent, which
' picks a handler from a four-character command code. The handler stores the parsed reply in
' TouchNGoResponse and the stage reached in SAMMarriesResponse or TouchNGoReloadResponse, then
' calls ProcessSAMMarries, ProcessTNGReload or ProcessFailReload to take the next step. The
' tmTNGReload timer polls the port for waiting bytes and counts down TickSec, aborting the flow
' when it runs out. IsErrorOccurs, IsDoneSamMaries and the stage fields are form state shared by
' the handlers, the timer and the buttons.
Imports DevExpress.XtraEditors
Imports System.Threading
Imports System.Drawing.Printing
Imports Newtonsoft.Json
Imports SmartRMS.SmartRMSManager
Imports TouchNGoLib.TouchNGoManager

Partial Public Class frmSmartRMSList
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Parses one reader reply held in sMessageReceived and routes it by command code; replies with
    ''' an unrecognised code fall to Case Else and are ignored.
    ''' </summary>
    Private Sub SetResponseTextEvent(sender As Object, e As EventArgs)
        SerialPort1.Open()
        SerialPort1.BaseStream.Flush()
        ' Spaces are removed so that every byte is exactly two hex digits and the string can be
        ' walked two characters at a time.
        Dim commandNumber = sMessageReceived.Replace(" ", "")
        ' A reply that is exactly "15" is reported as a submission error and nothing else is
        ' parsed.
        If commandNumber = "15" Then
            ShowWaitDialog("Data Submition error, Please try again.", True, "")
            Exit Sub
        End If
        ' Leading bytes are dropped one pair at a time until the string starts with "02". For
        ' example, "01 02 54..." becomes "010254..." and then "0254...". If no aligned "02"
        ' exists, the string empties and the reply is discarded.
        Do While commandNumber.Substring(0, 2) <> "02"
            commandNumber = commandNumber.Remove(0, 2)
            If commandNumber.Length = 0 Then
                Exit Sub
            End If
        Loop

        If commandNumber.Substring(0, 2) = "06" And commandNumber.Length > 2 Then
            commandNumber = commandNumber.Remove(0, 2)
        End If
        ' The eight hex digits after the leading "02" are converted to text by GetStringFromHex,
        ' giving codes such as "T101" that select the handler.
        Select Case TNGLIB.GetStringFromHex(commandNumber.Substring(2, 8))
            ' Card detail reply. It is logged against FDocumentNo, while every other case logs
            ' against FReferenceDocumentNo.
            Case "T101"
                StopTick()
                TNGLIB.ProcessGetCardDetailResponse(commandNumber, TouchNGoResponse)
                InsertTouchNGoTerminalLog("T101", FDocumentNo, commandNumber, "TNG_CARD_RELOAD")
                If TouchNGoResponse.ResponseCode <> "000" Then
                    CloseWaitDialog(Nothing)
                    ShowWaitDialog(TouchNGoLib.GetErrorCodeInfo(TouchNGoResponse.ResponseCode), True, "")
                    Me.Enabled = True
                Else
                    ' Unless a reload has reached the "T301" stage, this is a plain balance check:
                    ' the card panel is filled and the flow ends here. When the stage is "T301",
                    ' either from a T301 reply or from the timeout path in tmTNGReload_Tick, the
                    ' fresh card details go on to ProcessTNGReload instead.
                    If TouchNGoReloadResponse <> "T301" Then
                        Me.Enabled = True
                        txtCardID.Text = TouchNGoResponse.SerialNumber
                        ' PurseBalance is in hundredths, so "1250" becomes 12.50 and is shown as
                        ' "12.50".
                        txtCardBalance.Text = (Convert.ToDecimal(TouchNGoResponse.PurseBalance) / 100).ToString("F")
                        CloseWaitDialog(Nothing)
                        Exit Sub

                    End If
                    ProcessTNGReload()
                End If
            ' The T701, T501 and T511 replies belong to the SAM initialisation sequence. Each one
            ' records its code in SAMMarriesResponse and flags IsErrorOccurs on any response code
            ' other than "000", then lets ProcessSAMMarries decide the next request.
            ' CheckBalanceButton_Click waits for "T511" to appear here.
            Case "T701"
                StopTick()
                TNGLIB.ProcessGetProfileResponse(commandNumber, TouchNGoResponse)
                InsertTouchNGoTerminalLog("T701", FReferenceDocumentNo, commandNumber, "TNG_CARD_RELOAD")
                If TouchNGoResponse.ResponseCode <> "000" Then
                    IsErrorOccurs = True
                End If
                SAMMarriesResponse = "T701"
                ProcessSAMMarries()

            ' Unlike the other handlers, this case does not call StopTick, so any running
            ' countdown keeps going.
            Case "T501"
                TNGLIB.ProcessHostAuthenticationResponse(commandNumber, TouchNGoResponse)
                InsertTouchNGoTerminalLog("T501", FReferenceDocumentNo, commandNumber, "TNG_CARD_RELOAD")
                SAMMarriesResponse = "T501"
                If TouchNGoResponse.ResponseCode <> "000" Then
                    IsErrorOccurs = True
                End If
                ProcessSAMMarries()
            Case "T511"
                StopTick()
                TNGLIB.ProcessHostAuthenticationResponseResponse(commandNumber, TouchNGoResponse)
                InsertTouchNGoTerminalLog("T511", FReferenceDocumentNo, commandNumber, "TNG_CARD_RELOAD")
                SAMMarriesResponse = "T511"
                If TouchNGoResponse.ResponseCode <> "000" Then
                    IsErrorOccurs = True
                End If
                ProcessSAMMarries()
            ' The T601, T201 and T301 replies are the reload stages. Each records its code in
            ' TouchNGoReloadResponse for ProcessTNGReload to act on.
            Case "T601"
                StopTick()
                TNGLIB.ProcessOnlineCardValidationResponse(commandNumber, TouchNGoResponse)
                InsertTouchNGoTerminalLog("T601", FReferenceDocumentNo, commandNumber, "TNG_CARD_RELOAD")
                TouchNGoReloadResponse = "T601"
                If TouchNGoResponse.ResponseCode <> "000" Then
                    IsErrorOccurs = True
                End If
                ProcessTNGReload()
                Exit Sub
            Case "T201"
                StopTick()
                TNGLIB.ProcessReloadFundRequestResponse(commandNumber, TouchNGoResponse)
                InsertTouchNGoTerminalLog("T201", FReferenceDocumentNo, commandNumber, "TNG_CARD_RELOAD")


                TouchNGoReloadResponse = "T201"

                If TouchNGoResponse.ResponseCode <> "000" Then
                    IsErrorOccurs = True
                End If

                ProcessTNGReload()
                Exit Sub
            Case "T301"
                StopTick()
                TNGLIB.ProcessReloadResponse(commandNumber, TouchNGoResponse)
                InsertTouchNGoTerminalLog("T301", FReferenceDocumentNo, commandNumber, "TNG_CARD_RELOAD")

                TouchNGoReloadResponse = "T301"

                If TouchNGoResponse.ResponseCode <> "000" Then
                    IsErrorOccurs = True
                End If

                ProcessTNGReload()
                Exit Sub
            ' A T401 reply is passed to ProcessFailReload instead of continuing the reload.
            Case "T401"
                StopTick()
                TNGLIB.ProcessBlackListResponse(commandNumber, TouchNGoResponse)
                InsertTouchNGoTerminalLog("T401", FReferenceDocumentNo, commandNumber, "TNG_CARD_RELOAD")
                TouchNGoReloadResponse = "T401"
                If TouchNGoResponse.ResponseCode <> "000" Then
                    IsErrorOccurs = True
                End If
                ProcessFailReload()
                Exit Sub
            Case Else


        End Select

    End Sub



    ''' <summary>
    ''' Opens the port only when it is closed, converts the hex request string through
    ''' TNGLIB.String_To_Bytes, and writes every resulting byte in a single call.
    ''' </summary>
    Sub SubmitCardReaderRequest(InputString As String)
        If Not SerialPort1.IsOpen Then
            SerialPort1.Open()
        End If
        Dim dataout() As Byte
        dataout = TNGLIB.String_To_Bytes(InputString)
        SerialPort1.Write(dataout, 0, dataout.Length)

    End Sub


    ''' <summary>
    ''' Takes a new ARCSH document number for the T101 log entry. If the reader has not finished
    ''' initialising, it starts SAM initialisation first. ProcessCheckBalance is then called
    ''' straight away without waiting for that sequence to finish.
    ''' </summary>
    Private Sub btnChkBalance_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnChkBalance.Click
        With CType(frmMain.BSAccsm.Current, DataRowView).Row
            FDocumentNo = GetLastDocNo(sTerminal, "ARCSH")
            If Not IsDoneSamMaries Then
                ProcessSAMMarries()
            End If
            ProcessCheckBalance()

        End With
    End Sub

    Private Sub btnCloseChkBalance_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCloseChkBalance.Click
        pnlTNGChkBalance.Visible = False
    End Sub

    ''' <summary>
    ''' Probes the port by opening and immediately closing it with the configured name and rate.
    ''' When the port is already open, the settings are left unchanged and the result is True. Any
    ''' failure is logged under 70100 and the result is False.
    ''' </summary>
    Function CheckPortConnection() As Boolean
        Try

            If SerialPort1.IsOpen = False Then
                SerialPort1.PortName = sRMSTouchNGOPortName
                ' The string is implicitly converted to the Integer that BaudRate expects.
                SerialPort1.BaudRate = "115200"

                SerialPort1.Open()
                SerialPort1.Close()
            End If

            CheckPortConnection = True

        Catch ex As Exception
            CatchError(70100, "Error Connecting Port", ex.Message)
            CheckPortConnection = False
        End Try
    End Function

    Private Sub frmSmartRMSList_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        With Me
            Select Case e.KeyCode
                Case Keys.F9
                    btnPayment.PerformClick()
                Case Keys.F12
                    ' F12 resets the SAM initialisation state through ResetSAMMarries.
                    ResetSAMMarries()
                Case Keys.Escape
                    btnClose.PerformClick()
            End Select
        End With

    End Sub

    Private Sub txtReference1_KeyDown(sender As Object, e As KeyEventArgs) Handles txtReference1.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtReference1Conf.Select()
        End If
    End Sub

    ''' <summary>
    ''' Enter moves focus to the next enabled reference box or, if there is none, to txtAmount, so
    ''' disabled reference fields are skipped.
    ''' </summary>
    Private Sub txtReference1Conf_KeyDown(sender As Object, e As KeyEventArgs) Handles txtReference1Conf.KeyDown
        If txtReference2.Enabled Then
            If e.KeyCode = Keys.Enter Then
                txtReference2.Select()
            End If
        Else
            If e.KeyCode = Keys.Enter Then
                txtAmount.Select()
            End If

        End If
    End Sub

    Private Sub txtReference2_KeyDown(sender As Object, e As KeyEventArgs) Handles txtReference2.KeyDown
        If txtReference3.Enabled Then
            If e.KeyCode = Keys.Enter Then
                txtReference3.Select()
            End If

        Else
            If e.KeyCode = Keys.Enter Then
                txtAmount.Select()
            End If
        End If
    End Sub

    Private Sub txtReference3_KeyDown(sender As Object, e As KeyEventArgs) Handles txtReference3.KeyDown
        If txtReference4.Enabled Then
            If e.KeyCode = Keys.Enter Then
                txtReference4.Select()
            End If
        Else
            If e.KeyCode = Keys.Enter Then
                txtAmount.Select()
            End If
        End If
    End Sub

    Private Sub txtReference4_KeyDown(sender As Object, e As KeyEventArgs) Handles txtReference4.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtAmount.Select()
        End If
    End Sub

    ''' <summary>
    ''' Enter on the amount triggers verification, which ends the keyboard-only entry chain.
    ''' </summary>
    Private Sub txtAmount_KeyDown(sender As Object, e As KeyEventArgs) Handles txtAmount.KeyDown
        If e.KeyCode = Keys.Enter Then
            btnVerify.PerformClick()
        End If
    End Sub

    ''' <summary>
    ''' Arms the countdown for a network wait. TickType 1 selects the network-timeout message and
    ''' TickSec sets how many ticks pass before the abort.
    ''' </summary>
    Sub NetworkTick()
        TickType = 1
        TickSec = 30
        tmTNGReload.Enabled = True
    End Sub

    ''' <summary>
    ''' Arms a longer countdown of 40 ticks for a reply from the reload terminal; TickType 2 selects
    ''' the terminal-timeout message.
    ''' </summary>
    Sub TerminalTick()
        TickType = 2
        TickSec = 40
        tmTNGReload.Enabled = True
    End Sub

    ''' <summary>
    ''' Clears both counters and disables the timer. The reply handlers call this as soon as a
    ''' matching reply arrives, so the timeout cannot fire afterwards.
    ''' </summary>
    Sub StopTick()
        TickType = 0
        TickSec = 0
        tmTNGReload.Enabled = False
    End Sub

    Private Sub tmTNGReload_Tick(sender As Object, e As EventArgs) Handles tmTNGReload.Tick
        ' A reply waiting on the port goes to DataReceived (which Mono's SerialPort never raises).
        ' The timeout fires one tick after TickSec reaches zero, so NetworkTick's 30 gives 31
        ' ticks before aborting.
        If SerialPort1.IsOpen AndAlso SerialPort1.BytesToRead > 0 Then
            SerialPort1_DataReceived(SerialPort1, Nothing)
        ElseIf TickSec > 0 Then
            TickSec -= 1
        Else
            CloseWaitDialog(frmDialog)
            tmTNGReload.Enabled = False
            If TickType = 1 Then
                ShowWaitDialog("Network Timeout, Transaction Abort!", True, "")
            ElseIf TickType = 2 Then
                ShowWaitDialog("TouchNGo Reload Terminal Timeout, Transaction Abort!", True, "")
            End If
            StopTick()
            ' A timeout at stage "TA401" is not treated as a plain abort. The stage is set to
            ' "T301" and IsTimeOutT300 is raised, then the card is re-read. The resulting T101
            ' reply goes through the "T301" branch into ProcessTNGReload, which can then work out
            ' the reload result from the card itself.
            If TouchNGoReloadResponse = "TA401" Then
                TouchNGoReloadResponse = "T301"
                IsTimeOutT300 = True
                ProcessCheckBalance()
            Else
                ' For any other stage, the form is re-enabled and the stage and error flag are
                ' cleared so the next operation starts fresh.
                Me.Enabled = True
                TouchNGoReloadResponse = ""
                IsErrorOccurs = False
            End If


            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Resubmits every locally stored "TA500" upload that is still Pending. Each row is tried
    ''' separately, so one failure is logged and the loop moves on to the next row.
    ''' </summary>
    Public Sub UpdatePendingRecords()
        Dim SRMSMngr As SmartRMSManager = New SmartRMSManager
        Dim TNGMngr As New TouchNGoManager
        Dim DTPending As DataTable

        DTPending = OpenSql("Select * from AcRazerRMSUploadTNGTrxRecords where SubmitStatus = 'Pending' and MessageCode = 'TA500'")
        For Each dr As DataRow In DTPending.Rows
            Try
                Dim sResult As String
                ' The stored CardBalance is in hundredths and is formatted before sending, so 1250
                ' is sent as "12.50". TransactionAmount and the other fields are passed through as
                ' stored.
                sResult = SRMSMngr.DoUploadTNGCardTrx("TA500",
                                                      dr.Item("RefereceID"),
                                                      dr.Item("CardNumber"),
                                                      dr.Item("CardMFGNumber"),
                                                      (Convert.ToDecimal(dr.Item("CardBalance")) / 100).ToString("F"),
                                                      dr.Item("TransactionAmount"),
                                                      dr.Item("CardISsuerSPID"),
                                                      dr.Item("CardIssuerMachineCode"),
                                                      dr.Item("CardTransNumber"),
                                                      dr.Item("LastRefillMachineCode"),
                                                      dr.Item("MachineCode"),
                                                      dr.Item("TransactionStatus"),
                                                      dr.Item("TransactionStatusMessage"),
                                                      dr.Item("CscCardType"),
                                                      dr.Item("Usercategory"),
                                                      dr.Item("ObuNumber"),
                                                      dr.Item("BatchRandom"),
                                                      "21",
                                                      dr.Item("TransactionDateTime"),
                                                      dr.Item("Cryptogram")
                                                      )
                ' An empty reply leaves the row Pending, so it is picked up again on the next
                ' call.
                If sResult <> "" Then
                    InsertTouchNGoTerminalLog("TA501", dr.Item("RefereceID"), sResult, "TNG_CARD_RELOAD")
                    ' The reply is parsed without a target type and its fields are read by name
                    ' through late binding. Only messageCode "TA501" together with respCode "00"
                    ' marks the upload record Success.
                    Dim resultObj = JsonConvert.DeserializeObject(sResult)
                    If resultObj("messageCode") = "TA501" And resultObj("respCode") = "00" Then
                        ' The merchant-services document number is the reference ID minus its last
                        ' five characters; for example, "ABCDE12345" maps to "ABCDE".
                        OpenSql("Update AcCSMRazerMerchantServices set TrxStatus = 'Success' where Documentno = " & stQuotedStr(dr.Item("RefereceID").Substring(0, dr.Item("RefereceID").Length - 5)))

                        OpenSql("Update AcRazerRMSUploadTNGTrxRecords set SubmitStatus = 'Success' where RefereceID = " & stQuotedStr(dr.Item("RefereceID")))

                    Else
                        OpenSql("Update AcCSMRazerMerchantServices set TrxStatus = 'Success' where Documentno = " & stQuotedStr(dr.Item("RefereceID").Substring(0, dr.Item("RefereceID").Length - 5)))

                        OpenSql("Update AcRazerRMSUploadTNGTrxRecords set SubmitStatus = 'Submitted' where RefereceID = " & stQuotedStr(dr.Item("RefereceID")))

                    End If
                End If
            Catch ex As Exception
                FuncLib.InsertError(70100, "RMS Error", "UpdatePendingRecords() - " & ex.Message)
            End Try
        Next

    End Sub

    ''' <summary>
    ''' Starts SAM initialisation and then polls every 2000 ms until SAMMarriesResponse reaches
    ''' "T511" or IsErrorOccurs is set. Because the waits are awaited, the UI thread stays free for
    ''' the timer ticks that deliver the replies. It checks IsDoneSamMaries after the wait, so a
    ''' failed initialisation aborts here.
    ''' </summary>
    Private Async Sub CheckBalanceButton_Click(sender As Object, e As EventArgs)
        If Not CheckPortConnection() Then
            Exit Sub
        End If
        ProcessSAMMarries()
        Do While SAMMarriesResponse <> "T511" Or IsErrorOccurs
            If IsErrorOccurs Then
                Exit Do
            End If
            Await Task.Delay(2000)
        Loop

        With CType(frmMain.BSAccsm.Current, DataRowView).Row
            FDocumentNo = GetLastDocNo(sTerminal, "ARCSH")
            If Not IsDoneSamMaries Then
                ShowWaitDialog("TouchNGo Reload Terminal not Initialised. Process Abort!", True, "")
                Exit Sub
            End If
            pnlTNGChkBalance.Visible = True
            Me.Enabled = False
            ShowWaitDialog("Checking Balance......", False, "")
            ' A 3000 ms pause comes before the balance request is sent.
            Await Task.Delay(3000)
            ProcessCheckBalance()
        End With
    End Sub

End Class
