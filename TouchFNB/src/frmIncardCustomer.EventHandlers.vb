Imports Newtonsoft.Json.Linq

Partial Public Class frmIncardCustomer
    Inherits System.Windows.Forms.Form

    ''' <summary>A bill that already has a member opens with that member loaded.</summary>
    Private Sub frmIncardCustomer_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' The form reads and writes the member on whatever row frmMain.BSAccsm currently points
        ' at, so that row is the bill being worked on.
        Dim row As DataRow = CType(frmMain.BSAccsm.Current, DataRowView).Row
        If row("InCardNo").ToString <> "" Then
            txtCardNo.Text = row("InCardNo").ToString
            ' PerformClick runs the search button's handler, so the stored card is looked up
            ' exactly as if the cashier had typed it and pressed search.
            btnSearch2.PerformClick()
        End If
        ' The online/offline check starts only after any initial search, and FormClosed turns it
        ' off again.
        tmInternet.Enabled = True
    End Sub

    Private Sub frmIncardCustomer_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        ' bIsFirstLoad starts True and is cleared here, after Load has finished and the window is
        ' on screen.
        bIsFirstLoad = False
        txtCardNo.Select()
    End Sub

    Private Sub frmIncardCustomer_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        ' All three timers are disabled on close, so their Tick handlers stop touching this form's
        ' controls.
        tmInternet.Enabled = False
        StampTimer.Enabled = False
        TimerVoucher.Enabled = False
    End Sub

    Private Sub frmIncardCustomer_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        ' Escape goes through the close button, so the form is closed and disposed the same way a
        ' click does it.
        If e.KeyCode = Keys.Escape Then btnClose.PerformClick()
    End Sub

    Private Sub txtCardNo_KeyDown(sender As Object, e As KeyEventArgs) Handles txtCardNo.KeyDown
        ' Enter in the card box runs the same search as the search button.
        If e.KeyCode = Keys.Enter Then btnSearch2.PerformClick()
    End Sub

    Private Sub cboSearchType_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboSearchType.SelectedIndexChanged
        ' The card box is disabled while a member is loaded, so focus goes back to it only when it
        ' can be typed in.
        If txtCardNo.Enabled Then txtCardNo.Select()
    End Sub

    Private Sub btnKeyboard_Click(sender As Object, e As EventArgs) Handles btnKeyboard.Click
        txtCardNo.Select()
        ' The box is focused first so that it has focus when the on-screen keyboard opens.
        FuncLib.ShowKeyboard("InCard No", False)
    End Sub

    ''' <summary>The member of the last bill that had one.</summary>
    Private Sub btnLastTrxINCardNo_Click(sender As Object, e As EventArgs) Handles btnLastTrxINCardNo.Click
        ' Bills whose InCardNo is null or empty are skipped, and the newest is chosen by
        ' DocumentDate and then DocumentTime.
        Dim dt As DataTable = OpenSql("Select Top 1 InCardNo from AcCSM where IsNull(InCardNo,'') <> '' order by DocumentDate desc, DocumentTime desc")
        ' With no such bill, nothing on the form changes.
        If dt.Rows.Count = 0 Then Exit Sub
        ' In SearchLocalMember, an index of -1 makes the search match the card Code rather than
        ' the mobile number or the name.
        cboSearchType.SelectedIndex = -1
        txtCardNo.Text = dt.Rows(0)("InCardNo").ToString
        btnSearch2.PerformClick()
    End Sub

    ''' <summary>Searches by the IC number on the MyKad in the first reader.</summary>
    Private Sub btnReadMyKad_Click(sender As Object, e As EventArgs) Handles btnReadMyKad.Click
        Dim devices As Char()() = Nothing
        ' A non-zero result from GetReaders is treated as failure. OrElse means devices(0) is read
        ' only after GetReaders succeeds. The first reader is selected by the name held in its
        ' char array.
        If SmartCardReader.mkNet.GetReaders(devices) <> 0 OrElse Not SmartCardReader.mkNet.SelectReader(New String(devices(0))) Then
            ShowWaitDialog("Can't connect to smart card", True, "")
            Exit Sub
        End If
        cboSearchType.SelectedIndex = -1
        ' The value read for the "IC" field becomes the search key.
        txtCardNo.Text = SmartCardReader.mkNet.ReadInfo("IC".ToCharArray())
        btnSearch2.PerformClick()
    End Sub

    Private Sub btnChangeCardNo_Click(sender As Object, e As EventArgs) Handles btnChangeCardNo.Click
        ClearCardInfo()
        txtCardNo.Select()
    End Sub

    Private Sub btnCardRegistration_Click(sender As Object, e As EventArgs) Handles btnCardRegistration.Click
        ' Each back-office action first checks its own access code and does nothing when the check
        ' returns False.
        If CheckUserAccess("10226") = False Then Exit Sub
        frmInCardRegistration.ShowDialog()
    End Sub

    Private Sub btnCardRenew_Click(sender As Object, e As EventArgs) Handles btnCardRenew.Click
        If CheckUserAccess("10227") = False Then Exit Sub
        frmInCardRenew.ShowDialog()
    End Sub

    Private Sub btnCheckCardBalance_Click(sender As Object, e As EventArgs) Handles btnCheckCardBalance.Click
        If CheckUserAccess("10228") = False Then Exit Sub
        frmInCardCheckBalance.ShowDialog()
    End Sub

    Private Sub btnUpdateEmail_Click(sender As Object, e As EventArgs) Handles btnUpdateEmail.Click
        If CheckUserAccess("10229") = False Then Exit Sub
        ' Going through OpenUpdateProfile keeps IsOpenEmailUpdateForm True while the email dialog
        ' is open.
        OpenUpdateProfile(frmInCardUpdateEmail)
    End Sub

    Private Sub btnSalesRecord_Click(sender As Object, e As EventArgs) Handles btnSalesRecord.Click
        Dim salesUpload As New frmInCardUploadSale
        salesUpload.ShowUploadSale(Me, False)
    End Sub

    Private Sub btnFullInfo_Click(sender As Object, e As EventArgs) Handles btnFullInfo.Click
        ' This needs a loaded member; the first row of dsMember's first table is handed to the
        ' full-info form.
        If dsMember.Tables(0).Rows.Count = 0 Then Exit Sub
        FuncLib.ShowDialogWithSplash(Me, New frmInCardFullInfo(dsMember.Tables(0).Rows(0)))
    End Sub

    Private Sub btnPointHistory_Click(sender As Object, e As EventArgs) Handles btnPointHistory.Click
        ' lblCardNo stays empty until a member is found, so point history and point redemption
        ' need a loaded card.
        If lblCardNo.Text = "" Then Exit Sub
        FuncLib.ShowDialogWithSplash(Me, New frmInCardPointHistory)
    End Sub

    Private Sub btnVerifyMember_Click(sender As Object, e As EventArgs) Handles btnVerifyMember.Click
        Dim frmVerify As New frmInCardVerifyMember("Verify")
        frmVerify.MemberName = lblName.Text
        frmVerify.txtMobileNo.Text = sMobileNo
        frmVerify.ShowDialog()
    End Sub

    Private Sub btnIncardPointRedemption_Click(sender As Object, e As EventArgs) Handles btnIncardPointRedemption.Click
        If lblCardNo.Text = "" Then Exit Sub
        ' The default frmIncardPointRedemption instance reads frmMain.NewSmartInCard.CardNo and
        ' this form's lblName when it loads.
        FuncLib.ShowDialogWithSplash(Me, frmIncardPointRedemption)
    End Sub

    Private Sub btnStampRedeem_Click(sender As Object, e As EventArgs) Handles btnStampRedeem.Click
        FuncLib.ShowDialogWithSplash(Me, frmIncardStampRedeem)
    End Sub

    Private Sub btnVoucher_Click(sender As Object, e As EventArgs) Handles btnVoucher.Click
        Dim frm As New frmInCardVoucherRedeemList
        frm.IncardNo = lblCardNo.Text
        ' ViewOnly opens the displayed card's voucher list for viewing, not for redeeming.
        frm.ViewOnly = True
        FuncLib.ShowDialogWithSplash(Me, frm)
    End Sub

    ''' <summary>Prints the loaded member's activation slip (Report\InCardActivationSlip.mrt).</summary>
    Private Sub btnActivationSlip_Click(sender As Object, e As EventArgs) Handles btnActivationSlip.Click
        If dsMember.Tables(0).Rows.Count = 0 Then Exit Sub
        Dim ds As New DataSet
        ' A copy is added because a DataTable can belong to only one DataSet; the original stays
        ' in dsMember.
        ds.Tables.Add(dsMember.Tables(0).Copy())
        ' The tables are named Member and SysCompanyProfile; RegData registers them under those
        ' names.
        ds.Tables(0).TableName = "Member"
        ds.Tables.Add(OpenSql("Select top 1 * from SysCompanyProfile"))
        ds.Tables(1).TableName = "SysCompanyProfile"
        Dim rpt As New Stimulsoft.Report.StiReport
        rpt.Load(Application.StartupPath & "\Report\InCardActivationSlip.mrt")
        rpt.RegData(ds)
        ' Render(False) builds the pages without a progress window, and Print(False) prints
        ' without showing a print dialog.
        rpt.Render(False)
        rpt.Print(False)
    End Sub

    ''' <summary>Shows whether the terminal can reach the network, so InCard runs online.</summary>
    Private Sub tmInternet_Tick(sender As Object, e As EventArgs) Handles tmInternet.Tick
        ' Network.IsAvailable only tells whether any network connection is up. It does not tell
        ' whether the InCard server answers.
        If My.Computer.Network.IsAvailable Then
            lblInCardMode.Text = "Online"
            lblInCardMode.ForeColor = Color.Green
        Else
            lblInCardMode.Text = "Offline"
            lblInCardMode.ForeColor = Color.Red
        End If
    End Sub

    ''' <summary>Blinks the stamp button while the member has stamps to redeem.</summary>
    Private Sub StampTimer_Tick(sender As Object, e As EventArgs) Handles StampTimer.Tick
        ' Each tick swaps red and black; any other colour turns red on the next tick.
        btnStampRedeem.Appearance.ForeColor = If(btnStampRedeem.Appearance.ForeColor = Color.Red, Color.Black, Color.Red)
    End Sub

    ''' <summary>Blinks the voucher button while the member has vouchers.</summary>
    Private Sub TimerVoucher_Tick(sender As Object, e As EventArgs) Handles TimerVoucher.Tick
        ' Val takes the leading number of the button text. For example, "3" keeps it blinking,
        ' while "0" or text with no number stops the toggling at its current colour.
        If Val(btnVoucher.Text) > 0 Then btnVoucher.Appearance.ForeColor = If(btnVoucher.Appearance.ForeColor = Color.Red, Color.Black, Color.Red)
    End Sub

    ''' <summary>Takes the member off the screen and off the bill.</summary>
    Public Sub ClearCardInfo()
        ' Only these labels are blanked; the mode label and the voucher button text keep their
        ' values.
        For Each c As Control In New Control() {lblCardNo, lblName, lblSalutation, lblLastName, lblIDNO, lblExpiryDate, lblRemark, lblPackage, lblRegisteredOutlet}
            c.Text = ""
        Next
        ' Once the member table is empty, btnFullInfo and btnActivationSlip find no rows and do
        ' nothing.
        dsMember.Tables(0).Clear()
        Dim row As DataRow = CType(frmMain.BSAccsm.Current, DataRowView).Row
        ' The card is also cleared from the bill row and from NewSmartInCard, so later steps see
        ' no member.
        row("InCardNo") = ""
        row("InCardName") = ""
        frmMain.NewSmartInCard.CardNo = ""
        ' This re-enables the card box that a successful search disabled.
        txtCardNo.Enabled = True
        txtCardNo.Text = ""
        btnChangeCardNo.Visible = False
        btnFullInfo.Visible = False
        btnStampRedeem.Visible = False
        fpnlVerifyStatus.Visible = False
    End Sub

    ''' <summary>
    ''' Offline: finds the member in the local AcCard by card no, mobile no or name, as the search
    ''' type says.
    ''' </summary>
    Private Sub SearchLocalMember()
        ' A local search always marks the mode as Offline, until the next tmInternet tick sets it
        ' again.
        lblInCardMode.Text = "Offline"
        lblInCardMode.ForeColor = Color.Red
        ' When a member is already shown, that member's code is searched again instead of the
        ' typed text.
        Dim sKey As String = If(lblName.Text <> "", lblCardNo.Text, txtCardNo.Text)
        ' Only cards with IsINCard 'Y' are searched. Search type -1 matches Code, 0 matches
        ' HandPhone, and any other index matches Name with LIKE.
        Dim cmd As New SmartPOSCommand("Select top 1 * from AcCard where IsNull(IsINCard,'') = 'Y' and " & If(cboSearchType.SelectedIndex = -1, "Code = @Key#s", If(cboSearchType.SelectedIndex = 0, "HandPhone = @Key#s", "Name like @Key#s")))
        ' Index 1 wraps the key in wildcards, so "Tan" becomes "%Tan%"; the other types pass the
        ' key as typed.
        cmd.SetParameter("Key", If(cboSearchType.SelectedIndex = 1, "%" & sKey & "%", sKey), True)
        Dim dt As DataTable = OpenSql(cmd.GenerateScript(cmd.SQL))
        ' When nothing is found, the form and the bill are left as they were.
        If dt.Rows.Count = 0 Then
            ShowWaitDialog("Member Not Found.", True, "")
            Exit Sub
        End If
        Dim r As DataRow = dt.Rows(0)
        ' The card box stays locked on the found member until ClearCardInfo re-enables it.
        txtCardNo.Enabled = False
        lblCardNo.Text = r("Code").ToString
        lblName.Text = r("Name").ToString
        lblSalutation.Text = r("Salutation").ToString
        lblLastName.Text = r("LastName").ToString
        ' lblIDNO is filled from the HandPhone column.
        lblIDNO.Text = r("HandPhone").ToString
        ' A null ExpireDate shows blank; any other date is shown as dd/MM/yyyy.
        lblExpiryDate.Text = If(IsDBNull(r("ExpireDate")), "", CDate(r("ExpireDate")).ToString("dd/MM/yyyy"))
        ' The card type and CardGroup are kept in the _Offline fields, because no online reply
        ' supplies them here.
        INCardCardType_Offline = r("InCardCardType").ToString
        INCardAcINCardPackageID_Offline = r("CardGroup").ToString
        Dim row As DataRow = CType(frmMain.BSAccsm.Current, DataRowView).Row
        ' The member is written onto the bill, with the name made of first name and last name
        ' joined by a space.
        row("InCardNo") = lblCardNo.Text
        row("InCardName") = lblName.Text & " " & lblLastName.Text
        frmMain.SetMember(lblCardNo.Text)
        frmMain.NewSmartInCard.CardNo = lblCardNo.Text
        btnChangeCardNo.Visible = True
    End Sub

    ''' <summary>An unverified member may not redeem points, stamps or vouchers.</summary>
    Private Sub DisableButtons(ByVal bVerified As Boolean)
        ' One verified flag enables or disables all three redemption buttons together.
        btnIncardPointRedemption.Enabled = bVerified
        btnStampRedeem.Enabled = bVerified
        btnVoucher.Enabled = bVerified
    End Sub

    ''' <summary>How many bills this card has had on this terminal today.</summary>
    Private Function ChkIsExceedTranLimit(ByVal sCardNo As String) As Integer
        ' Only bills with Status 'C' are counted, and only for this card, this terminal and
        ' today's date.
        Dim cmd As New SmartPOSCommand("Select Count(*) as Cnt from AcCSM where InCardNo = @CardNo#s and Terminal = @Terminal#s and DocumentDate = @Today#t and Status = 'C'")
        cmd.SetParameter("CardNo", sCardNo, True)
        cmd.SetParameter("Terminal", sTerminal, True)
        cmd.SetParameter("Today", Today)
        ' Count(*) always returns one row, so Rows(0) exists even when there are no bills and the
        ' result is 0.
        Return CInt(OpenSql(cmd.GenerateScript(cmd.SQL)).Rows(0)("Cnt"))
    End Function

    ''' <summary>A staff purchase stops counting as one once the month's limit is used up.</summary>
    Private Sub CheckStaffPurchaseLimit()
        Dim row As DataRow = CType(frmMain.BSAccsm.Current, DataRowView).Row
        ' Only bills flagged as staff purchases are checked.
        If row("IsStaffPurchase").ToString <> "Y" Then Exit Sub
        ' A limit of 0 or less means there is no limit. Example: with a limit of 500, an amount of
        ' 500 counts as reached.
        If frmMain.NewSmartInCard.MAPPurchaseLimit > 0 And frmMain.NewSmartInCard.MAPAmount >= frmMain.NewSmartInCard.MAPPurchaseLimit Then
            ShowWaitDialog("Staff Purchase Limit " & FormatNumber(frmMain.NewSmartInCard.MAPPurchaseLimit, 2) & " Reached.", True, "")
            ' The bill is kept, but it no longer counts as a staff purchase.
            row("IsStaffPurchase") = "N"
        End If
    End Sub
End Class
