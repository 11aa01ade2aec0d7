Imports System.Math
Imports System.Text
''' <summary>
''' Drives a MIFARE wristband through the PC/SC smart card API to activate it, top up or redeem
''' stored credit, reset it, or refund its balance, and logs each change as an AcCSDMifare row. The
''' mode comes from flags on frmMain: on Shown, a completed payment for activation or top-up, or a
''' redeem request, reveals btnWriteToCard, which rereads the band and dispatches to DoActivation,
''' DoCreditTopUp or DoCreditRedeem. Band data sits in blocks 8 (activation date, days, entrances),
''' 9 (balance in cents as ASCII digits) and 10 (cash sales number). Card access runs GetCardSerial
''' (connect and read UID), then GetAuthenticate, then ReadCardInfo or WriteCardInfo, all sharing
''' SendBuff, RecvBuff and hCard. A second customer screen mirrors the visible values.
''' </summary>
Public Class frmMifareThemePark

    Public SelfRegPin As String
    Public sEmail As String, sRemark As String, sRemark2 As String, sName As String, sMobileNo As String, sAddress1 As String, sAddress2 As String, sCity As String
    Public sPostCode As String, sState As String, sCountry As String
    Public dtStamp As New DataTable
    Dim bIsFirstLoad As Boolean = True
    Public INCardIsDefaultUserName As Boolean
    Public VoucherCardPinEn As Boolean
    Public INCardCardType_Offline As String

    ''' <summary>
    ''' retCode keeps the last PC/SC return code; Aprotocol receives the protocol negotiated by
    ''' SCardConnect and is copied into both I/O request headers in PerformTransmitAPDU; ReaderCount
    ''' is passed to SCardListReaders as the size of the reader-name buffer.
    ''' </summary>
    Dim retCode, Protocol, Aprotocol, ReaderCount As Integer
    ''' <summary>
    ''' Set once by SCardEstablishContext in InitiateReaderDevice and reused by every SCardConnect
    ''' call.
    ''' </summary>
    Dim hContext As IntPtr
    ''' <summary>
    ''' Replaced on each GetCardSerial call, so a block read or write goes to whichever band was
    ''' connected most recently.
    ''' </summary>
    Dim hCard As IntPtr
    ''' <summary>
    ''' Shared command and response buffers for every APDU sent by this form; ClearBuffers zeroes
    ''' only indices 0 to 128, so bytes above that keep their old values.
    ''' </summary>
    Dim SendBuff(0 To 262) As Byte, RecvBuff(0 To 262) As Byte
    Dim apdu As APDURec
    Dim array(0 To 256) As Byte
    Dim GlobalKey(0 To 7) As Byte
    Dim AppendCounter As Integer = 0
    Dim sendBuffLen, RecvBuffLen As Integer
    ''' <summary>
    ''' Sixteen bytes, the size of one card block: WriteCardInfo stages outgoing characters here and
    ''' ReadCardInfo copies the block data here before decoding it as ASCII.
    ''' </summary>
    Dim arrData(15) As Byte
    Public bAutoTransaction As Boolean = False

    Const sMifareCardStatus_Active As String = "Active"

    ''' <summary>
    ''' One-based number of the band being written in a multi-band activation; DoActivation advances
    ''' it until it reaches frmMain.iMifareThemeParkCardTotalNo.
    ''' </summary>
    Dim iMifareCardProcessCount As Integer = 1
    ''' <summary>
    ''' The first 8 characters of block 8 in ddMMyyyy form, or empty when the band has no valid
    ''' block 8; top-up and redeem reorder it into yyyy-MM-dd for the log row.
    ''' </summary>
    Dim sMifareActivateDate As String
    ''' <summary>
    ''' Two-character entrance count taken from characters 10 and 11 of block 8; "00" is the
    ''' fallback whenever block 8 is missing or short.
    ''' </summary>
    Dim sMifareNoOfEntrance As String = "00"
    Dim iMifareNoOfEntrance As Integer = 0

    ''' <summary>
    ''' Set only after a redeem has been written to the band and logged; FormClosed checks it to
    ''' decide whether to add the card as a payment line.
    ''' </summary>
    Dim bIsRedeemCreditSuccess As Boolean = False
    ''' <summary>
    ''' The current Accsm row, captured on Shown; its DocumentNo keys every log row written here,
    ''' and activation also writes it to block 10.
    ''' </summary>
    Private mRow As DataRow

    Private FOpenCreditBalance As Decimal
    Public Property OpenCreditBalance() As Decimal
        Get
            Return FOpenCreditBalance
        End Get
        Set(ByVal value As Decimal)
            FOpenCreditBalance = value
        End Set
    End Property

    Private FNewCreditBalance As Decimal
    Public Property NewCreditBalance() As Decimal
        Get
            Return FNewCreditBalance
        End Get
        Set(ByVal value As Decimal)
            FNewCreditBalance = value
        End Set
    End Property

    ''' <summary>
    ''' A successful write clears the activation or top-up flag, so this prompt only appears while a
    ''' paid operation has not yet reached the band; leaving then needs access right 10255 and a
    ''' confirmation.
    ''' </summary>
    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        If frmMain.bIsPaymentCompleted = True Then
            If frmMain.bIsMifareThemeParkActivation = True Then
                If CheckUserAccess("10255") = False Then Exit Sub
                If ShowConfirmDialog("Activation Not Write to wrist band. Are you sure to close the screen?", False) = Windows.Forms.DialogResult.No Then
                    Exit Sub
                End If
            ElseIf frmMain.bIsMifareThemeParkTopUp = True Then
                If CheckUserAccess("10255") = False Then Exit Sub
                If ShowConfirmDialog("Top Up Not Write to wrist band. Are you sure to close the screen?", False) = Windows.Forms.DialogResult.No Then
                    Exit Sub
                End If
            End If
        End If
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' With an empty reader list the readers are enumerated again, and the card is read only when
    ''' the status label's text is still empty; otherwise the UID is probed first so a missing band
    ''' clears the screen instead of entering DoReadCard.
    ''' </summary>
    Private Sub btnReadCard_Click(sender As Object, e As EventArgs) Handles btnReadCard.Click
        If cmbReader.Items.Count = 0 Then
            InitiateReaderDevice()
            If lblSmartCardReaderConnection.Text = "" Then
                DoReadCard()
            End If
        Else
            Dim sIncardNo As String = GetCardSerial(cmbReader.Text)
            If sIncardNo = "" Then
                ShowProcessStatus("Wrist Band Not Detected.", True)
                ResetScreenData()
            Else
                ShowProcessStatus("", False)
                DoReadCard()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Reads the UID, then blocks 8, 9 and 10 in turn, each through its own reconnect and
    ''' authentication, and fills the screen; returns True once a UID is read even if a block read
    ''' fails, and False on no band or on any exception, which is reported as error 99002.
    ''' </summary>
    Private Function DoReadCard() As Boolean
        'Function Steps
        '1. Get In-Card No
        '2. Get In-Card Info

        Try
            Dim sSvcRespond As String = String.Empty
            Dim sBlock9 As String = String.Empty

            txtCardNo.Text = GetCardSerial(cmbReader.Text)
            If txtCardNo.Text = "" Then
                ShowProcessStatus("Wrist Band Not Detected.", True)
                ResetScreenData()
                Return False
            Else
                ShowProcessStatus("", False)
                'Get Activation Value
                sSvcRespond = GetBlock8Info(Me.cmbReader.Text)
                ' Block text is decoded from 16 bytes, so unused trailing zero bytes arrive as NUL
                ' characters and must be removed before the length and numeric checks.
                sSvcRespond = Replace(sSvcRespond, vbNullChar, "") 'Remove Chr(0)
                If String.IsNullOrEmpty(sSvcRespond) = False Then
                    ' A layout of date (8), days (2) and entrances (2) needs at least 12
                    ' characters; for example the reset value "010119000000" shows purchase date
                    ' "01-01-1900", days "00" and entrances "00".
                    If sSvcRespond.Length >= 12 Then
                        sMifareActivateDate = sSvcRespond.Substring(0, 8)
                        txtPurchaseDate.Text = sSvcRespond.Substring(0, 2) & "-" & sSvcRespond.Substring(2, 2) & "-" & sSvcRespond.Substring(4, 4)
                        txtNoOfDay.Text = sSvcRespond.Substring(8, 2)
                        sMifareNoOfEntrance = sSvcRespond.Substring(10, 2)
                    Else
                        sMifareActivateDate = ""
                        txtPurchaseDate.Text = ""
                        txtNoOfDay.Text = ""
                        sMifareNoOfEntrance = "00"
                    End If
                Else
                    sMifareActivateDate = ""
                    txtPurchaseDate.Text = ""
                    txtNoOfDay.Text = ""
                    sMifareNoOfEntrance = "00"
                End If
                If sMifareNoOfEntrance <> "" Then
                    ' CInt turns the two-character count into a number, so "00" becomes 0 and "05"
                    ' becomes 5.
                    iMifareNoOfEntrance = CInt(sMifareNoOfEntrance)
                Else
                    iMifareNoOfEntrance = 0
                End If

                'Get Balance
                sBlock9 = GetBlock9Info(Me.cmbReader.Text)
                sBlock9 = Replace(sBlock9, vbNullChar, "") 'Remove Chr(0)
                If String.IsNullOrEmpty(sBlock9) = False Then
                    ' The balance is stored in cents as ASCII digits: "2250" becomes 2250 / 100 =
                    ' 22.50 and is shown as "22.50"; non-numeric text is shown unchanged.
                    If IsNumeric(sBlock9) Then
                        txtOpenBalance.Text = (CDec(sBlock9) / 100).ToString("N2")
                    Else
                        txtOpenBalance.Text = sBlock9
                    End If
                Else
                    txtOpenBalance.Text = Decimal.Zero.ToString("N2")
                End If

                'Get Cash Sales No
                txtCashSalesNo.Text = GetBlock10Info(Me.cmbReader.Text)

                ' The status comes from the AcMIFARECard table, keyed by the UID hex string; only
                ' the exact text "Active" is coloured green, and an unknown card gives "" in red.
                lblMifareCardStatus.Text = GetCardStatus(txtCardNo.Text)
                Select Case lblMifareCardStatus.Text
                    Case sMifareCardStatus_Active
                        lblMifareCardStatus.ForeColor = Color.Green
                    Case Else
                        lblMifareCardStatus.ForeColor = Color.Red
                End Select

                If frmMain.bIsMifareThemeParkRedeem = True Then
                    ' In redeem mode, a balance below the amount to redeem disables the write
                    ' button, so the card cannot be written with a negative result; the balance
                    ' text is converted implicitly for the comparison.
                    If txtOpenBalance.Text < frmMain.dMifareThemeParkRedeemCreditValue Then
                        ShowProcessStatus("Insufficient Credit Redeem", True)
                        btnWriteToCard.Enabled = False
                    End If
                End If

                ShowSecondDisplayCardInfo()

                Return True
            End If
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            CatchError(99002, "Read Card Error", ex.Message, "")
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Returns the CardStatus of the first matching AcMIFARECard row, or "" when no row matches the
    ''' card number.
    ''' </summary>
    Private Function GetCardStatus(ByVal sMifareCardNo As String) As String
        Dim sOutput As String = ""

        Dim tblAcMifareCard As DataTable = OpenSql("select * from AcMIFARECard where AcMIFARECardID=" & stQuotedStr(sMifareCardNo))
        If tblAcMifareCard.Rows.Count > 0 Then
            sOutput = tblAcMifareCard.Rows(0)("CardStatus")
        End If

        Return sOutput
    End Function

    ''' <summary>
    ''' When the linked display setting is "Y", any open second-display form is disposed so the
    ''' default instance is rebuilt, then it gets a copy of the current labels and fields and is
    ''' shown over frmDisplay2 or frmDisplay according to sIsUseNewScreenDisplay. The card number
    ''' box regains focus in every case.
    ''' </summary>
    Private Sub ShowSecondDisplayCardInfo()
        If DefaultSetting.sIsLinkScreenDisplay = "Y" Then
            If frmMifareThemeParkSecondDisplay.Created Then
                frmMifareThemeParkSecondDisplay.Dispose()
            End If

            With frmMifareThemeParkSecondDisplay
                .lblSteps.Visible = Me.lblSteps.Visible
                .lblSteps.Text = Me.lblSteps.Text
                .lblSmartCardReaderConnection.Visible = Me.lblSmartCardReaderConnection.Visible
                .lblSmartCardReaderConnection.ForeColor = Me.lblSmartCardReaderConnection.ForeColor
                .lblSmartCardReaderConnection.Text = Me.lblSmartCardReaderConnection.Text
                .txtCardNo.Text = Me.txtCardNo.Text
                .lblMifareCardStatus.Text = Me.lblMifareCardStatus.Text
                .txtOpenBalance.Text = Me.txtOpenBalance.Text
                .txtNewBalance.Text = Me.txtNewBalance.Text
                .txtPurchaseDate.Text = Me.txtPurchaseDate.Text
                .txtNoOfDay.Text = Me.txtNoOfDay.Text
                .txtCashSalesNo.Text = Me.txtCashSalesNo.Text

                If DefaultSetting.sIsUseNewScreenDisplay = "Y" Then
                    .Show(frmDisplay2)
                Else
                    .Show(frmDisplay)
                End If
            End With
        End If

        txtCardNo.Focus()
    End Sub

    ''' <summary>
    ''' Clears the card fields and enumerates the readers before the form is shown; mode handling
    ''' and the first card read wait for the Shown event.
    ''' </summary>
    Private Sub frmMiFareThemPark_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim dr As DataRow = CType(frmMain.BSAccsm.Current, DataRowView).Row

        txtNoOfDay.Text = ""
        txtPurchaseDate.Text = ""
        txtOpenBalance.Text = ""
        txtCashSalesNo.Text = ""

        InitiateReaderDevice()

        bIsFirstLoad = False
    End Sub

    ''' <summary>
    ''' Fills the reader combo from the PC/SC reader list and selects the first reader, or shows a
    ''' red "not detected" message when none are found; the UID length choice is reset to its first
    ''' entry on each call.
    ''' </summary>
    Private Sub InitiateReaderDevice()
        Dim sReaderList As String, sCardName As String
        Dim i As Integer = 0

        ' The loop runs for i = 0 to 255, so the buffer handed to SCardListReaders holds 256 NUL
        ' characters.
        Do
            sReaderList = sReaderList & vbNullChar
            i = i + 1
        Loop While i <= 255

        ReaderCount = 255
        Me.retCode = SCardEstablishContext(SCARD_SCOPE_USER, 0, 0, hContext)

        If (Me.retCode <> SCARD_S_SUCCESS) Then
        End If

        ' The reader names come back as one string of NUL-separated names ended by an empty name,
        ' which LoadListToControl splits.
        retCode = SCardListReaders(hContext, sCardName, sReaderList, ReaderCount)
        LoadListToControl(Me.cmbReader, sReaderList)

        If Me.cmbReader.Items.Count > 0 Then
            Me.cmbReader.SelectedIndex = 0
            ShowProcessStatus("", False)
        Else
            ShowProcessStatus("Mifare Card Reader Not Detected", True)
        End If

        Me.cboUIDType.SelectedIndex = 0
    End Sub

    ''' <summary>
    ''' Used in write mode so that top-up, refund and reset cannot start while a paid activation,
    ''' top-up or redeem waits to be written.
    ''' </summary>
    Private Sub DisableFunctionButton()
        btnTopUpCredit.Enabled = False
        btnRefundCreditBalance.Enabled = False
        btnResetCard.Enabled = False
    End Sub

    Private Sub ResetScreenData()
        txtCardNo.Text = ""
        lblMifareCardStatus.Text = ""
        txtOpenBalance.Text = ""
        txtNewBalance.Text = ""
        txtPurchaseDate.Text = ""
        txtNoOfDay.Text = ""
        txtCashSalesNo.Text = ""
    End Sub

    ''' <summary>
    ''' Splits a NUL-separated multi-string into combo items: "A" NUL "B" NUL NUL gives the items
    ''' "A" and "B", and a string that starts with NUL gives an empty list.
    ''' </summary>
    Sub LoadListToControl(Ctrl As ComboBox, ReaderList As String)
        Dim k As Integer
        Dim sz As String
        k = 1
        sz = ""

        Ctrl.Items.Clear()

        Do While Mid(ReaderList, k, 1) <> vbNullChar
            Do While Mid(ReaderList, k, 1) <> vbNullChar
                sz = sz & Mid(ReaderList, k, 1)
                k = k + 1
            Loop

            ' Skips the NUL that ended the name just read; if the next character is NUL too, the
            ' outer loop stops.
            k = k + 1
            Ctrl.Items.Add(sz)
            sz = ""
        Loop

    End Sub

    ''' <summary>
    ''' Writes a fixed 10.00 balance to block 9: removing the point from "10.00" gives "1000", which
    ''' is 10.00 in cents.
    ''' </summary>
    Private Sub btnWriteBalance_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim sAmount As String = String.Empty

        sAmount = Replace("10.00", ".", "")

        If txtCardNo.Text <> "" Then
            If GetAuthenticate("9", "FF", "FF", "FF", "FF", "FF", "FF") = True Then
                If WriteCardInfo(9, 16, sAmount) = True Then
                    ShowWaitDialog("Write Balance Success", True)
                    btnReadCard.PerformClick()
                Else
                    ShowWaitDialog("Write Balance Failed", True)
                End If
            End If
        Else
            ' With no card number on screen the UID is read first, because that call opens the
            ' card connection the following authentication and write rely on.
            Dim sUid As String
            sUid = GetCardSerial(Me.cmbReader.Text)
            If sUid <> "" Then
                If GetAuthenticate("9", "FF", "FF", "FF", "FF", "FF", "FF") = True Then
                    If WriteCardInfo(9, 16, sAmount) = True Then
                        ShowWaitDialog("Write Balance Success", True)
                        btnReadCard.PerformClick()
                    Else
                        ShowWaitDialog("Write Balance Failed", True)
                    End If
                End If
            Else
                txtCardNo.Text = ""
                ShowWaitDialog("Failed to Read Card. Process Abort!", True)
            End If
        End If

    End Sub

    ''' <summary>
    ''' Sets the top-up amount to 10.00 and runs the same top-up path used in write mode.
    ''' </summary>
    Private Sub btnTopUp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        frmMain.dMifareThemeParkTopUpValue = "10.00"
        DoCreditTopUp()
    End Sub

    ''' <summary>
    ''' Requires an activated band, reads the balance from block 9 of the card rather than the
    ''' screen text, adds frmMain.dMifareThemeParkTopUpValue, writes the sum back in cents, logs a
    ''' "TopUp" row, and reads block 9 again to show what the band now holds.
    ''' </summary>
    Private Sub DoCreditTopUp()
        Dim sAmount As String = String.Empty
        Dim sAmount1 As Decimal = 0
        Dim sAmount2 As Decimal = 0
        Dim sAmount3 As String = String.Empty

        If txtCardNo.Text <> "" Then
            ' An empty purchase date or the reset date "01-01-1900" marks a band that is not
            ' activated.
            If txtPurchaseDate.Text = "" Or txtPurchaseDate.Text = "01-01-1900" Then
                ShowWaitDialog("Wrist Band Required Activation. Not Allowed Top Up.", True)
            Else

                sAmount = GetBlock9Info(Me.cmbReader.Text)
                sAmount = Replace(sAmount, vbNullChar, "") 'Remove Chr(0)

                If String.IsNullOrEmpty(sAmount) = False Then
                    ' Example: block 9 "1250" gives 12.50; the value passes through an "N2" string
                    ' and back into the decimal.
                    sAmount1 = (CDec(sAmount) / 100).ToString("N2")
                Else
                    sAmount1 = Decimal.Zero.ToString("N2")
                End If

                ' Example: 12.50 + 10.00 = 22.50, formatted "22.50", becomes "2250" once the point
                ' is removed, and that string is written to block 9.
                sAmount2 = sAmount1 + frmMain.dMifareThemeParkTopUpValue
                sAmount3 = Replace(sAmount2.ToString("N2"), ".", "")

                If GetAuthenticate("9", "FF", "FF", "FF", "FF", "FF", "FF") = True Then
                    If WriteCardInfo(9, 16, sAmount3) = True Then
                        'Save CSD Mifare
                        Dim dsMifare As FNBDataSet = New FNBDataSet
                        Dim taAcCSDMifare As FNBDataSetTableAdapters.AcCSDMifareTableAdapter = New FNBDataSetTableAdapters.AcCSDMifareTableAdapter
                        Dim drt As DataRow

                        drt = dsMifare.AcCSDMifare.NewRow

                        drt.BeginEdit()
                        drt("DocumentNo") = mRow("DocumentNo")
                        drt("TrxType") = "TopUp"
                        drt("ItemNo") = 1
                        drt("AcMifareCardID") = txtCardNo.Text
                        ' Reorders the ddMMyyyy text from block 8 into yyyy-MM-dd, for example
                        ' "01011900" becomes "1900-01-01".
                        drt("MifareActivateDate") = sMifareActivateDate.Substring(4, 4) & "-" & sMifareActivateDate.Substring(2, 2) & "-" & sMifareActivateDate.Substring(0, 2)
                        drt("MifareActivateNoOfDay") = txtNoOfDay.Text
                        drt("MifareNoOfEntrance") = iMifareNoOfEntrance
                        ' The opening credit logged is the balance DoReadCard placed on screen,
                        ' while the new balance comes from the card read just before the write.
                        drt("MifareOpenCredit") = txtOpenBalance.Text
                        drt("MifareCredit") = frmMain.dMifareThemeParkTopUpValue
                        drt("MifareCreditBalance") = sAmount2
                        drt("CreateBy") = frmLogin.sCashier
                        drt("CreateDate") = Now.ToString("yyyy-MM-dd HH:mm:ss.fff")
                        drt("Stamp") = 0
                        drt.EndEdit()

                        dsMifare.AcCSDMifare.Rows.Add(drt)
                        taAcCSDMifare.Update(dsMifare.AcCSDMifare)

                        ' Clearing the flag and disabling the write button stops the same top-up
                        ' from being written twice and lets btnClose exit without the
                        ' unwritten-top-up prompt.
                        frmMain.bIsMifareThemeParkTopUp = False
                        Me.btnWriteToCard.Enabled = False
                        ShowProcessStatus("Top Up Success", False)

                        ' Reads the balance back from the card so the new-balance box shows what
                        ' was stored, not the computed sum.
                        sAmount = GetBlock9Info(Me.cmbReader.Text)
                        sAmount = Replace(sAmount, vbNullChar, "") 'Remove Chr(0)
                        If String.IsNullOrEmpty(sAmount) = False Then
                            txtNewBalance.Text = (CDec(sAmount) / 100).ToString("N2")
                        Else
                            txtNewBalance.Text = Decimal.Zero.ToString("N2")
                        End If
                    Else
                        ShowProcessStatus("Top Up Failed", True)
                    End If
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same sequence as DoCreditTopUp but subtracts frmMain.dMifareThemeParkRedeemCreditValue, and
    ''' asks for confirmation after reading the card balance and before anything is written.
    ''' </summary>
    Private Sub DoCreditRedeem()
        Dim sAmount As String = String.Empty
        Dim sAmount1 As Decimal = 0
        Dim sAmount2 As Decimal = 0
        Dim sAmount3 As String = String.Empty

        If txtCardNo.Text <> "" Then
            If txtPurchaseDate.Text = "" Or txtPurchaseDate.Text = "01-01-1900" Then
                ShowWaitDialog("Wrist Band Required Activation. Not Allowed Credit Redeem.", True)
            Else

                sAmount = GetBlock9Info(Me.cmbReader.Text)
                sAmount = Replace(sAmount, vbNullChar, "") 'Remove Chr(0)

                If String.IsNullOrEmpty(sAmount) = False Then
                    sAmount1 = (CDec(sAmount) / 100).ToString("N2")
                Else
                    sAmount1 = Decimal.Zero.ToString("N2")
                End If

                If ShowConfirmDialog("Are you sure to proceed Redeem Credit?", False) = Windows.Forms.DialogResult.No Then
                    Exit Sub
                End If

                ' Example: 22.50 - 5.00 = 17.50 gives "1750" for block 9; the insufficient-credit
                ' checks elsewhere disable the write button before a negative result can be
                ' reached from the screen.
                sAmount2 = sAmount1 - frmMain.dMifareThemeParkRedeemCreditValue
                sAmount3 = Replace(sAmount2.ToString("N2"), ".", "")

                If GetAuthenticate("9", "FF", "FF", "FF", "FF", "FF", "FF") = True Then
                    If WriteCardInfo(9, 16, sAmount3) = True Then
                        'Save CSD Mifare
                        Dim dsMifare As FNBDataSet = New FNBDataSet
                        Dim taAcCSDMifare As FNBDataSetTableAdapters.AcCSDMifareTableAdapter = New FNBDataSetTableAdapters.AcCSDMifareTableAdapter
                        Dim drt As DataRow

                        drt = dsMifare.AcCSDMifare.NewRow

                        drt.BeginEdit()
                        drt("DocumentNo") = mRow("DocumentNo")
                        drt("TrxType") = "Redeem"
                        drt("ItemNo") = 1
                        drt("AcMifareCardID") = txtCardNo.Text
                        drt("MifareActivateDate") = sMifareActivateDate.Substring(4, 4) & "-" & sMifareActivateDate.Substring(2, 2) & "-" & sMifareActivateDate.Substring(0, 2)
                        drt("MifareActivateNoOfDay") = txtNoOfDay.Text
                        drt("MifareNoOfEntrance") = iMifareNoOfEntrance
                        drt("MifareOpenCredit") = txtOpenBalance.Text
                        drt("MifareCredit") = frmMain.dMifareThemeParkRedeemCreditValue
                        drt("MifareCreditBalance") = sAmount2
                        drt("CreateBy") = frmLogin.sCashier
                        drt("CreateDate") = Now.ToString("yyyy-MM-dd HH:mm:ss.fff")
                        drt("Stamp") = 0
                        drt.EndEdit()

                        dsMifare.AcCSDMifare.Rows.Add(drt)
                        taAcCSDMifare.Update(dsMifare.AcCSDMifare)

                        ' Disabling the write button ends write mode, and bIsRedeemCreditSuccess
                        ' tells FormClosed to pass the card number to the payment form.
                        frmMain.bIsMifareThemeParkTopUp = False
                        Me.btnWriteToCard.Enabled = False
                        bIsRedeemCreditSuccess = True
                        ShowProcessStatus("Redeem Success", False)

                        sAmount = GetBlock9Info(Me.cmbReader.Text)
                        sAmount = Replace(sAmount, vbNullChar, "") 'Remove Chr(0)
                        If String.IsNullOrEmpty(sAmount) = False Then
                            txtNewBalance.Text = (CDec(sAmount) / 100).ToString("N2")
                        Else
                            txtNewBalance.Text = Decimal.Zero.ToString("N2")
                        End If
                    Else
                        ShowProcessStatus("Redeem Failed", True)
                    End If
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Refuses to start while the current sale has lines in AcCSD, then requires an Active,
    ''' activated band and access right 10256 before opening the top-up dialog modally.
    ''' </summary>
    Private Sub btnTopUpCredit_Click(sender As Object, e As EventArgs) Handles btnTopUpCredit.Click
        If frmMain.FNBDataSet.AcCSD.Count > 0 Then
            ShowWaitDialog("Please Hold or Undo the Current Transaction to proceed Credit Top Up.", True)
            Exit Sub
        End If

        If txtCardNo.Text <> "" Then
            If lblMifareCardStatus.Text <> sMifareCardStatus_Active Then
                ShowWaitDialog("Wrist Band is not '" & sMifareCardStatus_Active & "'. Not Allowed Proceed.", True)
                Exit Sub
            End If

            If txtPurchaseDate.Text = "" Or txtPurchaseDate.Text = "01-01-1900" Then
                ShowWaitDialog("Wrist Band Required Activation. Not Allowed Top Up.", True)
            Else
                If CheckUserAccess("10256") = False Then Exit Sub
                frmMifareThemeParkTopUp.ShowDialog()
            End If
        Else
            ShowWaitDialog("No Wrist Band is detected. Please try again.", True)
        End If
    End Sub


    ''' <summary>
    ''' Captures the current Accsm row, then enters write mode when payment is complete for an
    ''' activation or top-up, or whenever a redeem is requested, reading the band at once; otherwise
    ''' the write button stays hidden and the form is used for lookups, top-up, refund and reset.
    ''' </summary>
    Private Sub frmMifareThemePark_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        lblMifareCardStatus.Text = ""

        mRow = CType(frmMain.BSAccsm.Current, DataRowView).Row

        'Start Popup KeyIn when Activation / TopUp / Redeem
        If (frmMain.bIsPaymentCompleted = True And (frmMain.bIsMifareThemeParkActivation = True Or frmMain.bIsMifareThemeParkTopUp = True)) _
            Or frmMain.bIsMifareThemeParkRedeem = True Then
            ShowMessage()
            DisableFunctionButton()
            btnWriteToCard.Visible = True
            DoReadCard()
            If frmMain.bIsMifareThemeParkRedeem = True Then
                ' DoReadCard leaves the balance blank when no band is present, so the comparison
                ' runs only when a balance was actually read.
                If txtOpenBalance.Text <> "" Then
                    If txtOpenBalance.Text < frmMain.dMifareThemeParkRedeemCreditValue Then
                        ShowProcessStatus("Insufficient Credit Redeem", True)
                        btnWriteToCard.Enabled = False
                    End If
                End If
            End If
        Else
            btnWriteToCard.Visible = False
        End If

    End Sub

    ''' <summary>
    ''' Builds the placement prompt for the active mode and mirrors it to the second display; a
    ''' multi-band activation appends the progress, for example "(Card 2 of 3)".
    ''' </summary>
    Private Sub ShowMessage()
        Dim sMessage As String = String.Empty

        If frmMain.bIsMifareThemeParkActivation = True Then
            sMessage = "Please place your wrist band on the device for Activation."

            lblSteps.Text = sMessage
            If frmMain.iMifareThemeParkCardTotalNo > 1 Then
                lblSteps.Text = lblSteps.Text & "(Card " & iMifareCardProcessCount & " of " & frmMain.iMifareThemeParkCardTotalNo & ")"
            End If
            lblSteps.Visible = True
        ElseIf frmMain.bIsMifareThemeParkTopUp = True Then
            sMessage = "Please place your wrist band on the device for credit Top Up."

            lblSteps.Text = sMessage
            lblSteps.Visible = True
        ElseIf frmMain.bIsMifareThemeParkRedeem = True Then
            sMessage = "Please place your wrist band on the device for credit Redeem " & frmMain.dMifareThemeParkRedeemCreditValue.ToString("N2") & "."

            lblSteps.Text = sMessage
            lblSteps.Visible = True
        End If

        ShowSecondDisplayCardInfo()
    End Sub

    ''' <summary>
    ''' An empty message only hides the label, leaving its previous text and the second display
    ''' unchanged; a non-empty one is coloured red for errors and green otherwise, then mirrored.
    ''' </summary>
    Private Sub ShowProcessStatus(ByVal sStatusMessage As String, ByVal isError As Boolean)
        If sStatusMessage = "" Then
            lblSmartCardReaderConnection.Visible = False
        Else
            If isError Then
                lblSmartCardReaderConnection.ForeColor = Color.Red
            Else
                lblSmartCardReaderConnection.ForeColor = Color.Green
            End If

            lblSmartCardReaderConnection.Text = sStatusMessage
            lblSmartCardReaderConnection.Visible = True

            ShowSecondDisplayCardInfo()
        End If

    End Sub

    ''' <summary>
    ''' Rereads the band first so the write uses the band on the reader now, then requires status
    ''' "Active" and picks the first set flag in the order activation, top-up, redeem.
    ''' </summary>
    Private Sub btnConfirm_Click(sender As Object, e As EventArgs) Handles btnWriteToCard.Click
        'Do Read Card before process Activation / Top Up / Redeem
        If DoReadCard() = True Then
            If lblMifareCardStatus.Text <> sMifareCardStatus_Active Then
                ShowWaitDialog("Wrist Band is not '" & sMifareCardStatus_Active & "'. Not Allowed Proceed.", True)

                Exit Sub
            End If

            If frmMain.bIsMifareThemeParkActivation = True Then
                DoActivation()
            ElseIf frmMain.bIsMifareThemeParkTopUp = True Then
                DoCreditTopUp()
            ElseIf frmMain.bIsMifareThemeParkRedeem = True Then
                DoCreditRedeem()
            End If

            ShowSecondDisplayCardInfo()
        Else
            ShowWaitDialog("Please make sure device is connnected and card is placed on device.", True)
        End If
    End Sub

    Private Sub btnActivateCard_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        DoActivation()
    End Sub

    ''' <summary>
    ''' Authenticates block 8 once and writes both block 8 and block 10; on MIFARE Classic, blocks 8
    ''' to 11 form one sector, so that single authentication also covers block 10. The log row takes
    ''' its activation date from the document date.
    ''' </summary>
    Private Sub DoActivation()
        Dim sGetInfo As String = String.Empty

        If txtCardNo.Text = "" Then
            Exit Sub
        End If

        If GetAuthenticate("8", "FF", "FF", "FF", "FF", "FF", "FF") = True Then
            ' The 12-character value is today's date as ddMMyyyy, the activation days padded to
            ' two digits, and "00" entrances; for example 3 days gives "03" in characters 9 and
            ' 10.
            If WriteCardInfo(8, 16, Date.Now.ToString("ddMMyyyy", Globalization.CultureInfo.InvariantCulture) & frmMain.iMifareThemeParkActivationDay.ToString.PadLeft(2, "0"c) & "00") = True Then

                ' Block 10 gets the sale's DocumentNo, which DoReadCard later shows as the cash
                ' sales number.
                If WriteCardInfo(10, 16, CStr(mRow("DocumentNo"))) = True Then
                    'Save CSD Mifare
                    Dim dsMifare As FNBDataSet = New FNBDataSet
                    Dim taAcCSDMifare As FNBDataSetTableAdapters.AcCSDMifareTableAdapter = New FNBDataSetTableAdapters.AcCSDMifareTableAdapter
                    Dim drt As DataRow

                    drt = dsMifare.AcCSDMifare.NewRow

                    drt.BeginEdit()
                    drt("DocumentNo") = mRow("DocumentNo")
                    drt("TrxType") = "Activate"
                    drt("ItemNo") = 1
                    drt("AcMifareCardID") = txtCardNo.Text
                    drt("MifareActivateDate") = mRow("DocumentDate")
                    drt("MifareActivateNoOfDay") = frmMain.iMifareThemeParkActivationDay
                    drt("MifareNoOfEntrance") = 0
                    drt("MifareOpenCredit") = txtOpenBalance.Text
                    drt("MifareCredit") = 0.0
                    drt("MifareCreditBalance") = txtOpenBalance.Text
                    drt("CreateBy") = frmLogin.sCashier
                    drt("CreateDate") = Now.ToString("yyyy-MM-dd HH:mm:ss.fff")
                    drt("Stamp") = 0
                    drt.EndEdit()

                    dsMifare.AcCSDMifare.Rows.Add(drt)
                    taAcCSDMifare.Update(dsMifare.AcCSDMifare)

                    ShowProcessStatus("Card " & iMifareCardProcessCount & " Activation Success.", False)

                    ' Reads block 8 back so the date and days shown are what the band now holds.
                    sGetInfo = GetBlock8Info(Me.cmbReader.Text)
                    If sGetInfo.Length >= 12 Then
                        txtPurchaseDate.Text = sGetInfo.Substring(0, 2) & "-" & sGetInfo.Substring(2, 2) & "-" & sGetInfo.Substring(4, 4)
                        txtNoOfDay.Text = sGetInfo.Substring(8, 2)
                    End If

                    txtCashSalesNo.Text = GetBlock10Info(Me.cmbReader.Text)

                    ' Example: with 3 bands, success on band 1 moves the count to 2 and prompts
                    ' again, band 2 moves it to 3, and success on band 3 disables the write button
                    ' and clears the activation flag.
                    If frmMain.iMifareThemeParkCardTotalNo > 1 And iMifareCardProcessCount < frmMain.iMifareThemeParkCardTotalNo Then
                        iMifareCardProcessCount += 1
                        ShowMessage()
                    Else
                        Me.btnWriteToCard.Enabled = False
                        frmMain.bIsMifareThemeParkActivation = False
                    End If
                End If
            Else
                ShowProcessStatus("Activation Failed.", True)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Clears only the screen fields; the card and the database are untouched.
    ''' </summary>
    Private Sub btnClear_Click(sender As Object, e As EventArgs) Handles btnClear.Click
        ResetScreenData()
    End Sub

    ''' <summary>
    ''' Closes the second display, then hands the result to the payment form: after a successful
    ''' redeem the card number is entered and Add is clicked; a redeem that was not written switches
    ''' the payment type to the CASH row and clears the amount.
    ''' </summary>
    Private Sub frmMifareThemePark_FormClosed(sender As Object, e As FormClosedEventArgs) Handles MyBase.FormClosed
        Me.Dispose()

        If frmMifareThemeParkSecondDisplay.Created Then
            frmMifareThemeParkSecondDisplay.Dispose()
        End If

        If bIsRedeemCreditSuccess = True Then
            frmPayment.txtCardNo2.Text = txtCardNo.Text
            frmPayment.btnAdd.PerformClick()
        ElseIf frmMain.bIsMifareThemeParkRedeem Then
            frmPayment.cboPaymentType.SelectedIndex = frmPayment.BsAcPayment.Find("AcPaymentCode", "CASH")
            frmPayment.txtPaymentAmount.Text = ""
        End If

    End Sub

    ''' <summary>
    ''' Needs access right 10253 and a confirmation; after the three card blocks are reset, the
    ''' action is logged to SysLogUserActivity with the terminal and cashier, and the band is reread
    ''' to show the cleared values.
    ''' </summary>
    Private Sub btnResetCard_Click(sender As Object, e As EventArgs) Handles btnResetCard.Click
        If txtCardNo.Text <> "" Then
            If CheckUserAccess("10253") = False Then Exit Sub
            If ShowConfirmDialog("Are you sure to proceed Reset Wrist Band Data?", False) = Windows.Forms.DialogResult.Yes Then

                ShowSecondDisplayCardInfo()

                If DoResetCardValueData() = True Then
                    Dim sSQL As String = String.Empty
                    sSQL = "Insert Into SysLogUserActivity(TrxDate,TrxType,UserCode,TableName,Description,TranCode,Terminal)" & vbNewLine & _
                                    "Values(GETDate(), '', " & stQuotedStr(frmLogin.sCashier) & ", '', " & stQuotedStr("Mifare Reset Card - " & txtCardNo.Text) & ", '10253', " & stQuotedStr(DefaultSetting.sTerminal) & ")"
                    ExecSQL(sSQL)

                    DoReadCard()
                    ShowProcessStatus("Wrist Band is Reset.", False)
                End If
            End If
        Else
            ShowWaitDialog("No Wrist Band is detected. Please try again.", True)
        End If
    End Sub

    ''' <summary>
    ''' Authenticates block 10 and writes the current sales number from frmMain, then rereads the
    ''' card through the Read Card button.
    ''' </summary>
    Private Sub DoWriteCashSalesNo()
        If txtCardNo.Text <> "" Then
            If GetAuthenticate("10", "FF", "FF", "FF", "FF", "FF", "FF") = True Then
                If WriteCardInfo(10, 16, frmMain.lblSalesNo.Text) = True Then
                    ShowWaitDialog("Write ReceiptNo Success", True)
                    btnReadCard.PerformClick()
                Else
                    ShowWaitDialog("Write ReceiptNo Failed", True)
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Ctrl+B opens the on-screen keyboard and Escape goes through btnClose_Click, so the
    ''' unwritten-operation prompt still applies.
    ''' </summary>
    Private Sub frmIncardCustomer_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode
            Case Keys.B
                If Control.ModifierKeys = Keys.Control Then
                    btnKeyboard_Click(Nothing, Nothing)  'Show Keyboard
                End If

            Case Keys.Escape
                btnClose_Click(sender, e)

        End Select
    End Sub

    ''' <summary>
    ''' Counts Accsm documents on the current business date for the given card number; a count query
    ''' returns one row, so Rows(0) exists.
    ''' </summary>
    Private Function ChkIsExceedTranLimit(sInCardNo As String) As Integer
        Return OpenSql("Select count(documentno) as TranCount from Accsm Where DocumentDate = " & stSqlDateTime(frmMain.lblBusinessDate.Text) & " and InCardNo = " & stQuotedStr(sInCardNo)).Rows(0).Item("TranCount")
    End Function

    Private Sub btnKeyboard_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnKeyboard.Click
        ShowKeyboard("Mifare", False)
    End Sub

    ''' <summary>
    ''' Each tick flips the status label's visibility, making it blink while the timer is running.
    ''' </summary>
    Private Sub tmInternet_Tick(sender As Object, e As EventArgs) Handles tmInternet.Tick
        If lblSmartCardReaderConnection.Visible = True Then
            lblSmartCardReaderConnection.Visible = False
        Else
            lblSmartCardReaderConnection.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Requires no open sale lines, an Active and activated band, a configured refund barcode and
    ''' access right 10254. After confirmation it keeps the displayed balance as the refund amount,
    ''' resets the band, logs a "Refund" row with zero balance, adds the refund and deposit items,
    ''' and opens payment.
    ''' </summary>
    Private Sub btnRefundCreditBalance_Click(sender As Object, e As EventArgs) Handles btnRefundCreditBalance.Click
        If frmMain.FNBDataSet.AcCSD.Count > 0 Then
            ShowWaitDialog("Please Hold or Undo the Current Transaction to proceed Refund Credit Balance.", True)
            Exit Sub
        End If

        If txtCardNo.Text <> "" Then
            If lblMifareCardStatus.Text <> sMifareCardStatus_Active Then
                ShowWaitDialog("Wrist Band is not '" & sMifareCardStatus_Active & "'. Not Allowed Proceed.", True)
                Exit Sub
            End If

            If txtPurchaseDate.Text = "" Or txtPurchaseDate.Text = "01-01-1900" Then
                ShowWaitDialog("Wrist Band Required Activation. Not Allowed Refund Balance.", True)
            Else
                If DefaultSetting.sMifareRefundBarcode <> "" Then
                    If CheckUserAccess("10254") = False Then Exit Sub
                    If ShowConfirmDialog("Are you sure to proceed Reset Wrist Band then Refund?", False) = Windows.Forms.DialogResult.Yes Then

                        ShowSecondDisplayCardInfo()

                        ' Taken before DoResetCardValueData because the reset writes 0 to block 9
                        ' and the balance could no longer be read from the band.
                        frmMain.dMifareThemeParkRefundCredit = txtOpenBalance.Text

                        If DoResetCardValueData() = True Then
                            'Save CSD Mifare
                            Dim dsMifare As FNBDataSet = New FNBDataSet
                            Dim taAcCSDMifare As FNBDataSetTableAdapters.AcCSDMifareTableAdapter = New FNBDataSetTableAdapters.AcCSDMifareTableAdapter
                            Dim drt As DataRow

                            drt = dsMifare.AcCSDMifare.NewRow

                            drt.BeginEdit()
                            drt("DocumentNo") = mRow("DocumentNo")
                            drt("TrxType") = "Refund"
                            drt("ItemNo") = 1
                            drt("AcMifareCardID") = txtCardNo.Text
                            drt("MifareActivateDate") = CDate("1900-01-01")
                            drt("MifareActivateNoOfDay") = 0
                            drt("MifareNoOfEntrance") = 0
                            drt("MifareOpenCredit") = txtOpenBalance.Text
                            drt("MifareCredit") = 0
                            drt("MifareCreditBalance") = 0
                            drt("CreateBy") = frmLogin.sCashier
                            drt("CreateDate") = Now.ToString("yyyy-MM-dd HH:mm:ss.fff")
                            drt("Stamp") = 0
                            drt.EndEdit()

                            dsMifare.AcCSDMifare.Rows.Add(drt)
                            taAcCSDMifare.Update(dsMifare.AcCSDMifare)

                            ShowProcessStatus("Wrist Band is Reset. Close the screen to proceed refund.", False)

                            frmMain.bIsMifareThemeParkRefundCredit = True

                            ' The flag is True only while the refund item is added and False again
                            ' before the deposit item, both added with -1 as the second argument.
                            frmMain.bIsMifareThemeParkRefundCreditItem = True
                            frmMain.SetItem(DefaultSetting.sMifareRefundBarcode, -1)
                            frmMain.bIsMifareThemeParkRefundCreditItem = False

                            frmMain.SetItem(DefaultSetting.sMifareDepositBarcode, -1)

                            ' Hiding first lets the payment screen open on top; the form is
                            ' disposed once the payment click returns.
                            Me.Hide()
                            frmMain.btnPayment.PerformClick()
                            Me.Dispose()
                        End If
                    End If
                Else
                    ShowWaitDialog("Mifare Refund Stock Item Not found. Not Allowed Refund Balance.", True)
                End If
            End If
        Else
            ShowWaitDialog("No Wrist Band is detected. Please try again.", True)
        End If
    End Sub

    ''' <summary>
    ''' Resets block 9 to "0", block 8 to "010119000000" (date 01-01-1900, zero days and entrances)
    ''' and block 10 to empty, authenticating before each write. The first failure stops the chain
    ''' and returns False, with earlier blocks already changed on the band.
    ''' </summary>
    Private Function DoResetCardValueData() As Boolean
        Dim bIsExecuted As Boolean = False

        If GetAuthenticate("9", "FF", "FF", "FF", "FF", "FF", "FF") = True Then
            ' The integer 0 converts to the string "0", which reads back as a balance of 0.00.
            If WriteCardInfo(9, 16, 0) = True Then
                If GetAuthenticate("8", "FF", "FF", "FF", "FF", "FF", "FF") = True Then 'Reset Activate Date
                    If WriteCardInfo(8, 16, CDate("1900-01-01").ToString("ddMMyyyy", Globalization.CultureInfo.InvariantCulture) & "0000") = True Then
                        If GetAuthenticate("10", "FF", "FF", "FF", "FF", "FF", "FF") = True Then 'Reset Cash Sales No
                            If WriteCardInfo(10, 16, "") = True Then
                                bIsExecuted = True
                            End If
                        End If
                    End If
                End If
            End If
        End If

        Return bIsExecuted
    End Function

    ' Get Unique Serial Number
    Private Function GetCardSerial(sReaderName As String) As String
        ' Connects to the named reader in shared mode with T=0 or T=1, replacing hCard, then sends
        ' the get-UID command; the UID bytes come back as hex, for example 04 A1 B2 C3 gives
        ' "04A1B2C3". A failed connect returns "" silently, while a bad status word shows a
        ' message and returns "".
        Dim sCardSerialNo As String

        retCode = SCardConnect(hContext, sReaderName, SCARD_SHARE_SHARED, SCARD_PROTOCOL_T0 _
        Or SCARD_PROTOCOL_T1, hCard, Aprotocol)

        If retCode <> SCARD_S_SUCCESS Then
            Return ""
        End If

        ClearBuffers()

        SendBuff(0) = &HFF
        SendBuff(1) = &HCA
        SendBuff(2) = &H0
        SendBuff(3) = &H0
        SendBuff(4) = &H0
        sendBuffLen = 5

        ' The expected reply is the UID plus a two-byte status word: 4 + 2 = 6 for a 4-byte UID
        ' and 7 + 2 = 9 for a 7-byte one, so the combo must match the band type.
        If cboUIDType.SelectedIndex = 0 Then
            '4-byte UID
            RecvBuffLen = 6
        Else
            '7-byte UID
            RecvBuffLen = 9
        End If

        'Perform the Get Card Serial Number
        PerformTransmitAPDU(apdu, sendBuffLen, RecvBuffLen)

        ' The last two received bytes hold the status word, and 90 00 means success; everything
        ' before them is the UID.
        If RecvBuff(RecvBuffLen - 2) = &H90 And RecvBuff(RecvBuffLen - 1) = &H0 Then
            For j As Integer = 0 To RecvBuffLen - 3
                sCardSerialNo = sCardSerialNo & String.Format("{0:X2}", RecvBuff(j))
            Next
        Else
            MsgBox("Get Card Serial Number Fail")
            Return ""
        End If

        Return sCardSerialNo
    End Function

    ' Read Block 8 Data (Activation)
    Private Function GetBlock8Info(ByVal sReaderName As String) As String
        ' Connects through the reader chosen in cmbReader, authenticates block 8 and reads its 16
        ' bytes; any failure leaves the result unassigned, so the caller gets Nothing, which
        ' String.IsNullOrEmpty treats like an empty string.
        Dim sGetDataResult As String

        If GetCardSerial(Me.cmbReader.Text) <> "" Then
            If GetAuthenticate("8", "FF", "FF", "FF", "FF", "FF", "FF") = True Then
                sGetDataResult = ReadCardInfo(8, 16)
                If sGetDataResult <> "" Then
                    Return sGetDataResult
                Else
                    Exit Function
                End If
            Else
                Exit Function
            End If
        Else
            Exit Function
        End If
    End Function

    ' Read Block 9 Data (Credit Balance)
    Private Function GetBlock9Info(ByVal sReaderName As String) As String
        ' Same connect, authenticate and read sequence as GetBlock8Info, for block 9; returns
        ' Nothing on any failure.
        Dim sGetDataResult As String

        If GetCardSerial(Me.cmbReader.Text) <> "" Then
            If GetAuthenticate("9", "FF", "FF", "FF", "FF", "FF", "FF") = True Then
                sGetDataResult = ReadCardInfo(9, 16)
                If sGetDataResult <> "" Then
                    Return sGetDataResult
                Else
                    Exit Function
                End If
            Else
                Exit Function
            End If
        Else
            Exit Function
        End If
    End Function

    ' Read Block 10 Data (Cash Sales No)
    Private Function GetBlock10Info(ByVal sReaderName As String) As String
        ' Same sequence for block 10; unlike blocks 8 and 9, callers display this text without
        ' removing NUL characters.
        Dim sGetDataResult As String

        If GetCardSerial(Me.cmbReader.Text) <> "" Then
            If GetAuthenticate("10", "FF", "FF", "FF", "FF", "FF", "FF") = True Then
                sGetDataResult = ReadCardInfo(10, 16)
                If sGetDataResult <> "" Then
                    Return sGetDataResult
                Else
                    Exit Function
                End If
            Else
                Exit Function
            End If
        Else
            Exit Function
        End If
    End Function

#Region "Write Point"
    ' Write Unit Value(Credit)/Point to the Card
    Private Function WriteCardInfo(ByVal sBlockId As String, ByVal iWriteLength As Int32, ByVal sWriteData As String) As Boolean
        ' Sector trailers are refused: (block + 1) Mod 4 = 0 rejects blocks 3, 7, 11 and so on,
        ' while block 8 gives 9 Mod 4 = 1 and passes. Each character is sent as its ASCII code in
        ' a 16-byte write, and the result is True only on status 90 00; an exception, including
        ' input longer than 16 characters overrunning arrData, gives False.
        Try
            If (Val(sBlockId) + 1) Mod 4 = 0 Then
                MsgBox("This block is for Sector Trailer. Can not be edited")
                Return False
            End If
            If sBlockId = "" Then
                MsgBox("Please provide input for block no")
                Return False
            End If

            Dim inputdata As String = sWriteData
            For i As Integer = 0 To inputdata.Length - 1
                ' Example: "2250" produces "&H32", "&H32", "&H35", "&H30", which CByte turns into
                ' the bytes 0x32, 0x32, 0x35, 0x30.
                Dim inputdata1 As String = "&H" & Asc(inputdata.Substring(i, 1)).ToString("x").ToUpper
                arrData(i) = CByte(inputdata1)
            Next

            ClearBuffers()

            Dim Block As Integer = CInt(Val(sBlockId)) 'two hex digits
            Dim Len As Integer = CInt(Val(iWriteLength)) 'two hex digits

            SendBuff(0) = &HFF
            SendBuff(1) = &HD6
            SendBuff(2) = &H0
            SendBuff(3) = Block
            SendBuff(4) = Len

            For i As Integer = 0 To inputdata.Length - 1
                SendBuff(5 + i) = arrData(i)
            Next

            ' The header is 5 bytes plus the 16-byte length, so 21 bytes are sent; a write replies
            ' with only the 2-byte status word.
            sendBuffLen = SendBuff(4) + 5 'Length of Bytes (attach to Class parameter)
            RecvBuffLen = 2
            PerformTransmitAPDU(apdu, sendBuffLen, RecvBuffLen)

            If RecvBuff(RecvBuffLen - 2) = &H90 And RecvBuff(RecvBuffLen - 1) = &H0 Then
                Return True
            Else
                Return False
            End If
        Catch ex As Exception
            Return False
        End Try

    End Function

    ''' <summary>
    ''' Maps a PC/SC return code to readable text, with "?" for any code not listed.
    ''' </summary>
    Public Function GetScardErrMsg(ByVal ReturnCode As Integer) As String
        Select Case ReturnCode
            Case SCARD_E_CANCELLED
                GetScardErrMsg = "The action was canceled by an SCardCancel request."
            Case SCARD_E_CANT_DISPOSE
                GetScardErrMsg = "The system could not dispose of the media in the requested manner."
            Case SCARD_E_CARD_UNSUPPORTED
                GetScardErrMsg = "The smart card does not meet minimal requirements for support."
            Case SCARD_E_DUPLICATE_READER
                GetScardErrMsg = "The reader driver didn't produce a unique reader name."
            Case SCARD_E_INSUFFICIENT_BUFFER
                GetScardErrMsg = "The data buffer for returned data is too small for the returned data."
            Case SCARD_E_INVALID_ATR
                GetScardErrMsg = "An ATR string obtained from the registry is not a valid ATR string."
            Case SCARD_E_INVALID_HANDLE
                GetScardErrMsg = "The supplied handle was invalid."
            Case SCARD_E_INVALID_PARAMETER
                GetScardErrMsg = "One or more of the supplied parameters could not be properly interpreted."
            Case SCARD_E_INVALID_TARGET
                GetScardErrMsg = "Registry startup information is missing or invalid."
            Case SCARD_E_INVALID_VALUE
                GetScardErrMsg = "One or more of the supplied parameter values could not be properly interpreted."
            Case SCARD_E_NOT_READY
                GetScardErrMsg = "The reader or card is not ready to accept commands."
            Case SCARD_E_NOT_TRANSACTED
                GetScardErrMsg = "An attempt was made to end a non-existent transaction."
            Case SCARD_E_NO_MEMORY
                GetScardErrMsg = "Not enough memory available to complete this command."
            Case SCARD_E_NO_SERVICE
                GetScardErrMsg = "The smart card resource manager is not running."
            Case SCARD_E_NO_SMARTCARD
                GetScardErrMsg = "The operation requires a smart card, but no smart card is currently in the device."
            Case SCARD_E_PCI_TOO_SMALL
                GetScardErrMsg = "The PCI receive buffer was too small."
            Case SCARD_E_PROTO_MISMATCH
                GetScardErrMsg = "The requested protocols are incompatible with the protocol currently in use with the card."
            Case SCARD_E_READER_UNAVAILABLE
                GetScardErrMsg = "The specified reader is not currently available for use."
            Case SCARD_E_READER_UNSUPPORTED
                GetScardErrMsg = "The reader driver does not meet minimal requirements for support."
            Case SCARD_E_SERVICE_STOPPED
                GetScardErrMsg = "The smart card resource manager has shut down."
            Case SCARD_E_SHARING_VIOLATION
                GetScardErrMsg = "The smart card cannot be accessed because of other outstanding connections."
            Case SCARD_E_SYSTEM_CANCELLED
                GetScardErrMsg = "The action was canceled by the system, presumably to log off or shut down."
            Case SCARD_E_TIMEOUT
                GetScardErrMsg = "The user-specified timeout value has expired."
            Case SCARD_E_UNKNOWN_CARD
                GetScardErrMsg = "The specified smart card name is not recognized."
            Case SCARD_E_UNKNOWN_READER
                GetScardErrMsg = "The specified reader name is not recognized."
            Case SCARD_F_COMM_ERROR
                GetScardErrMsg = "An internal communications error has been detected."
            Case SCARD_F_INTERNAL_ERROR
                GetScardErrMsg = "An internal consistency check failed."
            Case SCARD_F_UNKNOWN_ERROR
                GetScardErrMsg = "An internal error has been detected, but the source is unknown."
            Case SCARD_F_WAITED_TOO_LONG
                GetScardErrMsg = "An internal consistency timer has expired."
            Case SCARD_S_SUCCESS
                GetScardErrMsg = "No error was encountered."
            Case SCARD_W_REMOVED_CARD
                GetScardErrMsg = "The smart card has been removed, so that further communication is not possible."
            Case SCARD_W_RESET_CARD
                GetScardErrMsg = "The smart card has been reset, so any shared state information is invalid."
            Case SCARD_W_UNPOWERED_CARD
                GetScardErrMsg = "Power has been removed from the smart card, so that further communication is not possible."
            Case SCARD_W_UNRESPONSIVE_CARD
                GetScardErrMsg = "The smart card is not responding to a reset."
            Case SCARD_W_UNSUPPORTED_CARD
                GetScardErrMsg = "The reader cannot communicate with the card, due to ATR string configuration conflicts."
            Case Else
                GetScardErrMsg = "?"

        End Select

    End Function

    ''' <summary>
    ''' Zeroes indices 0 to 128 of both buffers, 129 bytes each, so a leftover status word from an
    ''' earlier command cannot pass for success on the next one.
    ''' </summary>
    Private Sub ClearBuffers()
        'clear both Rx and Tx buffers, length 128 to handle T=1 protocol

        Dim i As Long
        For i = 0 To (128)
            RecvBuff(i) = 0
            SendBuff(i) = 0
        Next i

    End Sub

    ''' <summary>
    ''' Sends the first SendLen bytes of SendBuff on hCard using the negotiated protocol and
    ''' receives into RecvBuff; a failed transmit returns quietly, so callers find failure only
    ''' through the status bytes they check in RecvBuff.
    ''' </summary>
    Private Sub PerformTransmitAPDU(ByRef apdu As APDURec, ByVal SendLen As Byte, ByVal RecvBuffLen As Byte, Optional ByVal DataFlag As Boolean = True)

        Dim SendPci As SCARD_IO_REQUEST
        Dim RecvPci As SCARD_IO_REQUEST
        Dim i As Integer
        Dim m_Result_Text As String

        SendPci.dwProtocol = Aprotocol
        SendPci.cbPciLength = Len(SendPci)
        RecvPci.dwProtocol = Aprotocol
        RecvPci.cbPciLength = Len(RecvPci)

        Me.retCode = SCardTransmit(hCard, SendPci, SendBuff, SendLen, RecvPci, RecvBuff, RecvBuffLen)

        If (Me.retCode <> SCARD_S_SUCCESS) Then
            Exit Sub
        Else
            m_Result_Text = ""

            For i = 0 To SendLen - 1 Step 1
                m_Result_Text = m_Result_Text & " " & String.Format("{0:X2}", SendBuff(i))
            Next i

            m_Result_Text = ""

            For i = 0 To (RecvBuffLen - 1) Step 1
                m_Result_Text = m_Result_Text & " " & String.Format("{0:X2}", RecvBuff(i))
            Next i

        End If

    End Sub

    ''' <summary>
    ''' Runs two commands in order: the first loads six key bytes, each parsed from a two-digit hex
    ''' string such as "FF" giving 255, into the reader, and the second authenticates the given
    ''' block with that loaded key. Both must answer 90 00, and invalid input or a trailer block is
    ''' refused with a message before anything is sent.
    ''' </summary>
    Private Function GetAuthenticate(ByVal sBlockId As String, ByVal sKey1 As String, ByVal sKey2 As String, ByVal sKey3 As String, ByVal sKey4 As String, ByVal sKey5 As String, ByVal sKey6 As String) As Boolean

        If sBlockId = "" Then
            MsgBox("Please provide input for block no")
            Return False
        End If
        If sKey1 = "" Or sKey2 = "" Or sKey3 = "" Or sKey4 = "" Or sKey5 = "" Or sKey6 = "" Then
            MsgBox("One or more of the key is empty")
            Return False
        End If

        If (Val(sBlockId) + 1) Mod 4 = 0 Then
            MsgBox("This block is for Sector Trailer. Can not be edited")
            Return False
        End If

        ' First Step: To load key into reader
        SendBuff(0) = &HFF
        SendBuff(1) = &H82
        SendBuff(2) = &H0
        SendBuff(3) = &H60
        SendBuff(4) = &H6
        'Updated Key Load Command (Version 1.07)
        Dim n1 As Integer = CInt(Val("&H" + sKey1)) 'two hex digits
        Dim n2 As Integer = CInt(Val("&H" + sKey2)) 'two hex digits
        Dim n3 As Integer = CInt(Val("&H" + sKey3)) 'two hex digits
        Dim n4 As Integer = CInt(Val("&H" + sKey4)) 'two hex digits
        Dim n5 As Integer = CInt(Val("&H" + sKey5)) 'two hex digits
        Dim n6 As Integer = CInt(Val("&H" + sKey6)) 'two hex digits

        SendBuff(5) = n1
        SendBuff(6) = n2
        SendBuff(7) = n3
        SendBuff(8) = n4
        SendBuff(9) = n5
        SendBuff(10) = n6

        ' A length byte of 6 plus the 5-byte header gives 11 bytes to send.
        sendBuffLen = SendBuff(4) + 5 'Length of Bytes (attach to Class parameter)
        RecvBuffLen = 2
        PerformTransmitAPDU(apdu, sendBuffLen, RecvBuffLen)

        If RecvBuff(RecvBuffLen - 2) = &H90 And RecvBuff(RecvBuffLen - 1) = &H0 Then
        Else
            Return False
        End If

        Dim newSBlockid As Integer = CInt(Val("&H" + sBlockId)) 'two hex digits

        ' Second Step: To authenticate using key
        ClearBuffers()

        SendBuff(0) = &HFF
        SendBuff(1) = &H86
        SendBuff(2) = &H0
        SendBuff(3) = &H0
        SendBuff(4) = &H5
        SendBuff(5) = &H1
        SendBuff(6) = &H0
        SendBuff(7) = newSBlockid
        'Updated Key Load Command (Version 1.07)
        SendBuff(8) = &H60
        SendBuff(9) = &H20

        sendBuffLen = 10
        RecvBuffLen = 2
        PerformTransmitAPDU(apdu, sendBuffLen, RecvBuffLen)

        If RecvBuff(RecvBuffLen - 2) = &H90 And RecvBuff(RecvBuffLen - 1) = &H0 Then
            Return True
        Else
            Return False
        End If
    End Function

    ' Read Credit/Unit or Point from card
    Private Function ReadCardInfo(ByVal iBlock As Integer, iReadLength As Integer) As String
        ' Reads 16 bytes from a non-trailer block and decodes them as ASCII; unused zero bytes
        ' become NUL characters, so "2250" followed by 12 zero bytes returns "2250" plus 12 NULs,
        ' which callers strip. A failed status word shows a message and returns "".
        If (Val(iBlock) + 1) Mod 4 = 0 Then
            MsgBox("This block is for Sector Trailer. Can not be edited")
            Return ""
        End If

        ClearBuffers()

        Dim ascii As Encoding
        ascii = Encoding.ASCII

        Dim Block As Integer = CInt(Val(iBlock)) 'two hex digits
        Dim iLen As Integer = CInt(Val(iReadLength)) 'two hex digits

        SendBuff(0) = &HFF
        SendBuff(1) = &HB0
        SendBuff(2) = &H0
        SendBuff(3) = Block
        SendBuff(4) = iLen


        sendBuffLen = 5 'Length of Bytes (attach to Class parameter)
        ' The reply holds the 16 data bytes plus the 2-byte status word, so 18 bytes are expected
        ' and the status sits at indices 16 and 17.
        RecvBuffLen = SendBuff(4) + 2 'Data length + 2 byte status word
        PerformTransmitAPDU(apdu, sendBuffLen, RecvBuffLen)

        ' 0x90 0x00 is the success status word
        If RecvBuff(RecvBuffLen - 2) = &H90 And RecvBuff(RecvBuffLen - 1) = &H0 Then
            ' Only the first 16 received bytes are copied, leaving the status word out of the
            ' decoded text.
            For i As Integer = 0 To SendBuff(4) - 1
                arrData(i) = RecvBuff(i)
            Next

            Return ascii.GetString(arrData)

        Else
            MsgBox("Read Record Fail")
            Return ""
        End If

    End Function

#End Region

End Class
