Imports System.IO.Ports
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq

Partial Public Class frmSmartRMSList
    Inherits System.Windows.Forms.Form

    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        ' The port is closed before the form goes, so the reader's port is free for the next time
        ' the form is opened.
        If SerialPort1.IsOpen Then SerialPort1.Close()
        Me.Close()
        Me.Dispose()
    End Sub

    ''' <summary>The card reader's reply; SetResponseTextEvent reads it on the form's thread.</summary>
    Private Sub SerialPort1_DataReceived(sender As Object, e As SerialDataReceivedEventArgs) Handles SerialPort1.DataReceived
        ' The buffer is sized to the bytes waiting at this moment; bytes that arrive later raise
        ' another DataReceived.
        Dim buffer(SerialPort1.BytesToRead - 1) As Byte
        SerialPort1.Read(buffer, 0, buffer.Length)
        ' The port is closed after each read, and SetResponseTextEvent opens it again before it
        ' parses the reply.
        SerialPort1.Close()
        ' Each byte becomes two hex digits, space-separated: bytes 0x02 0x54 give "02 54".
        ' SetResponseTextEvent strips the spaces and works on the hex pairs.
        sMessageReceived = BitConverter.ToString(buffer).Replace("-", " ")
        ' DataReceived can run off the form's thread, so Invoke runs the handler on the form's
        ' thread and waits for it to finish. When the timer calls this method directly, Invoke
        ' runs the handler on the same thread at once.
        Me.Invoke(New EventHandler(AddressOf SetResponseTextEvent))
    End Sub

    Private Sub btnCheckBalance_Click(sender As Object, e As EventArgs) Handles btnCheckBalance.Click
        ' The port is probed before the panel opens, so a missing reader is reported at once.
        If CheckPortConnection() = False Then Exit Sub
        txtCardID.Text = ""
        txtCardBalance.Text = ""
        pnlTNGChkBalance.Visible = True
        pnlTNGChkBalance.BringToFront()
    End Sub

    Private Sub btnCancelBiller_Click(sender As Object, e As EventArgs) Handles btnCancelBiller.Click
        ' Resetting undoes the sale lines, which drops an unpaid product before another is picked.
        ResetRMSTransaction(0)
    End Sub

    ''' <summary>Checks the bill details and has Razer verify the bill; then it can be paid.</summary>
    Private Sub btnVerify_Click(sender As Object, e As EventArgs) Handles btnVerify.Click
        ' Reference 1 must be filled in and typed the same way twice.
        If txtReference1.Text = "" Or txtReference1.Text <> txtReference1Conf.Text Then
            ShowWaitDialog("Reference No does not match its confirmation.", True, "")
            Exit Sub
        End If
        ' Val reads only the leading number, so "12.5x" gives 12.5 and text with no number gives
        ' 0, which the next check rejects.
        Dim dAmount As Decimal = CDec(Val(txtAmount.Text))
        ' A minimum or maximum of 0 means no limit on that side. With a minimum of 10 and a
        ' maximum of 0, an amount of 500 passes and 5 fails.
        If dAmount <= 0 Or (Val(lblMinAmount.Text) > 0 And dAmount < CDec(Val(lblMinAmount.Text))) Or (Val(lblMaxAmount.Text) > 0 And dAmount > CDec(Val(lblMaxAmount.Text))) Then
            ShowWaitDialog("Amount must be between " & lblMinAmount.Text & " and " & lblMaxAmount.Text & ".", True, "")
            Exit Sub
        End If
        FDocumentNo = GetLastDocNo(sTerminal, "ARCSH")
        ' Random.Next excludes its upper bound, so the suffix runs from 1 to 9989, giving a
        ' reference such as "DOC12-457".
        FReferenceDocumentNo = FDocumentNo & "-" & GetRandom(1, 9990)
        ' An empty reply means the request got no answer; Verified reports that case.
        Dim sResponse As String = New SmartRMSManager().DoInitPayBill(FReferenceDocumentNo, txtProductCode.Text, txtReference1.Text, txtReference2.Text, txtReference3.Text, txtReference4.Text, dAmount)
        If Not Verified(sResponse) Then Exit Sub
        ' Amount is set before NewRMSRow because NewRMSRow prices the sale line from Amount.Text.
        Amount.Text = dAmount.ToString("F")
        ' The product code's Tag is passed as the merchant service ID. The token Razer returned is
        ' kept for the payment step.
        NewRMSRow(txtProductCode.Text, txtProductCode.Tag, JObject.Parse(sResponse)("authorizationToken").ToString)
        ' These fields are set after NewRMSRow because NewRMSRow creates a new drRMS row and would
        ' replace them.
        drRMS("BillReferenceNo1") = txtReference1.Text
        drRMS("BillReferenceNo2") = txtReference2.Text
        drRMS("BillReferenceNo3") = txtReference3.Text
        drRMS("BillReferenceNo4") = txtReference4.Text
        drRMS("BillAccount") = txtReference1.Text
        drRMS("BillAmount") = dAmount
        txtAccount.Text = txtReference1.Text
        ' Verify is disabled so the same bill cannot start a second request with a new reference
        ' number.
        btnVerify.Enabled = False
        btnPayment.Enabled = True
    End Sub

    ''' <summary>A reload PIN: Razer reserves the stock, then it can be paid.</summary>
    Private Sub TriggerStockReqVerify(ByVal sProductCode As String)
        FDocumentNo = GetLastDocNo(sTerminal, "ARCSH")
        FReferenceDocumentNo = FDocumentNo & "-" & GetRandom(1, 9990)
        ' Only one unit of the product is requested.
        Dim sResponse As String = New SmartRMSManager().DoInitStockRequest(FReferenceDocumentNo, sProductCode, "1")
        If Not Verified(sResponse) Then Exit Sub
        ' Amount.Text must already hold the price, because NewRMSRow converts it with CDec.
        NewRMSRow(sProductCode, "", JObject.Parse(sResponse)("authorizationToken").ToString)
        btnPayment.Enabled = True
    End Sub

    ''' <summary>A Touch 'n Go reload of the picked amount, paid before the card is written.</summary>
    Private Sub InsertTouchNGoProduct(ByVal sProductCode As String)
        ' No Razer call is made at this point, so the row has neither a merchant service ID nor a
        ' token.
        NewRMSRow(sProductCode, "", "")
        btnPayment.Enabled = True
    End Sub

    ''' <summary>True when Razer accepted the request; otherwise its answer is shown.</summary>
    Private Function Verified(ByVal sResponse As String) As Boolean
        If sResponse = "" Then
            ShowWaitDialog("Unable to reach Razer Merchant Services, please try again.", True, "")
            Return False
        End If
        ' The reply is logged before its code is checked, so rejected replies are recorded too.
        FuncLib.InsertTouchNGoTerminalLog("RESULT", FReferenceDocumentNo, sResponse, "RMS_VERIFY")
        ' Only respCode "00" counts as accepted; any other code opens the process form with
        ' Razer's reply.
        If JObject.Parse(sResponse)("respCode").ToString = "00" Then Return True
        frmSmartRMSProcess.Show()
        frmSmartRMSProcess.lblfunction.Text = "Razer Merchant Service "
        frmSmartRMSProcess.ProcessJsonResult(sResponse, 0, "")
        Return False
    End Function

    ''' <summary>The bill's Razer transaction, pending until it is paid and confirmed; its product (a stock item
    ''' whose barcode is the product code) goes on the sale at Amount, IsRMSTrx letting a zero-priced one on.</summary>
    Private Sub NewRMSRow(ByVal sProductCode As String, ByVal sMerchantServiceID As String, ByVal sAuthToken As String)
        ' The row is created from the table but not added to it here.
        drRMS = frmMain.FNBDataSet.AcCSMRazerMerchantServices.NewRow
        drRMS("DocumentNo") = FDocumentNo
        drRMS("RMSCategory") = txtService.Text
        drRMS("AcRazerMerchantServiceID") = sMerchantServiceID
        drRMS("RMSProductCode") = sProductCode
        drRMS("ReferenceNo") = FReferenceDocumentNo
        drRMS("RMSAuthToken") = sAuthToken
        drRMS("TrxStatus") = "Pending"
        drRMS("IsPrinted") = "N"
        ' The flag is set only around SetItem and cleared straight after, so later items added to
        ' the sale are not treated as RMS items.
        frmMain.IsRMSTrx = True
        frmMain.SetItem(sProductCode)
        frmMain.IsRMSTrx = False
        ' The price is written to the current detail line, taken to be the line SetItem has just
        ' placed.
        Dim drCSD As DataRow = CType(frmMain.BSAccsD.Current, DataRowView).Row
        drCSD("PriceInput") = CDec(Amount.Text)
        ' Price is copied from PriceInput, and CalDetail then recalculates the line with the
        ' entered amount.
        drCSD("Price") = drCSD("PriceInput")
        frmMain.CalDetail()
    End Sub

    ''' <summary>Back to the service lists, with no transaction under way: a paid sale gives way to the
    ''' next one, an unpaid product leaves the sale.</summary>
    Private Sub ResetRMSTransaction(ByVal iMode As Integer)
        ' Sale lines are undone only when there are any.
        If frmMain.BSAccsD.Count > 0 Then frmMain.UndoNewSales()
        drRMS = Nothing
        CurrentActiveAPI = ""
        Amount.Text = ""
        txtAccount.Text = ""
        txtCash.Text = ""
        txtChange.Text = ""
        btnPayment.Enabled = False
        pnlFillInfo.Visible = False
        pnlTouchNGoStatus.Visible = False
        TouchNGoReloadResponse = ""
        IsErrorOccurs = False
        ' Stopping the timer keeps an old timeout from aborting the next transaction.
        StopTick()
        ' Card operations disable the form, so the form is enabled again here.
        Me.Enabled = True
    End Sub

    Private Function GetRandom(ByVal Min As Integer, ByVal Max As Integer) As Integer
        ' Static keeps one generator for all calls. New Random objects made close together can
        ' produce the same numbers.
        Static Generator As System.Random = New System.Random()
        Return Generator.Next(Min, Max)
    End Function

    Private Sub ClearLayerTwoListing(ByVal IsDispose As Boolean)
        ' Buttons are disposed only when asked. Controls.Clear below removes controls but does not
        ' dispose them.
        If IsDispose Then
            ' If() replaces an array that was never set with an empty one, so the loop is skipped.
            For Each b As RMSButtonList In If(SecondLayerButtons, New RMSButtonList() {})
                If b IsNot Nothing Then b.Dispose()
            Next
            For Each b As RMSButtonList In If(ThirdLayerButtons, New RMSButtonList() {})
                If b IsNot Nothing Then b.Dispose()
            Next
        End If
        pnlButtonListing2.Controls.Clear()
        pnlButtonListing3.Controls.Clear()
    End Sub

    ''' <summary>The service providers of a category (AcRazerMerchantService.RMSProvider).</summary>
    Private Sub LoadSecondLayer(ByVal sCategory As String)
        ' Grouping on RMSProvider gives one button per provider, sorted by name.
        Dim cmd As New SmartPOSCommand("Select RMSProvider from AcRazerMerchantService where RMSCategory = @Category#s group by RMSProvider order by RMSProvider")
        cmd.SetParameter("Category", sCategory, True)
        Dim dt As DataTable = OpenSql(cmd.GenerateScript(cmd.SQL))
        ' The category travels on each button, so the click can query that provider's products.
        SecondLayerButtons = LayButtons(dt.Rows.Cast(Of DataRow).Select(Function(r) New RMSButtonList With {.Text = r("RMSProvider").ToString, .Tag = r("RMSProvider").ToString, .CategoryValue = sCategory}).ToArray(), pnlButtonListing2, AddressOf SecondLayerButton_Click)
    End Sub

    Private Sub SecondLayerButton_Click(sender As Object, e As EventArgs)
        Dim mButton As RMSButtonList = CType(sender, RMSButtonList)
        txtServiceProvider.Text = mButton.Text
        lblListType.Text = "Products"
        pnlRightContainer.Visible = True
        ' Products from an earlier provider are removed before the new list is placed.
        pnlButtonListing3.Controls.Clear()
        Dim cmd As New SmartPOSCommand("Select * from AcRazerMerchantService where RMSCategory = @Category#s and RMSProvider = @Provider#s order by RMSProductName")
        cmd.SetParameter("Category", mButton.CategoryValue, True)
        cmd.SetParameter("Provider", mButton.Tag.ToString, True)
        Dim dt As DataTable = OpenSql(cmd.GenerateScript(cmd.SQL))
        ' Numbers go through Val, so an empty or non-numeric price or limit becomes 0. In
        ' btnVerify, a 0 limit means no limit.
        ThirdLayerButtons = LayButtons(dt.Rows.Cast(Of DataRow).Select(Function(r) New RMSButtonList With {
            .Text = r("RMSProductName").ToString, .CodeValue = r("RMSProductCode").ToString, .NameValue = r("RMSProductName").ToString,
            .MerchantServiceID = r("AcRazerMerchantServiceID").ToString, .TriggerAPI = r("TriggerAPI").ToString, .ItemPriceValue = CDec(Val(r("Price").ToString)),
            .BillReferenceNo1 = r("BillReferenceNo1").ToString, .BillReferenceNo2 = r("BillReferenceNo2").ToString, .BillReferenceNo3 = r("BillReferenceNo3").ToString, .BillReferenceNo4 = r("BillReferenceNo4").ToString,
            .BillMinAmount = CDec(Val(r("BillMinAmount").ToString)), .BillMaxAmount = CDec(Val(r("BillMaxAmount").ToString))}).ToArray(), pnlButtonListing3, AddressOf ThirdLayerButton_Click)
    End Sub

    ''' <summary>Places the buttons in rows across the panel, as LoadInitialListing does.</summary>
    Private Function LayButtons(ByVal buttons As RMSButtonList(), ByVal pnl As Panel, ByVal onClick As EventHandler) As RMSButtonList()
        ' Each button takes a 110-pixel slot: 100 pixels wide plus a 10-pixel gap. A 450-pixel
        ' panel gives 440 \ 110 = 4 per row, and Math.Max keeps a narrow panel at 1, so Mod never
        ' divides by zero.
        Dim perRow As Integer = Math.Max(1, (pnl.Width - 10) \ 110)
        For i As Integer = 0 To buttons.Length - 1
            buttons(i).Height = 60
            buttons(i).Width = 100
            ' With 4 per row, button 5 goes to column 1, row 1, at (120, 80).
            buttons(i).Location = New Point(10 + (i Mod perRow) * 110, 10 + (i \ perRow) * 70)
            buttons(i).Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
            buttons(i).Appearance.Options.UseTextOptions = True
            AddHandler buttons(i).Click, onClick
            pnl.Controls.Add(buttons(i))
        Next
        Return buttons
    End Function

#Region "Touch 'n Go card reader"
    ''' <summary>Asks the card reader for the card's number and purse balance (reply T101).</summary>
    Private Sub ProcessCheckBalance()
        ' The card reader library is created the first time it is needed and reused after that.
        If TNGLIB Is Nothing Then TNGLIB = New TouchNGoLib
        Dim sRequest As String = New TouchNGoManager().BuildCheckBalanceString(Date.Now)
        ' The request is logged before it is sent.
        FuncLib.InsertTouchNGoTerminalLog("T100", FDocumentNo, sRequest, "TNG_CARD_RELOAD")
        ' The 40-second terminal timeout starts before the write, and the T101 reply stops it.
        TerminalTick()
        SubmitCardReaderRequest(sRequest)
    End Sub

    ''' <summary>Starts the card reader's pairing with the host again.</summary>
    Private Sub ResetSAMMarries()
        ' Clearing the flags lets the pairing steps run again from the start.
        IsDoneSamMaries = False
        SAMMarriesResponse = ""
        IsErrorOccurs = False
        ProcessSAMMarries()
    End Sub

    ''' <summary>The reload terminal's profile from Razer (TA100/TA101): terminal id, cap limit and token.</summary>
    Private Function GetTNGTerminalID(ByVal sReferenceNo As String) As Boolean
        If TNGLIB Is Nothing Then TNGLIB = New TouchNGoLib
        Dim sResponse As String = New SmartRMSManager().DoInitTNGProfile("TA100", sReferenceNo)
        If sResponse = "" Then
            FuncLib.ShowWaitDialog("Unable to Get Host Data, Please try again.", True, "")
            Return False
        End If
        ' The reply is logged as TA101 before its code is checked.
        FuncLib.InsertTouchNGoTerminalLog("TA101", sReferenceNo, sResponse, "TNG_CARD_RELOAD")
        Dim reply As JObject = JObject.Parse(sResponse)
        If reply("respCode").ToString <> "00" Then
            ' The wait dialog is closed before the rejection details are shown.
            FuncLib.CloseWaitDialog(frmDialog)
            frmSmartRMSProcess.Show()
            frmSmartRMSProcess.lblfunction.Text = "Razer Merchant Service "
            frmSmartRMSProcess.ProcessJsonResult(sResponse, 1, reply("respCode").ToString)
            Return False
        End If
        ' The terminal ID, cap limit and token are kept on TNGLIB for the later reader steps.
        TNGLIB.TerminalID = reply("terminalId").ToString
        TNGLIB.CapLimit = reply("capLimit").ToString
        TNGLIB.AuthToken = reply("authorizationToken").ToString
        ' "TA101" records how far the pairing has got for the pairing steps that follow.
        SAMMarriesResponse = "TA101"
        Return True
    End Function

    ''' <summary>Keeps a card write (TA500) or a blacklist report (TA600) for UpdatePendingRecords to send.</summary>
    Private Sub InsertTNGUploadRecords(ByVal sMessageCode As String)
        ' TouchNGoResponse holds the last card reply that was parsed, so it must be filled in
        ' before this call.
        Dim r As TouchNGoCardReaderResponse = TouchNGoResponse
        ' Rows start as Pending. UpdatePendingRecords sends only rows with MessageCode TA500 that
        ' are still Pending.
        Dim cmd As New SmartPOSCommand("Insert Into AcRazerRMSUploadTNGTrxRecords (RefereceID, DocumentNo, MessageCode, SubmitStatus, TrxDateTime, CardNumber, CardMFGNumber, CardBalance, TransactionAmount, CardIssuerSPID, CardIssuerMachineCode, CardTransNumber, LastRefillMachineCode, MachineCode, TransactionStatus, TransactionStatusMessage, CscCardType, UserCategory, ObuNumber, BatchRandom, TransactionDateTime, Cryptogram) Values (@RefereceID#s, @DocumentNo#s, @MessageCode#s, 'Pending', @TrxDateTime#t, @CardNumber#s, @CardMFGNumber#s, @CardBalance#s, @TransactionAmount#s, @CardIssuerSPID#s, @CardIssuerMachineCode#s, @CardTransNumber#s, @LastRefillMachineCode#s, @MachineCode#s, @TransactionStatus#s, @TransactionStatusMessage#s, @CscCardType#s, @UserCategory#s, @ObuNumber#s, @BatchRandom#s, @TransactionDateTime#s, @Cryptogram#s)")
        cmd.SetParameter("RefereceID", FReferenceDocumentNo, True)
        cmd.SetParameter("DocumentNo", FDocumentNo, True)
        cmd.SetParameter("MessageCode", sMessageCode, True)
        cmd.SetParameter("TrxDateTime", TrxDatetime)
        cmd.SetParameter("CardNumber", r.CardNumber, True)
        cmd.SetParameter("CardMFGNumber", r.SerialNumber, True)
        ' The balance is stored in cents as read. UpdatePendingRecords divides it by 100 when it
        ' sends the row.
        cmd.SetParameter("CardBalance", r.PurseBalance, True)
        ' The amount is stored as the text shown in Amount.
        cmd.SetParameter("TransactionAmount", Amount.Text, True)
        cmd.SetParameter("CardIssuerSPID", r.IssuerID, True)
        cmd.SetParameter("CardIssuerMachineCode", r.POSIssuingMachineCode, True)
        cmd.SetParameter("CardTransNumber", r.CSCTransactionNoSector, True)
        cmd.SetParameter("LastRefillMachineCode", r.LastRefillMachineCode, True)
        cmd.SetParameter("MachineCode", r.MachineNo, True)
        cmd.SetParameter("TransactionStatus", r.ResponseCode, True)
        cmd.SetParameter("TransactionStatusMessage", TouchNGoLib.GetErrorCodeInfo(r.ResponseCode), True)
        cmd.SetParameter("CscCardType", r.CardType, True)
        cmd.SetParameter("UserCategory", r.UserCategory, True)
        cmd.SetParameter("ObuNumber", r.OBU, True)
        cmd.SetParameter("BatchRandom", r.BatchRandom, True)
        ' The same transaction time is also kept as text in the sortable yyyy-MM-ddTHH:mm:ss form,
        ' with no time zone.
        cmd.SetParameter("TransactionDateTime", TrxDatetime.ToString("yyyy-MM-ddTHH:mm:ss"), True)
        cmd.SetParameter("Cryptogram", r.Cryptogram, True)
        cmd.ExecuteNonQueryCommand()
    End Sub
#End Region
End Class
