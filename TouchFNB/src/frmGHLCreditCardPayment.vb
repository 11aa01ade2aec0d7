' Runs one card sale on a serial-attached payment terminal and shows its progress and result on
' this form. Loading the form, or pressing Retry, calls Process, which opens the port and calls
' DoSales; DoSales builds the request through GHLCreditCardParser, writes it through
' GHLCommManager and starts GHLResponseWaitingTimer. Each timer tick reads
' GHLCommManager.ReceivedMessage, looks for a complete frame in the format chosen by
' DefaultSetting.sGHLLinkToBank (CIMB or MAYBANK), and otherwise counts down toward a timeout. A
' complete frame goes to ParseResponseMessage, whose status code sets FTransactionSuccess and
' either closes the form or offers Retry and Cancel.
Imports System.Drawing.Printing
Imports System.Text
Imports System.IO.Ports
Imports System.Threading
Imports TouchFNB.CommManager

Public Class frmGHLCreditCardPayment

#Disable Warning IDE0044 ' Add readonly modifier
    Dim FGHLResponsePacketRaw As String
#Enable Warning IDE0044 ' Add readonly modifier
    ''' <summary>
    ''' Starts at the configured timeout and drops by one on each tick that finds no complete
    ''' response; going below zero ends the wait as a timeout.
    ''' </summary>
    Dim FWaitingTimeCountDown As Integer
    ''' <summary>
    ''' Starting value of the countdown; the CIMB readiness check subtracts the countdown from it to
    ''' find the third tick after sending.
    ''' </summary>
    Dim FMaxWaitingTime As Integer
    Dim FCommandMessage As String
    ''' <summary>
    ''' Becomes True only when the parsed status code is "00", and is read from outside through
    ''' TransactionSuccess.
    ''' </summary>
    Private FTransactionSuccess As Boolean = False
    Public GHLCommManager As CommManager
    Public GHLCreditCardParser As GHLCreditCard

    Sub New()
        ' This call is required by the designer.
        InitializeComponent()

        GHLCreditCardParser = New GHLCreditCard
        ' Port settings are passed as values taken from DefaultSetting now, so later changes to
        ' those settings do not reach this form's CommManager.
        GHLCommManager = New CommManager(DefaultSetting.sGHLComPortBaudRate, DefaultSetting.sGHLComPortParity, DefaultSetting.sGHLComPortStopBits, DefaultSetting.sGHLComPortDataBits, DefaultSetting.sGHLComPortName, rtbMessage)
    End Sub

    ''' <summary>
    ''' Process overwrites FMaxWaitingTime from DefaultSetting each time the port opens, so a value
    ''' set here before loading is replaced.
    ''' </summary>
    Public Property MaxWaitingTime As Integer
        Get
            Return FMaxWaitingTime
        End Get
        Set(ByVal value As Integer)
            FMaxWaitingTime = value
        End Set
    End Property

    Public Property CommandMessage As String
        Get
            Return FCommandMessage
        End Get
        Set(ByVal value As String)
            FCommandMessage = value
        End Set
    End Property

    ''' <summary>
    ''' The setter discards its value, so the result can only be changed by the form's own response
    ''' handling.
    ''' </summary>
    Public Property TransactionSuccess As Boolean
        Get
            Return FTransactionSuccess
        End Get
        Set(ByVal value As Boolean)
            'write nothing
        End Set
    End Property

    ''' <summary>
    ''' Resets the screen to a processing state and hides Retry and Cancel while a request is in
    ''' flight; used both on load and by Retry.
    ''' </summary>
    Private Sub Process()
        lblProcess.Text = "PROCESSING..."
        lblProcess.ForeColor = System.Drawing.Color.White
        lblStatus.Text = String.Empty
        lblResponse.Text = String.Empty
        btnRetry.Visible = False
        btnCancel.Visible = False

        If GHLCommManager.OpenPort = False Then
            lblStatus.Text = "PORT UNABLE TO OPEN." & vbCrLf & "CHECK CABLE." & vbCrLf & "RETRY or CANCEL."
            lblProcess.Text = "FAILED"
            lblProcess.ForeColor = System.Drawing.Color.Red

            btnRetry.Visible = True
            btnCancel.Visible = True
            WriteMessageToRTB("Unable to open ComPort, Please retry it after ensure you'd connect the cable from PC to Credit Card Terminal properly.")
        Else
            ' CType to Int16 rounds a fractional timeout to a whole number and throws
            ' OverflowException for a value above 32767.
            FMaxWaitingTime = CType(DefaultSetting.fGHLTransactionResponseTimeOut, Int16)
            FWaitingTimeCountDown = CType(DefaultSetting.fGHLTransactionResponseTimeOut, Int16)
            DoSales()
        End If
    End Sub

    ''' <summary>
    ''' Returns as soon as the request is written; the response is handled later by the timer. The
    ''' result is always True and the caller ignores it.
    ''' </summary>
    Function DoSales() As Boolean
        Dim blnResult As Boolean = True

        ''then sales
        GHLCreditCardParser.ResResponseRaw = String.Empty
        ' Both buffers are cleared before writing, because the tick handler treats anything in
        ' ReceivedMessage as the reply to this request.
        GHLCommManager.ReceivedMessage = String.Empty

        With GHLCreditCardParser
            .ReqSTX = "02"
            .ReqETX = "03"
            Call .GenerateRequestPacket()
        End With

        With GHLCommManager

            WriteMessageToRTB("Opening Port...")
            ' Process has already opened the port; here it is closed and reopened before writing,
            ' and this OpenPort result is not checked.
            .ClosePort()
            .OpenPort()
            WriteMessageToRTB("Port opened.")

            WriteMessageToRTB("Writing data to Port...")
            .Message = GHLCreditCardParser.ReqRequestPacket
            .CurrentTransmissionType = CommManager.TransmissionType.Hex
            .Type = MessageType.Normal
            .WriteData(GHLCreditCardParser.ReqRequestPacket)
            WriteMessageToRTB("Data written.")
            WriteMessageToRTB("Waiting for response...")

        End With

        ' From here the timer drives everything, including parsing, acknowledgement and timeout.
        GHLResponseWaitingTimer.Enabled = True
        GHLResponseWaitingTimer.Start()

        DoSales = blnResult
    End Function

    Private Sub frmGHLCreditCardPayment_Load(sender As Object, e As EventArgs) Handles Me.Load
        Call Process()
    End Sub

    Private Sub frmGHLCreditCardPayment_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        Call GHLCommManager.ClosePort()
    End Sub

    Private Sub GHLResponseWaitingTimer_Tick(sender As Object, e As EventArgs) Handles GHLResponseWaitingTimer.Tick
        Dim CIMBHostResponse As String = String.Empty

        Dim CommManager_ReceivedMessage As String
        ' Spaces are removed so the frame checks below can index fixed positions in the hex text.
        CommManager_ReceivedMessage = GHLCommManager.ReceivedMessage.Replace(" ", "").Trim

        ' Requiring more than 10 characters keeps the Substring calls in range and skips very
        ' short partial replies; incomplete frames are simply checked again on the next tick.
        If CommManager_ReceivedMessage <> String.Empty AndAlso CommManager_ReceivedMessage.Length > 10 Then
            If DefaultSetting.sGHLLinkToBank = "CIMB" Then
                'reject STX, LENGTH, Check Digit and extract useful bytes
                If CommManager_ReceivedMessage.Substring(0, 4).Equals("0602") Then 'star with 0602 (STX = 0x02)
                    If CommManager_ReceivedMessage.Substring(CommManager_ReceivedMessage.Length - 4, 2).Equals("03") Then 'end with 03 (ETX = 0x03)
                        'start ack proccess
                        GHLResponseWaitingTimer.Enabled = False
                        GHLResponseWaitingTimer.Stop()

                        ' Remove(0, 2) drops the leading 06, so the parser receives text starting
                        ' at the 02 STX.
                        GHLCreditCardParser.ResResponseRaw = GHLCommManager.ReceivedMessage.Replace(" ", "").Trim.Remove(0, 2)
                        ' The acknowledgement is sent before parsing, so it goes out even if
                        ' parsing later fails.
                        SendAcknowledgement()
                        ParseResponseMessage()
                    End If
                End If

            ElseIf DefaultSetting.sGHLLinkToBank = "MAYBANK" Then
                ' MAYBANK frames have no leading 06 and must end exactly with 03; the whole text
                ' is passed to the parser and no acknowledgement is sent.
                If CommManager_ReceivedMessage.Substring(0, 2).Equals("02") Then 'star with 02 (STX = 0x02)
                    If CommManager_ReceivedMessage.Substring(CommManager_ReceivedMessage.Length - 2, 2).Equals("03") Then 'end with 03 (ETX = 0x03)
                        GHLResponseWaitingTimer.Enabled = False
                        GHLResponseWaitingTimer.Stop()

                        GHLCreditCardParser.ResResponseRaw = GHLCommManager.ReceivedMessage.Replace(" ", "").Trim

                        ParseResponseMessage()
                    End If
                End If
            End If

        End If

        ' Still enabled means no complete response was found on this tick.
        If GHLResponseWaitingTimer.Enabled Then

            FWaitingTimeCountDown -= 1
            lblWait.Text = "Waiting " & FWaitingTimeCountDown.ToString & " Seconds... (Click here for details)"

            If DefaultSetting.sGHLLinkToBank = "CIMB" Then
                ' Checked only on the third tick after sending, e.g. with a maximum of 60 when the
                ' countdown reaches 57; an empty reply, or one not starting with 06, ends the
                ' attempt as terminal not ready.
                If FMaxWaitingTime - FWaitingTimeCountDown = 3 Then
                    CIMBHostResponse = GHLCommManager.ReceivedMessage.Trim
                    If CIMBHostResponse.Length = 0 OrElse (CIMBHostResponse.Length >= 2 And CIMBHostResponse.Substring(0, 2) <> "06") Then
                        '06 means host is ready
                        lblStatus.Text = "TERMINAL NOT READY." & vbCrLf & "RETRY or CANCEL."
                        lblProcess.Text = "FAILED"
                        lblProcess.ForeColor = System.Drawing.Color.Red

                        WriteMessageToRTB("Terminal Not Ready. Request Message with No Acknowledgment Return. Please Try Again.")
                        Call GHLCommManager.ClosePort()
                        ' The port is closed and reopened so it is open again for a later Retry.
                        Call GHLCommManager.OpenPort()

                        btnRetry.Visible = True
                        btnCancel.Visible = True
                        Application.DoEvents()

                        FTransactionSuccess = False

                        GHLResponseWaitingTimer.Enabled = False
                        GHLResponseWaitingTimer.Stop()
                        Exit Sub
                    ElseIf CIMBHostResponse.Length >= 2 And CIMBHostResponse.Trim.Substring(0, 2).Equals("06") Then
                        'CIMB Host send 06 as Host ready to swipe card
                        lblStatus.Text = "Please Swipe/Insert the Card"
                        Application.DoEvents()
                    End If
                End If
            End If

            ' With a maximum of 60 the label shows 59 down to 0, and the next tick shows -1 and
            ' lands here.
            If FWaitingTimeCountDown < 0 Then
                lblStatus.Text = "TIMEOUT." & vbCrLf & "RETRY or CANCEL."
                lblProcess.Text = "FAILED"
                lblProcess.ForeColor = System.Drawing.Color.Red

                btnRetry.Visible = True
                btnCancel.Visible = True
                Application.DoEvents()

                WriteMessageToRTB("Request Timeout. Please Try Again.")
                FTransactionSuccess = False

                GHLResponseWaitingTimer.Enabled = False
                GHLResponseWaitingTimer.Stop()
                Exit Sub
            End If
        End If

    End Sub

    ''' <summary>
    ''' Resets the payment type on frmPayment to its first item before closing; closing triggers
    ''' FormClosed, which releases the port.
    ''' </summary>
    Private Sub btnYes_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        frmPayment.cboPaymentType.SelectedIndex = 0
        Me.Close()
    End Sub

    Private Sub btnRetry_Click(sender As Object, e As EventArgs) Handles btnRetry.Click
        Call Process()
    End Sub

    ''' <summary>
    ''' Turns each pair of hex digits into one character, e.g. "4142" gives "AB"; an odd trailing
    ''' digit is ignored and non-hex text throws FormatException.
    ''' </summary>
    Function HexStrToStr(ByVal hex As String) As String
        Dim sb As New System.Text.StringBuilder(hex.Length \ 2)
        For i As Integer = 0 To hex.Length - 2 Step 2
            sb.Append(Chr(Convert.ToByte(hex.Substring(i, 2), 16)))
        Next
        Return sb.ToString()
    End Function

    ''' <summary>
    ''' Reopens the port and writes the single byte 06 in hex mode to confirm receipt of the
    ''' terminal's frame.
    ''' </summary>
    Public Sub SendAcknowledgement()
        With GHLCommManager
            WriteMessageToRTB("Writing Acknowledgement 06 to Port...")
            .ClosePort()
            .OpenPort()

            .Message = "06"
            .CurrentTransmissionType = TransmissionType.Hex
            .Type = MessageType.Normal
            .WriteData("06")

            WriteMessageToRTB("06 Acknowledged.")
        End With
    End Sub

    ''' <summary>
    ''' Fills the parser's Res fields from ResResponseRaw using the decoder for the configured bank,
    ''' then maps ResStatusCode to the screen state; any exception from the parser falls into the
    ''' Catch below.
    ''' </summary>
    Private Sub ParseResponseMessage()
        Try
            With GHLCreditCardParser
                WriteMessageToRTB("Retriving response data...")

                If DefaultSetting.sGHLLinkToBank = "MAYBANK" Then
                    .GenerateMaybankResponsePacket()
                ElseIf DefaultSetting.sGHLLinkToBank = "CIMB" Then
                    .GenerateCIMBResponsePacket()
                End If

                WriteMessageToRTB("Responsed data retrieved.")
                ' The cardholder name is shown before the status is checked, so it stays visible
                ' on failure until overwritten.
                lblStatus.Text = .ResCardHolderName
                Application.DoEvents()

                If .ResStatusCode = "00" Then
                    FTransactionSuccess = True
                    lblStatus.Text = .ResCardHolderName
                    lblProcess.Text = "APPROVED"
                    lblProcess.ForeColor = System.Drawing.Color.Green

                    'iCode 00: Success
                    WriteMessageToRTB("Transaction Successfully Completed. Status Code: " & .ResStatusCode)

                    btnRetry.Visible = False
                    btnCancel.Visible = False
                    Application.DoEvents()
                    ' This keeps APPROVED on screen for two seconds, with the UI blocked, before
                    ' the form is closed.
                    Thread.Sleep(2000)
                ' BT, CT and CD only change the logged explanation; each, like any other non-"00"
                ' code, leaves the form open with Retry and Cancel.
                ElseIf .ResStatusCode = "BT" Then
                    FTransactionSuccess = False
                    'iCode BT: By Ter' (by terminal)
                    'maksudnya: terminal batalkan transaction
                    'sebab paling asas: connection to host is timeout
                    lblStatus.Text = "Status Code: " & .ResStatusCode & vbCrLf & "RETRY or CANCEL."
                    lblResponse.Text = .ResText
                    lblProcess.Text = "FAILED"
                    lblProcess.ForeColor = System.Drawing.Color.Red

                    btnRetry.Visible = True
                    btnCancel.Visible = True
                    Application.DoEvents()

                    WriteMessageToRTB("Transaction Failed to Complete. Status Code: " & .ResStatusCode & ". The transaction timed out from Bank end.")
                ElseIf .ResStatusCode = "CT" Then
                    FTransactionSuccess = False
                    lblStatus.Text = "Status Code: " & .ResStatusCode & vbCrLf & "RETRY or CANCEL."
                    lblResponse.Text = .ResText
                    lblProcess.Text = "FAILED"
                    lblProcess.ForeColor = System.Drawing.Color.Red

                    btnRetry.Visible = True
                    btnCancel.Visible = True
                    Application.DoEvents()

                    WriteMessageToRTB("Transaction Failed to Complete. Status Code: " & .ResStatusCode & ". The transaction timed out from POS end.")
                    WriteMessageToRTB("(i.e. card was not swiped within a predefined period after command is received from Pos)")
                ElseIf .ResStatusCode = "CD" Then
                    FTransactionSuccess = False
                    lblStatus.Text = "Status Code: " & .ResStatusCode & vbCrLf & "RETRY or CANCEL."
                    lblResponse.Text = .ResText
                    lblProcess.Text = "FAILED"
                    lblProcess.ForeColor = System.Drawing.Color.Red

                    btnRetry.Visible = True
                    btnCancel.Visible = True
                    Application.DoEvents()

                    WriteMessageToRTB("Transaction Failed to Complete. Status Code: " & .ResStatusCode & ". Invalid Check Digit from POS end.")
                Else
                    FTransactionSuccess = False
                    lblStatus.Text = "Status Code: " & .ResStatusCode & vbCrLf & "RETRY or CANCEL."
                    lblResponse.Text = .ResText
                    lblProcess.Text = "FAILED"
                    lblProcess.ForeColor = System.Drawing.Color.Red

                    btnRetry.Visible = True
                    btnCancel.Visible = True
                    Application.DoEvents()

                    WriteMessageToRTB("Transaction Failed to Complete. Respon Text: " & .ResText)
                End If
            End With

            ' Only an approved transaction closes the form; failures keep it open for the user's
            ' choice.
            If FTransactionSuccess Then
                Me.Close()
            End If
        Catch ex As Exception
            ' If the exception arrives after approval was recorded, the form still closes as
            ' approved.
            If FTransactionSuccess Then
                Me.Close()
            Else
                lblStatus.Text = "RESPONSE ERROR." & vbCrLf & "RETRY or CANCEL."
                lblProcess.Text = "FAILED"
                lblProcess.ForeColor = System.Drawing.Color.Red

                btnRetry.Visible = True
                btnCancel.Visible = True
                WriteMessageToRTB("Unable to read response data: " & ex.Message)
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Appends one line to the log box that lblWait shows or hides.
    ''' </summary>
    Private Sub WriteMessageToRTB(ByVal Msg As String)
        rtbMessage.AppendText(Msg)
        rtbMessage.AppendText(Environment.NewLine)
    End Sub

    ''' <summary>
    ''' Toggles the log box and grows or shrinks the form by its height, so two clicks return the
    ''' form to its original size.
    ''' </summary>
    Private Sub lblWait_Click(sender As Object, e As EventArgs) Handles lblWait.Click
        If rtbMessage.Visible Then
            rtbMessage.Visible = False
        Else
            rtbMessage.Visible = True
        End If

        If rtbMessage.Visible Then
            Me.Height = Me.Height + rtbMessage.Height
        Else
            Me.Height = Me.Height - rtbMessage.Height
        End If

    End Sub
End Class
