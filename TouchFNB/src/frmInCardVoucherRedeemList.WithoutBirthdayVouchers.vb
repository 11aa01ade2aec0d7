' Shows a member card's vouchers and coupons from the card service in three grids (available,
' used, expired) and applies the cashier's selection to the current bill. Loading logs in when the
' shared session in frmMain.NewSmartInCard has no session code, calls CheckBalance, and sets the
' pin state in sInCardPassword and btnRetype from the reply. Applying verifies each selected entry
' through IncardVerifyVoucher. Plain vouchers then become payment lines in frmPayment's
' AcCSMPayment table, and coupons go to DoCoupon, which spreads a discount over eligible AcCSD
' lines and records Z007 rows in AcCSDPromotionType. Every step reads the bill from
' frmMain.BSAccsm.Current, so a bill must be current before the form is used.
Imports Newtonsoft.Json
Public Class frmInCardVoucherRedeemList
    Dim ctrCurr As Control
    Dim dBillBalance As Decimal
    ''' <summary>
    ''' Pin sent with the card calls. An empty value means the list is masked, and btnApply_Click
    ''' refuses to redeem while it is empty. LoadVoucherTables clears or sets it from the
    ''' CheckBalance reply, and it is copied to frmPayment when anything is applied.
    ''' </summary>
    Public sInCardPassword As String = ""
    Public InCardPass As frmInCardPassword
    ''' <summary>
    ''' Card number passed to CheckBalance. It must be set before the form loads, because Load
    ''' fetches the list at once.
    ''' </summary>
    Public IncardNo As String
    Dim InCardPasswordForm As frmInCardPassword
    ''' <summary>
    ''' Set only by ShowOnly. On load it hides the apply and retype buttons, and in
    ''' LoadVoucherTables it keeps the pin-failure message from showing.
    ''' </summary>
    Dim bShowOnly As Boolean = False
    ''' <summary>
    ''' When True, entries whose Type is VOUCHER are left out of the available grid, so only the
    ''' other types can be selected and applied.
    ''' </summary>
    Public bIsMainScreenCoupon As Boolean = False

    ''' <summary>
    ''' Applies the custom colors only when the system theme is something other than "Default".
    ''' </summary>
    Public Sub New()
        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        If DefaultSetting.sSysTheme <> "Default" Then
            LoadCustomTheme()
        End If
    End Sub
    ''' <summary>
    ''' Recolors the top panel and the apply button from ThemeLibrary. New calls it after
    ''' InitializeComponent, so the designer colors are overwritten.
    ''' </summary>
    Public Sub LoadCustomTheme()
        Panel3.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.TopMainPanel)
        btnApply.Appearance.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.ActionButton)
    End Sub
    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Me.Dispose()
    End Sub
    Public Sub ShowReDeem()
        FuncLib.ShowDialogWithSplash(frmInCardVoucherRedeem, Me)
    End Sub
    ''' <summary>
    ''' Sets the flag on this instance and then shows frmIncardCustomer. The flag only takes effect
    ''' when this form's Load runs later.
    ''' </summary>
    Public Sub ShowOnly()
        bShowOnly = True
        FuncLib.ShowDialogWithSplash(frmIncardCustomer, Me)

    End Sub
    ''' <summary>
    ''' Reset to True on every load. LoadVoucherTables sets it to False only through its final pin
    ''' branch, and it decides which of the "0" pin branches runs.
    ''' </summary>
    Public ViewOnly As Boolean = False
    ''' <summary>
    ''' Fills the grids first and then hides the buttons in show-only mode. Because this runs after
    ''' LoadVoucherTables, the hide wins even if a masked reply made btnRetype visible.
    ''' </summary>
    Private Sub frmIncardRedeem_Load(sender As Object, e As EventArgs) Handles Me.Load
        ViewOnly = True
        Dim rowProgram As DataRow = CType(frmMain.BSAccsm.Current, DataRowView).Row
        LoadVoucherTables()
        If bShowOnly Then
            btnApply.Visible = False
            btnRetype.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Fetches the card's lists from the service and rebinds all three grids. It runs on load and
    ''' again after a pin retype. Any failure leaves the grids bound to whatever they held before.
    ''' </summary>
    Private Sub LoadVoucherTables()
        Try
            Dim incard As New SmartIncardManager
            Dim SI As New SmartIncard
            ' Logs in only when there is no session code. The second check below catches a login
            ' that still failed and reports a connection failure.
            If frmMain.NewSmartInCard.SesCode = "" Then
                incard.DoLogin(frmMain.NewSmartInCard)
            End If
            If frmMain.NewSmartInCard.SesCode = "" Then
                FuncLib.ShowWaitDialog("Not Able to connect to the server, Voucher/Coupon List Loading Failed.", True, "")
            Else
                ' An empty reply is treated as a connection failure by the final Else of this
                ' block.
                Dim sBalance = incard.CheckBalance(Me.IncardNo, Me.sInCardPassword, "2", 0)
                If sBalance <> "" Then
                    ' The untyped parse lets Status and CardPinVerified be read by key through
                    ' late binding before the typed parse below.
                    Dim jsonResult = JsonConvert.DeserializeObject(sBalance)
                    ' Only the BALANCE and COMPLETE statuses fill the grids. Any other status is
                    ' handed to frmIncardProcess for display.
                    If jsonResult("Status") = "BALANCE" Or jsonResult("Status") = "COMPLETE" Then
                        ' Pin cases. "0" while ViewOnly is True quietly masks the list and offers
                        ' retype. "0" in normal mode also shows the failure message. "1" with no
                        ' pin typed means the service verified the card without one. Anything
                        ' else, for example "1" with a typed pin, or "0" in show-only mode after
                        ' ViewOnly was cleared, falls to the last branch, which forwards the
                        ' current pin.
                        If jsonResult("CardPinVerified") = "0" And ViewOnly Then
                            sInCardPassword = ""
                            btnRetype.Visible = True
                        ElseIf jsonResult("CardPinVerified") = "0" And bShowOnly = False Then
                            FuncLib.ShowWaitDialog("Pin verification Failed, Masked Voucher will be display.", True, "")
                            sInCardPassword = ""
                            btnRetype.Visible = True
                        ElseIf jsonResult("CardPinVerified") = "1" And sInCardPassword = "" Then
                            btnRetype.Visible = False
                            ' A fixed non-empty value is stored here so the empty-pin guard in
                            ' btnApply_Click lets redemption go ahead. The same value is passed on
                            ' to frmPayment.
                            sInCardPassword = "123456"
                            frmPayment.sInCardPassword = sInCardPassword
                            frmPayment.tmIncardPassword.Enabled = True
                        Else
                            ' Clearing ViewOnly means the next reload after a retype takes the
                            ' second "0" branch, which shows the message, instead of the quiet
                            ' one.
                            ViewOnly = False
                            btnRetype.Visible = False
                            frmPayment.sInCardPassword = sInCardPassword
                            frmPayment.tmIncardPassword.Enabled = True
                        End If

                        ' The same reply is parsed a second time into the typed
                        ' INCardCheckBalance, so the three voucher lists can be read as objects.
                        Dim All As SmartIncardManager.INCardCheckBalance = JsonConvert.DeserializeObject(Of SmartIncardManager.INCardCheckBalance)(sBalance)
                        Dim vou = All.voucher
                        Dim dtCampaignFree As DataTable

                        Dim dtCampaignFree2 As DataTable
                        Dim dtCampaignFree3 As DataTable
                        ' All three tables share the IncardVoucherListDataTable schema. Only the
                        ' used list fills InvoiceNo and TerminalID.
                        dtCampaignFree = New LookUpDataSet.IncardVoucherListDataTable
                        dtCampaignFree2 = New LookUpDataSet.IncardVoucherListDataTable
                        dtCampaignFree3 = New LookUpDataSet.IncardVoucherListDataTable
                        dtCampaignFree.Clear()
                        For Each x In vou.voucher
                            ' With bIsMainScreenCoupon set, VOUCHER entries are skipped before any
                            ' row is created, so they never reach the available grid and can't be
                            ' selected.
                            If bIsMainScreenCoupon And x.Type.ToString = "VOUCHER" Then
                                Continue For
                            End If
                            Dim newRow_CampaignFree As DataRow
                            newRow_CampaignFree = dtCampaignFree.NewRow
                            newRow_CampaignFree.BeginEdit()
                            newRow_CampaignFree.Item("VoucherNo") = x.VoucherNo
                            newRow_CampaignFree.Item("ValidDate") = x.ValidDate
                            newRow_CampaignFree.Item("ExpiryDate") = x.ExpiryDate
                            newRow_CampaignFree.Item("Type") = x.Type
                            newRow_CampaignFree.Item("Value") = x.Value
                            newRow_CampaignFree.Item("Unit") = x.Unit
                            newRow_CampaignFree.Item("MinSpdAmt") = x.MinSpdAmt
                            newRow_CampaignFree.Item("MaxDisAmt") = x.MaxDisAmt
                            newRow_CampaignFree.Item("Status") = x.Status
                            newRow_CampaignFree.Item("RewardTitle") = x.RewardTitle
                            ' A value of 1 shows "Yes". Any other value, including 0, shows "Not
                            ' Applicable".
                            If x.ThisOutletRedeemable = 1 Then
                                newRow_CampaignFree.Item("ThisOutletRedeemable") = "Yes"
                            Else
                                newRow_CampaignFree.Item("ThisOutletRedeemable") = "Not Applicable"
                            End If
                            newRow_CampaignFree.EndEdit()
                            dtCampaignFree.Rows.Add(newRow_CampaignFree)
                        Next
                        ' A fresh table is bound on each load, so reloading after a retype
                        ' replaces the rows instead of appending to them.
                        gcAvailable.DataSource = dtCampaignFree

                        dtCampaignFree2.Clear()

                        ' Used entries, with the invoice and terminal where each was redeemed.
                        For Each y In vou.voucher_complete
                            Dim newRow_CampaignFree2 = dtCampaignFree2.NewRow
                            newRow_CampaignFree2.BeginEdit()
                            newRow_CampaignFree2.Item("VoucherNo") = y.VoucherNo
                            newRow_CampaignFree2.Item("ValidDate") = y.ValidDate
                            newRow_CampaignFree2.Item("ExpiryDate") = y.ExpiryDate
                            newRow_CampaignFree2.Item("Type") = y.Type
                            newRow_CampaignFree2.Item("Value") = y.Value
                            newRow_CampaignFree2.Item("Unit") = y.Unit
                            newRow_CampaignFree2.Item("MinSpdAmt") = y.MinSpdAmt
                            newRow_CampaignFree2.Item("MaxDisAmt") = y.MaxDisAmt
                            newRow_CampaignFree2.Item("Status") = y.Status
                            newRow_CampaignFree2.Item("InvoiceNo") = y.InvoiceNo
                            newRow_CampaignFree2.Item("TerminalID") = y.TerminalID
                            newRow_CampaignFree2.Item("RewardTitle") = y.RewardTitle
                            newRow_CampaignFree2.EndEdit()
                            dtCampaignFree2.Rows.Add(newRow_CampaignFree2)
                        Next
                        gcUsed.DataSource = dtCampaignFree2

                        dtCampaignFree3.Clear()
                        ' Expired entries, shown for reference only.
                        For Each y In vou.voucher_expired
                            Dim newRow_CampaignFree3 = dtCampaignFree3.NewRow
                            newRow_CampaignFree3.BeginEdit()
                            newRow_CampaignFree3.Item("VoucherNo") = y.VoucherNo
                            newRow_CampaignFree3.Item("ValidDate") = y.ValidDate
                            newRow_CampaignFree3.Item("ExpiryDate") = y.ExpiryDate
                            newRow_CampaignFree3.Item("Type") = y.Type
                            newRow_CampaignFree3.Item("Value") = y.Value
                            newRow_CampaignFree3.Item("Unit") = y.Unit
                            newRow_CampaignFree3.Item("MinSpdAmt") = y.MinSpdAmt
                            newRow_CampaignFree3.Item("MaxDisAmt") = y.MaxDisAmt
                            newRow_CampaignFree3.Item("Status") = y.Status
                            newRow_CampaignFree3.Item("RewardTitle") = y.RewardTitle
                            newRow_CampaignFree3.EndEdit()
                            dtCampaignFree3.Rows.Add(newRow_CampaignFree3)
                        Next
                        gcExpired.DataSource = dtCampaignFree3
                    Else
                        ' DoEvents lets frmIncardProcess paint the service reply before control
                        ' returns to the caller.
                        frmIncardProcess.Show()
                        frmIncardProcess.lblfunction.Text = "Retrieve Voucher/Coupon List"
                        frmIncardProcess.ProcessJsonResult(sBalance)
                        System.Windows.Forms.Application.DoEvents()
                    End If


                Else
                    FuncLib.ShowWaitDialog("Not Able to connect to the server, Voucher/Coupon List Loading Failed.", True, "")
                End If


            End If

        Catch ex As Exception
            ' Any exception, including a reply that can't be parsed, is shown as a plain message
            ' box, and the grids keep their previous data.
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub frmInCardRedeem_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode
            Case Keys.Back

            ' Escape disposes the form the same way the close button does. The Back and Enter
            ' cases have no action.
            Case Keys.Escape
                Me.Dispose()
            Case Keys.Enter
                If ModifierKeys = Keys.Control Then

                Else

                End If
        End Select

    End Sub

    Private Sub frmInCardRedeem_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed

        ' Disposes the default frmInCardPassword instance only when the link-screen setting is
        ' "Y". btnRetype_Click uses its own instance in InCardPasswordForm instead.
        If DefaultSetting.sIsLinkScreenDisplay = "Y" Then
            frmInCardPassword.Dispose()
        End If

    End Sub

    ''' <summary>
    ''' Verifies one voucher number with the card service against an amount built from the current
    ''' bill, and returns the parsed JSON reply. It returns Nothing when no session could be opened
    ''' or the call throws, and btnApply_Click indexes the result directly.
    ''' </summary>
    Private Function IncardVerifyVoucher(voucherno As String) As Object
        Dim dr As Object

        Try
            Dim incard As New SmartIncardManager
            Dim SI As New SmartIncard
            Dim sRet As String

            Dim rowProgram As DataRow = CType(frmMain.BSAccsm.Current, DataRowView).Row
            ' The last ARCSH document number for this terminal is sent as the receipt reference of
            ' the verification.
            Dim sRecptNo As String = FuncLib.GetLastDocNo(DefaultSetting.sTerminal, "ARCSH")

            If frmMain.NewSmartInCard.SesCode = "" Then
                incard.DoLogin(frmMain.NewSmartInCard)
            End If


            If frmMain.NewSmartInCard.SesCode <> "" Then
                ' The bill row's InCardNo is written into the shared session object, so
                ' verification runs against the card on the bill rather than the IncardNo field.
                frmMain.NewSmartInCard.CardNo = rowProgram.Item("InCardNo")

                ' Adds up the DiscountValue of every Z007 and Z007Auto row already on the bill.
                ' This sum goes into the amount sent for verification.
                Dim drZ007() As DataRow = frmMain.FNBDataSet.AcCSDPromotionType.Select("AcPromotionSettingID='Z007'")
                Dim dValue As Decimal = 0.0
                For Each drUpdateZ007 As DataRow In drZ007
                    dValue += CDec(drUpdateZ007.Item("DiscountValue"))
                Next

                Dim drZ007Auto() As DataRow = frmMain.FNBDataSet.AcCSDPromotionType.Select("AcPromotionSettingID='Z007Auto'")

                For Each drUpdateZ007 As DataRow In drZ007Auto
                    dValue += CDec(drUpdateZ007.Item("DiscountValue"))
                Next

                Dim dDues As Decimal = 0


                If (frmMain.FNBDataSet.AcCSD.Rows.Count > 0) Then
                    ' Compute returns DBNull when no line has a negative total. Its ToString is
                    ' then empty, so dDues stays 0. For example, lines of -3 and -2 give a sum of
                    ' -5, so dDues is 5.
                    Dim negativeItemTotal As Object = frmMain.FNBDataSet.AcCSD.Compute("Sum(ItemTotal)", "ItemTotal<0")
                    If negativeItemTotal.ToString <> String.Empty Then
                        dDues = CDec(negativeItemTotal) * -1
                    End If
                End If


                ' The amount is NetAmount + CentBalance + discounts + dDues. For example,
                ' NetAmount 90, CentBalance 0.02, Z007 rows totalling 10 and dDues 5 send 105.02.
                sRet = incard.VerifyVoucher(frmMain.NewSmartInCard, voucherno, sRecptNo, CDec(rowProgram.Item("NetAmount")) + CDec(rowProgram.Item("CentBalance")) + dValue + dDues)
                dr = JsonConvert.DeserializeObject(sRet)
            End If

        Catch ex As Exception
            ' Failures are reported through FuncLib.CatchError with code 99004, and dr is returned
            ' unassigned.
            FuncLib.CatchError(99004, "Voucher Verify Process Error", ex.Message)
        End Try

        Return dr
    End Function

    ''' <summary>
    ''' Works in two passes. The first pass checks every selected voucher with the card service and
    ''' collects failures. The second pass writes payments or coupon discounts, and it runs only
    ''' when nothing failed, so a failed check leaves the bill untouched. The batch limit and a
    ''' repeated serial coupon are checked in the first pass too, so neither leaves a selection half
    ''' applied.
    ''' </summary>
    Private Sub btnApply_Click(sender As Object, e As EventArgs) Handles btnApply.Click
        'ApplyVoucher
        Dim Totaldiscounts As Decimal = 0
        Dim voucherno As String
        Dim rowProgram As DataRow = CType(frmMain.BSAccsm.Current, DataRowView).Row
        ' An empty pin means LoadVoucherTables masked the list. The cashier must use retype before
        ' anything can be redeemed.
        If sInCardPassword = "" Then
            FuncLib.ShowWaitDialog("Masked Voucher Cannot be Redeem, Please Retry with User Pin.", True, "")
            Exit Sub
        End If

        If gvAvailable.SelectedRowsCount = 0 Then
            FuncLib.ShowWaitDialog("Please Select Voucher To Apply.", True, "")
            Exit Sub
        End If

        Dim selectedRowHandles() As Integer = gvAvailable.GetSelectedRows()
        Try

            ' Holds one verification reply per selected row, in selection order. The index i
            ' advances for every selection, failed ones included, and the second pass walks the
            ' whole array.
            Dim dVal() As Object = New Object(gvAvailable.SelectedRowsCount - 1) {}
            Dim i As Integer = 0
            Dim sNotSuff As New ArrayList
            Dim TotalAmt As Decimal = 0
            For Each selectedRowHandle As Integer In selectedRowHandles
                voucherno = gvAvailable.GetRowCellValue(selectedRowHandle, "VoucherNo").ToString
                Dim sTmpVoucherNo As String = voucherno
                If frmPayment.FNBDataSet.AcCSMPayment.Count > 0 Then
                    ' Refuses when a SERIAL payment line on the bill already carries this number
                    ' in CardNo.
                    If frmPayment.FNBDataSet.AcCSMPayment.Select("CardNo =" + FuncLib.stQuotedStr(sTmpVoucherNo) + "and VType = 'SERIAL'").Length > 0 Then
                        FuncLib.ShowWaitDialog(sTmpVoucherNo + " is repeated, Please try again.", True, "")
                        Exit Sub
                    End If
                End If

                ' Each selection is verified against the whole bill amount. The amount is not
                ' reduced by selections made earlier in this batch.
                dVal(i) = IncardVerifyVoucher(voucherno)

                If dVal(i)("Status") = "BALANCE" Or dVal(i)("Status") = "COMPLETE" Then
                    If dVal(i)("voucherType").ToString = "COUPON" Then
                        ' A serial coupon already on the bill is refused before anything is applied.
                        If dVal(i)("VType").ToString = "SERIAL" AndAlso frmMain.FNBDataSet.AcCSDPromotionType.Select("AcPromotionSettingID='Z007' And PromotionPlanID='" + dVal(i)("BonusBuyNumber").ToString.Replace("'", "''") + "' And PromotionBatchID='" + dVal(i)("voucherNo").ToString.Replace("'", "''") + "'").Length > 0 Then
                            FuncLib.ShowWaitDialog("Cannot Redeem Same Coupon Number.", True, "")
                            Exit Sub
                        End If
                        ' Coupons are held to their minimum spend against the same amount
                        ' IncardVerifyVoucher builds, less CentBalance changes. It is recomputed
                        ' for each coupon, so it reflects the discount rows on the bill before
                        ' this batch.
                        Dim dz007perset As Decimal = 0.0
                        Dim drZ007() As DataRow = frmMain.FNBDataSet.AcCSDPromotionType.Select("AcPromotionSettingID='Z007'")
                        For Each drUpdateZ007 As DataRow In drZ007
                            If drUpdateZ007.RowState <> DataRowState.Deleted Then
                                dz007perset += CDec(drUpdateZ007.Item("DiscountValue"))
                            End If

                        Next

                        Dim drZ007Auto() As DataRow = frmMain.FNBDataSet.AcCSDPromotionType.Select("AcPromotionSettingID='Z007Auto'")

                        For Each drUpdateZ007 As DataRow In drZ007Auto
                            If drUpdateZ007.RowState <> DataRowState.Deleted Then
                                dz007perset += CDec(drUpdateZ007.Item("DiscountValue"))
                            End If

                        Next

                        Dim dDues As Decimal = 0


                        If (frmMain.FNBDataSet.AcCSD.Rows.Count > 0) Then
                            Dim negativeItemTotal As Object = frmMain.FNBDataSet.AcCSD.Compute("Sum(ItemTotal)", "ItemTotal<0")
                            If negativeItemTotal.ToString <> String.Empty Then
                                dDues = CDec(negativeItemTotal) * -1
                            End If
                        End If


                        ' Example: minSpendAmount 100 against NetAmount 80, CentBalance 0, Z007
                        ' rows of 15 and dDues 0 gives 95, which is less than 100, so the coupon
                        ' goes to the failure list.
                        If dVal(i)("minSpendAmount") > rowProgram("NetAmount") + rowProgram("CentBalance") + dz007perset + dDues Then
                            sNotSuff.Add(voucherno)
                        End If

                    Else
                        ' Plain vouchers are compared against NetAmount + CentBalance only, with
                        ' no discount add-back.
                        If dVal(i)("minSpendAmount") > rowProgram("NetAmount") + rowProgram("CentBalance") Then
                            sNotSuff.Add(voucherno)
                        End If

                        ' The per-transaction batch limit is checked here too, counting existing
                        ' payment lines and earlier selections, so nothing is applied when exceeded.
                        If CInt(dVal(i)("RedeemLimitPerTrx")) <> 0 Then
                            ' Example: a limit of 2, with one existing payment line in the same
                            ' BatchID and one earlier verified voucher in this selection from that
                            ' batch, gives BatchNum 2. That meets the limit, so the method stops
                            ' before anything is applied.
                            Dim BatchNum As Integer = 0
                            For Each rowCPayment As DataRow In frmPayment.FNBDataSet.AcCSMPayment.Rows
                                If rowCPayment.Item("BatchID").ToString() = dVal(i)("BatchID").ToString() Then
                                    BatchNum = BatchNum + 1
                                End If
                            Next
                            ' Earlier selections count only if they verified and are not coupons,
                            ' which matches the entries that would become payment lines in the
                            ' second pass.
                            For j As Integer = 0 To i - 1
                                If (dVal(j)("Status") = "BALANCE" Or dVal(j)("Status") = "COMPLETE") AndAlso dVal(j)("voucherType").ToString() <> "COUPON" AndAlso dVal(j)("BatchID").ToString() = dVal(i)("BatchID").ToString() Then
                                    BatchNum = BatchNum + 1
                                End If
                            Next
                            If BatchNum >= CInt(dVal(i)("RedeemLimitPerTrx")) Then
                                FuncLib.ShowWaitDialog("Redeemed Voucher Exceeded Max Redemption Limit.", True, "")
                                Exit Sub
                            End If
                        End If
                    End If


                Else
                    ' Failed verifications are listed with the service's statusMsg after the
                    ' voucher number.
                    sNotSuff.Add(voucherno + " - " & dVal(i)("statusMsg"))
                End If

                ' Estimates each selection's value for the over-value prompt. The unit "RM" means
                ' voucherValue is a fixed amount. Otherwise it is a percentage of NetAmount,
                ' rounded to 2 places and capped at maxDisAmount. For example, 10 percent of 85.50
                ' is 8.55, and with maxDisAmount 5 the estimate becomes 5.
                If dVal(i)("voucherUnit") = "RM" Then
                    Totaldiscounts = dVal(i)("voucherValue")

                Else
                    If FuncLib.stRound(dVal(i)("voucherValue") * rowProgram("NetAmount") / 100, 2) > dVal(i)("maxDisAmount") Then
                        Totaldiscounts = dVal(i)("maxDisAmount")
                    Else
                        Totaldiscounts = FuncLib.stRound(FuncLib.stRoundCent((Convert.ToDecimal(dVal(i)("voucherValue") * rowProgram("NetAmount")) / 100).ToString("F")), 2)
                    End If
                End If
                TotalAmt = TotalAmt + Totaldiscounts
                i = i + 1


            Next
            ' Declining the prompt leaves the bill untouched, because nothing has been written
            ' yet.
            If TotalAmt > rowProgram("NetAmount") Then
                Dim rst As DialogResult = FuncLib.ShowConfirmDialog("Total purchase value is less than total voucher value, Continue?")
                If rst <> DialogResult.Yes Then
                    Exit Sub
                End If
            End If
            ' Every failure is listed, one per line, in frmIncardProcess under the status FAILED,
            ' and the method returns before the second pass.
            If sNotSuff.Count > 0 Then
                Dim sTextNoSuff As String = ""
                frmIncardProcess.Show()
                frmIncardProcess.lblfunction.Text = "Redeem Voucher"
                frmIncardProcess.lblStatus.Text = "FAILED"
                frmIncardProcess.lblStatus.ForeColor = Color.Red
                For Each s As String In sNotSuff
                    If sTextNoSuff = "" Then
                        sTextNoSuff = s.ToString
                    Else
                        sTextNoSuff = sTextNoSuff & vbNewLine & s.ToString
                    End If

                Next
                frmIncardProcess.rtbMessage.Text = sTextNoSuff
                Exit Sub

            End If


            For Each vou In dVal

                ' Payment lines added in earlier iterations of this loop are already in
                ' AcCSMPayment, so the count includes them.
                Dim AppliedNum As Integer = 0
                For Each rowCPayment As DataRow In frmPayment.FNBDataSet.AcCSMPayment.Rows
                    If rowCPayment.Item("BatchID").ToString() = vou("BatchID").ToString() Then
                        AppliedNum = AppliedNum + 1
                    End If
                Next
                ' These re-checks see rows added by earlier iterations of this same loop. That
                ' includes Z007 rows DoCoupon wrote for a coupon selected before this one.
                If vou("voucherType").ToString() = "COUPON" Then
                    If vou("VType").ToString = "SERIAL" Then
                        If frmMain.FNBDataSet.AcCSDPromotionType.Count > 0 Then

                            If frmMain.FNBDataSet.AcCSDPromotionType.Select("AcPromotionSettingID='Z007' And PromotionPlanID='" + vou("BonusBuyNumber").ToString.Replace("'", "''") + "' And PromotionBatchID='" + vou("voucherNo").ToString.Replace("'", "''").ToString + "'").Length > 0 Then
                                FuncLib.ShowWaitDialog("Cannot Redeem Same Coupon Number.", True, "")
                                Exit Sub
                            End If
                        End If
                    End If

                Else
                    If CInt(vou("RedeemLimitPerTrx")) <> 0 Then
                        If AppliedNum >= CInt(vou("RedeemLimitPerTrx")) Then
                            FuncLib.ShowWaitDialog("Redeemed Voucher Exceeded Max Redemption Limit.", True, "")
                            Exit Sub
                        End If
                    End If
                End If



                ' Coupons become bill discounts through DoCoupon. Every other type becomes a
                ' payment line.
                If vou("voucherType").ToString() = "COUPON" Then
                    DoCoupon(vou("BonusBuyNumber").ToString(), vou("voucherValue"), vou("voucherNo").ToString(), vou("AcStockID").ToString(), vou("AcStockUOMID").ToString(), vou("VType").ToString, vou("BatchID").ToString)
                Else

                    ' The payment code, description and type come from whichever payment method is
                    ' current in frmPayment.BsAcPayment. That selection decides how the voucher is
                    ' recorded.
                    Dim dtrowa As DataRow = frmPayment.FNBDataSet.AcCSMPayment.NewRow
                    dtrowa.BeginEdit()
                    Dim bsData As DataRow = CType(frmPayment.BsAcPayment.Current, DataRowView).Row
                    dtrowa.BeginEdit()
                    dtrowa("DocumentNo") = rowProgram.Item("DocumentNo").ToString
                    dtrowa("AcPaymentCode") = bsData.Item("AcPaymentCode").ToString
                    dtrowa("AcPaymentDesc") = bsData.Item("DisplayButtonText").ToString
                    dtrowa("PaymentType") = bsData.Item("PaymentType").ToString


                    ' Same amount rule as the estimate in the first pass. The only difference is
                    ' that a capped percentage tells the cashier the maximum.
                    If vou("voucherUnit") = "RM" Then
                        dtrowa("Amount") = vou("voucherValue")
                    Else
                        If FuncLib.stRound(vou("voucherValue") * rowProgram("NetAmount") / 100, 2) > vou("maxDisAmount") Then
                            FuncLib.ShowWaitDialog("Maximum Voucher Value is " & vou("maxDisAmount").ToString, True, "")
                            dtrowa("Amount") = vou("maxDisAmount")
                        Else
                            dtrowa("Amount") = FuncLib.stRound(FuncLib.stRoundCent(vou("voucherValue") * rowProgram("NetAmount") / 100), 2)
                        End If
                    End If

                    dtrowa("CreateBy") = frmLogin.sCashier
                    ' CardNo stores voucherCode, and the repeated-voucher check in the first pass
                    ' compares against this column.
                    dtrowa("CardNo") = vou("voucherCode")
                    ' CardName is filled only when this FuncLib check returns True. Otherwise the
                    ' column is left unset.
                    If FuncLib.IsXilnexSubmitActive() Then

                        dtrowa("CardName") = vou("XilnexVoucherNo").ToString
                    End If
                    dtrowa("AcStockIDVoucher") = vou("AcStockID").ToString
                    dtrowa("AcStockUOMIDVoucher") = vou("AcStockUOMID").ToString
                    dtrowa("PaymentInfoDesc") = vou("title").ToString
                    dtrowa("VType") = vou("VType").ToString
                    dtrowa("BatchID") = vou("BatchID").ToString
                    dtrowa("Terminal") = DefaultSetting.sTerminal
                    dtrowa.EndEdit()
                    frmPayment.FNBDataSet.AcCSMPayment.Rows.Add(dtrowa)
                    ' Moves the payment binding onto the new line before recalculating, then
                    ' passes the verify flag and the pin to frmPayment.
                    frmPayment.BSAcCSMPayment.Position = frmPayment.BSAcCSMPayment.Count - 1

                    frmPayment.CalAcCSMPaymentAmount()
                    frmPayment.bINCardVoucherVerify = True
                    frmPayment.sInCardPassword = sInCardPassword
                End If
            Next
            ' Reached only after every selection has been written.
            Me.Dispose()
        Catch ex As Exception
            FuncLib.CatchError(99004, "InCard Voucher Process Error", ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' A new password form is created on each retype. LoadVoucherTables runs after that call
    ''' returns, so the list reloads with whatever sInCardPassword holds at that point.
    ''' </summary>
    Private Sub btnRetype_Click(sender As Object, e As EventArgs) Handles btnRetype.Click
        InCardPasswordForm = New frmInCardPassword
        InCardPasswordForm.ShowIncardVocherPassword(Me)
        LoadVoucherTables()

    End Sub

    ''' <summary>
    ''' Applies one coupon as a bill discount. It loads the campaign settings and the exclusion
    ''' list, flags the eligible positive lines with Z007 = "Y", and checks the minimum spend and
    ''' remaining quota. It then writes the discount into each line's Z007FixDiscAmt, with one Z007
    ''' row per line in AcCSDPromotionType. On success it recalculates the bill and disposes this
    ''' form, before control returns to the loop in btnApply_Click.
    ''' </summary>
    Private Sub DoCoupon(BonusBuyNumber As String, VoucherValue As Decimal, VoucherNo As String, AcStockID As String, AcStockUOMID As String, Vtype As String, BatchID As String)
        Try


            Dim zPromotionPlanID As String
            Dim zNon As String = "N"
            Dim ApplyPromotion As Boolean = False
            Dim zQuotaLimit As Decimal = 0
            Dim zMinVal As Decimal = 0
            ' Used when no earlier redemption of this campaign is on the bill. Otherwise it is
            ' replaced by the next free number.
            Dim VoucherItemNo As String = "1"

            ' The first row holds the campaign settings. When the campaign is not store-wide, the
            ' rows also list the stock and UOM pairs that qualify.
            Dim cmd As New SmartPOSCommand("Exec pfPOSCarPromotionZ007CouponRedeem @BonusBuyNumber#s")
            cmd.SetParameter("BonusBuyNumber", BonusBuyNumber, True)
            Dim dt As DataTable = cmd.ExecuteDataTable

            ' Exclusion list for the campaign, by stock and UOM, brand, group or category. An
            ' empty result excludes nothing.
            Dim cmd2 As New SmartPOSCommand("SELECT a.BonusBuyNumber, b.AcStockID, b.AcStockUOMID, b.AcStockBrandID, b.AcStockGroupID, b.AcStockCategoryID FROM AcINCardVoucherPlanM a JOIN AcINCardVoucherPlanRedeemExcludeStockAs b ON a.AcINCardVoucherPlanMID = b.AcINCardVoucherPlanMID WHERE a.BonusBuyNumber=@BonusBuyNumber#s")
            cmd2.SetParameter("BonusBuyNumber", BonusBuyNumber, True)
            Dim dt2 As DataTable = cmd2.ExecuteDataTable

            If dt.Rows.Count = 0 Then
                FuncLib.ShowWaitDialog("Promotion campaign (" + BonusBuyNumber + ") not found.", True, "")
                Exit Sub
            Else
                ' "Y" makes every non-excluded positive line eligible. Any other value limits
                ' eligibility to the stock and UOM pairs in dt.
                If dt.Rows(0)("IsStoreWide").ToString = "Y" Then
                    ApplyPromotion = True
                Else
                    ApplyPromotion = False
                End If
                zPromotionPlanID = dt.Rows(0)("BonusBuyDescription").ToString
                zNon = dt.Rows(0)("IsNonCoExist").ToString
                zQuotaLimit = dt.Rows(0)("MaxLimit")
                zMinVal = dt.Rows(0)("MinValue")

                ' A coupon flagged as non-coexisting is refused when the bill already holds a Z007
                ' row of another campaign that carries the same flag.
                If zNon = "Y" Then

                    Dim drCoupon() As DataRow = frmMain.FNBDataSet.AcCSDPromotionType.Select("AcPromotionSettingID='Z007' And VoucherNonCoExists='Y' And PromotionPlanID<>'" + BonusBuyNumber.Replace("'", "''") + "'")
                    If drCoupon.Length > 0 Then
                        FuncLib.ShowWaitDialog("Current selected coupon cannot co exists with other coupon.", True, "")
                        Exit Sub
                    End If

                End If
            End If

            Dim dNetAmount As Decimal = 0
            Dim dNetFixAmount As Decimal = 0
            Dim DFreeItem As Boolean = False
            ' Every live line is reset to Z007 = "N" first, so the flags end up marking only the
            ' lines eligible for this coupon.
            For Each row As DataRow In frmMain.FNBDataSet.AcCSD.Rows
                If row.RowState <> DataRowState.Deleted Then
                    DFreeItem = False
                    row.BeginEdit()
                    row("Z007") = "N"

                    If CDec(row("ItemTotal")) > 0 Then
                        If dt2.Rows.Count > 0 Then
                            ' The brand, group and category are looked up per line, and only when
                            ' an exclusion list exists.
                            Dim cmd3 As New SmartPOSCommand("SELECT Brand, Grp,Category FROM AcStkAll WHERE Code = @AcStockID#s AND Uom = @AcStockUOMID#s")
                            cmd3.SetParameter("AcStockID", row("StockID").ToString, True)
                            cmd3.SetParameter("AcStockUOMID", row("UOM").ToString, True)
                            Dim dt3 As DataTable = cmd3.ExecuteDataTable

                            If dt3.Rows.Count > 0 Then
                                ' Exclusion is checked by exact stock and UOM, then brand, then
                                ' category, then group. Any single match excludes the line.
                                If dt2.Select("AcStockID = '" + row("StockID").ToString.Replace("'", "''") + "' And AcStockUOMID='" + row("UOM").ToString.Replace("'", "''") + "'").Length > 0 Then
                                    DFreeItem = True
                                ElseIf dt2.Select("AcStockBrandID='" + dt3.Rows(0)("Brand").ToString.Replace("'", "''") + "'").Length > 0 Then
                                    DFreeItem = True
                                ElseIf dt2.Select("AcStockCategoryID='" + dt3.Rows(0)("Category").ToString.Replace("'", "''") + "'").Length > 0 Then
                                    DFreeItem = True
                                ElseIf dt2.Select("AcStockGroupID='" + dt3.Rows(0)("Grp").ToString.Replace("'", "''") + "'").Length > 0 Then
                                    DFreeItem = True
                                End If
                            End If
                        End If
                        If DFreeItem = False Then


                            If ApplyPromotion Then
                                ' A line's eligible base is ItemTotal plus its Z007FixDiscAmt and
                                ' Z007AutoFixDiscAmt. For example, ItemTotal 40 with 5 and 0 gives
                                ' 45.
                                dNetAmount += CDec(row("ItemTotal")) + CDec(row("Z007FixDiscAmt")) + CDec(row("Z007AutoFixDiscAmt"))
                                row("Z007") = "Y"
                            Else

                                ' For campaigns that are not store-wide, a line qualifies only if
                                ' its StockID and UOM appear in dt.
                                Dim drStkUOM() As DataRow = dt.Select("AcStockID='" + row("StockID").ToString.Replace("'", "''") + "' And AcStockUOMID='" + row("UOM").ToString.Replace("'", "''") + "'")
                                If drStkUOM.Length > 0 Then
                                    dNetAmount += CDec(row("ItemTotal")) + CDec(row("Z007FixDiscAmt")) + CDec(row("Z007AutoFixDiscAmt"))
                                    row("Z007") = "Y"
                                End If
                            End If
                        End If
                    End If
                    row.EndEdit()
                End If
            Next

            ' No eligible line, or eligible lines summing to zero, stops here before any discount
            ' is written.
            If dNetAmount = 0 Then
                FuncLib.ShowWaitDialog("Minimum amount not met . Kindly check coupon's T&C ", True, "")
                Exit Sub
            End If

            'minimum spend amount 
            If dNetAmount < zMinVal Then
                FuncLib.ShowWaitDialog("Minimum amount not met . Kindly check coupon's T&C ", True, "")
                Exit Sub

            End If
            Dim dQuota As Decimal = 0
            ' The quota is how many times the eligible amount covers MinValue, capped at MaxLimit.
            ' Example: eligible 250, MinValue 100, MaxLimit 3 gives Floor(2.5) = 2. A MinValue of
            ' 0 means no minimum spend, so the quota is MaxLimit.
            If zMinVal > 0 Then
                dQuota = Math.Floor(dNetAmount / zMinVal)
            Else
                dQuota = zQuotaLimit
            End If

            If dQuota > zQuotaLimit Then
                dQuota = zQuotaLimit
            End If

            ' Earlier redemptions of this campaign on the bill use up the quota. Each distinct
            ' VoucherItemNo counts as one redemption, and refunded lines carrying any Z007 row
            ' give one back. Example: quota 2, one earlier redemption numbered "1", no refunds
            ' gives 2 - 1 = 1 left, and this redemption becomes "2".
            Using dvApplied As New DataView(frmMain.FNBDataSet.AcCSDPromotionType)
                dvApplied.RowFilter = "AcPromotionSettingID='Z007' And PromotionPlanID='" + BonusBuyNumber.Replace("'", "''") + "'"
                If dvApplied.Count > 0 Then
                    Dim dtVoucher As DataTable = dvApplied.ToTable(True, "PromotionPlanID", "VoucherItemNo")
                    Dim Refund As Decimal = 0
                    Dim dRefund() As DataRow = frmMain.FNBDataSet.AcCSD.Select("IsRefund='Y'")
                    If dRefund.Length > 0 Then
                        For Each row As DataRow In dRefund
                            ' A refunded line counts once if it carries any Z007 row, whatever the
                            ' campaign.
                            Dim drVou() As DataRow = frmMain.FNBDataSet.AcCSDPromotionType.Select("ItemNo='" + row("ItemNo").ToString + "' And AcPromotionSettingID='Z007'")
                            If drVou.Length > 0 Then
                                Refund += 1
                            End If
                        Next
                    End If


                    Dim maxItemNo As Decimal = 0
                    For Each row As DataRow In dtVoucher.Rows
                        If row.RowState <> DataRowState.Deleted Then
                            ' Rows without a VoucherItemNo are ignored when the next number is
                            ' picked.
                            If row("VoucherItemNo").ToString = String.Empty Then
                                Continue For
                            End If
                            ' maxItemNo ends one above the highest number seen, whatever the row
                            ' order. With "3" then "1" it becomes 4 and stays 4.
                            If CDec(row("VoucherItemNo").ToString) >= maxItemNo Then
                                maxItemNo = CDec(row("VoucherItemNo").ToString) + 1
                            End If

                        End If
                    Next

                    dQuota -= (dtVoucher.Rows.Count - Refund)
                    VoucherItemNo = maxItemNo.ToString
                End If
            End Using


            ' Reached when the quota was zero to begin with or earlier redemptions used it up.
            If dQuota <= 0 Then
                FuncLib.ShowWaitDialog("Redeemed Coupon Exceeded Max Redemption Limit.", True, "")
                Exit Sub
            End If

            Dim dApplied As Decimal = 0
            ' dDue is the part of a fixed-value coupon that has not yet been spread over lines.
            Dim dDue As Decimal = VoucherValue

            Dim drCSDItem() As DataRow = frmMain.FNBDataSet.AcCSD.Select("Z007='Y'")
            ' A percentage campaign discounts each eligible line by DiscountValue percent of its
            ' base, rounded half away from zero. VoucherValue is only recorded here. For example,
            ' a base of 45 at 10 percent adds 4.50.
            If dt.Rows(0)("DiscountType").ToString = "%" Then
                For Each row As DataRow In drCSDItem
                    If row.RowState <> DataRowState.Deleted Then
                        dNetFixAmount = CDec(row("ItemTotal")) + CDec(row("Z007FixDiscAmt")) + CDec(row("Z007AutoFixDiscAmt"))
                        row("Z007FixDiscAmt") += Math.Round(dNetFixAmount * CDec(dt.Rows(0)("DiscountValue")) / 100, 2, MidpointRounding.AwayFromZero)

                        Dim newRow As DataRow
                        newRow = frmMain.FNBDataSet.AcCSDPromotionType.NewRow()
                        newRow.Item("AcCSDPromotionTypeID") = System.Guid.NewGuid.ToString
                        newRow.Item("DocumentNo") = row("DocumentNo").ToString
                        newRow.Item("ItemNo") = row("ItemNo").ToString
                        newRow.Item("DiscountValue") = Math.Round(dNetFixAmount * CDec(dt.Rows(0)("DiscountValue")) / 100, 2, MidpointRounding.AwayFromZero)
                        newRow.Item("AcPromotionSettingID") = "Z007"
                        newRow.Item("PromotionPlanID") = BonusBuyNumber
                        newRow.Item("PromotionSchID") = zPromotionPlanID
                        newRow.Item("PromotionBatchID") = VoucherNo
                        newRow.Item("AcStockIDVoucher") = AcStockID
                        newRow.Item("AcStockUOMIDVoucher") = AcStockUOMID
                        newRow.Item("VoucherValue") = VoucherValue
                        newRow.Item("VoucherNonCoExists") = zNon
                        newRow.Item("VType") = Vtype
                        newRow.Item("BatchID") = BatchID
                        newRow.Item("VoucherRedeemAtSales") = "N"
                        newRow.Item("VoucherItemNo") = VoucherItemNo
                        frmMain.FNBDataSet.AcCSDPromotionType.Rows.Add(newRow)
                    End If
                Next
            Else
                ' A fixed value is shared in proportion to each line's base. For example,
                ' VoucherValue 10 over lines of 20 and 10 (total 30) gives 6.67, then 3.33, and
                ' dDue goes 10, 3.33, 0.
                For Each row As DataRow In drCSDItem
                    If dDue = 0 Then
                        Exit For
                    End If
                    If row.RowState <> DataRowState.Deleted Then
                        row.BeginEdit()
                        ' An empty or DBNull discount is set to 0 first, so the CDec calls below
                        ' can convert it.
                        If row("Z007FixDiscAmt").ToString = String.Empty Then
                            row("Z007FixDiscAmt") = 0
                        End If
                        dNetFixAmount = CDec(row("ItemTotal")) + CDec(row("Z007FixDiscAmt")) + CDec(row("Z007AutoFixDiscAmt"))
                        dApplied = Math.Round(VoucherValue / dNetAmount * dNetFixAmount, 2, MidpointRounding.AwayFromZero)

                        ' The last lines may get less than their proportional share, so the total
                        ' applied never exceeds VoucherValue.
                        If dDue < dApplied Then
                            dApplied = dDue
                        End If

                        If dApplied > 0 Then
                            dDue -= dApplied
                            row("Z007FixDiscAmt") = CDec(row("Z007FixDiscAmt")) + dApplied
                            Dim newRow As DataRow
                            newRow = frmMain.FNBDataSet.AcCSDPromotionType.NewRow()
                            newRow.Item("AcCSDPromotionTypeID") = System.Guid.NewGuid.ToString
                            newRow.Item("DocumentNo") = row("DocumentNo").ToString
                            newRow.Item("ItemNo") = row("ItemNo").ToString
                            newRow.Item("DiscountValue") = dApplied
                            newRow.Item("AcPromotionSettingID") = "Z007"
                            newRow.Item("PromotionPlanID") = BonusBuyNumber
                            newRow.Item("PromotionSchID") = zPromotionPlanID
                            newRow.Item("PromotionBatchID") = VoucherNo
                            newRow.Item("AcStockIDVoucher") = AcStockID
                            newRow.Item("AcStockUOMIDVoucher") = AcStockUOMID
                            newRow.Item("VoucherValue") = VoucherValue
                            newRow.Item("VoucherNonCoExists") = zNon
                            newRow.Item("VType") = Vtype
                            newRow.Item("BatchID") = BatchID
                            newRow.Item("VoucherRedeemAtSales") = "N"
                            newRow.Item("VoucherItemNo") = VoucherItemNo
                            frmMain.FNBDataSet.AcCSDPromotionType.Rows.Add(newRow)
                        End If
                        row.EndEdit()
                    End If
                Next
                ' Rounding can leave a residue. For example, three lines of 10 sharing 10 each get
                ' 3.33, which leaves 0.01. This pass walks the lines again and places the rest.
                If dDue > 0 Then
                    dApplied = dDue
                    For Each row2 As DataRow In drCSDItem
                        If dDue <= 0 Then
                            Exit For
                        End If

                        Dim dAmt As Decimal = 0
                        ' Finds this redemption's existing row for the line by ItemNo, campaign
                        ' and VoucherItemNo. Only the first match is used.
                        Dim drCDPromotion() As DataRow = frmMain.FNBDataSet.AcCSDPromotionType.Select("ItemNo='" + row2("ItemNo").ToString + "' And AcPromotionSettingID='Z007' And PromotionPlanID='" + BonusBuyNumber + "' And VoucherItemNo='" + VoucherItemNo + "'")
                        For Each rowPT As DataRow In drCDPromotion
                            dAmt = rowPT("DiscountValue")
                            Exit For
                        Next
                        If row2.RowState <> DataRowState.Deleted Then
                            row2.BeginEdit()

                            ' Room left on the line is ItemTotal minus what this redemption
                            ' already gave it, never below zero. With ItemTotal 10 and 3.33 given,
                            ' the room is 6.67.
                            Dim dValue As Decimal = Math.Max(CDec(row2("ItemTotal")) - dAmt, 0)

                            ' When the remainder exceeds the room, the line takes all of its room
                            ' and the loop moves on. Otherwise the whole remainder lands on this
                            ' line, which ends the pass.
                            If dApplied > dValue Then
                                dDue -= dValue
                                dApplied -= dValue
                                row2("Z007FixDiscAmt") = CDec(row2("Z007FixDiscAmt")) + dValue

                                If drCDPromotion.Length > 0 Then
                                    For Each row3 As DataRow In drCDPromotion
                                        row3.BeginEdit()
                                        row3("DiscountValue") = CDec(row3("DiscountValue")) + dValue
                                        row3.EndEdit()
                                        Exit For
                                    Next

                                Else
                                    Dim newRow As DataRow
                                    newRow = frmMain.FNBDataSet.AcCSDPromotionType.NewRow()
                                    newRow.Item("AcCSDPromotionTypeID") = System.Guid.NewGuid.ToString
                                    newRow.Item("DocumentNo") = row2("DocumentNo").ToString
                                    newRow.Item("ItemNo") = row2("ItemNo").ToString
                                    newRow.Item("DiscountValue") = dValue
                                    newRow.Item("AcPromotionSettingID") = "Z007"
                                    newRow.Item("PromotionPlanID") = BonusBuyNumber
                                    newRow.Item("PromotionSchID") = zPromotionPlanID
                                    newRow.Item("PromotionBatchID") = VoucherNo
                                    newRow.Item("AcStockIDVoucher") = AcStockID
                                    newRow.Item("AcStockUOMIDVoucher") = AcStockUOMID
                                    newRow.Item("VoucherValue") = VoucherValue
                                    newRow.Item("VoucherNonCoExists") = zNon
                                    newRow.Item("VType") = Vtype
                                    newRow.Item("BatchID") = BatchID
                                    newRow.Item("VoucherRedeemAtSales") = "N"
                                    newRow.Item("VoucherItemNo") = VoucherItemNo
                                    frmMain.FNBDataSet.AcCSDPromotionType.Rows.Add(newRow)
                                End If
                            Else
                                dDue -= dApplied
                                row2("Z007FixDiscAmt") = CDec(row2("Z007FixDiscAmt")) + dApplied
                                If drCDPromotion.Length > 0 Then
                                    For Each row3 As DataRow In drCDPromotion
                                        row3.BeginEdit()
                                        row3("DiscountValue") = CDec(row3("DiscountValue")) + dApplied
                                        row3.EndEdit()
                                        Exit For
                                    Next
                                Else
                                    Dim newRow As DataRow
                                    newRow = frmMain.FNBDataSet.AcCSDPromotionType.NewRow()
                                    newRow.Item("AcCSDPromotionTypeID") = System.Guid.NewGuid.ToString
                                    newRow.Item("DocumentNo") = row2("DocumentNo").ToString
                                    newRow.Item("ItemNo") = row2("ItemNo").ToString
                                    newRow.Item("DiscountValue") = dApplied
                                    newRow.Item("AcPromotionSettingID") = "Z007"
                                    newRow.Item("PromotionPlanID") = BonusBuyNumber
                                    newRow.Item("PromotionSchID") = zPromotionPlanID
                                    newRow.Item("PromotionBatchID") = VoucherNo
                                    newRow.Item("AcStockIDVoucher") = AcStockID
                                    newRow.Item("AcStockUOMIDVoucher") = AcStockUOMID
                                    newRow.Item("VoucherValue") = VoucherValue
                                    newRow.Item("VoucherNonCoExists") = zNon
                                    newRow.Item("VType") = Vtype
                                    newRow.Item("BatchID") = BatchID
                                    newRow.Item("VoucherRedeemAtSales") = "N"
                                    newRow.Item("VoucherItemNo") = VoucherItemNo
                                    frmMain.FNBDataSet.AcCSDPromotionType.Rows.Add(newRow)
                                End If

                            End If
                            row2.EndEdit()
                        End If
                    Next
                End If
            End If

            ' Recalculates the bill from the updated lines, then passes the verify flag and the
            ' pin to frmPayment and refreshes its display.
            frmMain.CalAllDetail()
            frmPayment.bINCardVoucherVerify = True
            frmPayment.sInCardPassword = sInCardPassword
            frmPayment.RefreshDisplay()
            Me.Dispose()
        Catch ex As Exception
            ' Any failure is reported with code 99004. Lines flagged or discounted before the
            ' exception keep those changes.
            FuncLib.CatchError(99004, "Failed to verify coupon", ex.Message)
            Exit Sub
        End Try
    End Sub

    ''' <summary>
    ''' Redeems a coupon with the card service and returns True only on a BALANCE or COMPLETE reply.
    ''' It returns False when no session could be opened, when the service reports another status,
    ''' or when an exception is thrown.
    ''' </summary>
    Private Function IncardCouponRedeem(CouponNumber As String) As Boolean
        Dim bSuccess As Boolean

        Try
            Dim incard As New SmartIncardManager
            Dim SI As New SmartIncard
            Dim sRet As String

            Dim rowProgram As DataRow = CType(frmMain.BSAccsm.Current, DataRowView).Row


            If frmMain.NewSmartInCard.SesCode = "" Then
                incard.DoLogin(frmMain.NewSmartInCard)
            End If

            If frmMain.NewSmartInCard.SesCode <> "" Then
                frmMain.NewSmartInCard.CardNo = rowProgram.Item("InCardNo")
                Dim bRedeem As Boolean = False
                ' Sums the live Z007 and Z007Auto discounts. Unlike IncardVerifyVoucher, the
                ' amount sent here adds neither CentBalance nor the negative-line total.
                Dim drZ007() As DataRow = frmMain.FNBDataSet.AcCSDPromotionType.Select("AcPromotionSettingID='Z007'")
                Dim dValue As Decimal = 0
                For Each drUpdateZ007 As DataRow In drZ007
                    If drUpdateZ007.RowState <> DataRowState.Deleted Then
                        dValue += CDec(drUpdateZ007.Item("DiscountValue"))
                    End If

                Next

                Dim drZ007Auto() As DataRow = frmMain.FNBDataSet.AcCSDPromotionType.Select("AcPromotionSettingID='Z007Auto'")

                For Each drUpdateZ007 As DataRow In drZ007Auto
                    If drUpdateZ007.RowState <> DataRowState.Deleted Then
                        dValue += CDec(drUpdateZ007.Item("DiscountValue"))
                    End If

                Next
                ' Sends the bill's DocumentNo as the reference and passes the stored pin. For
                ' example, NetAmount 90 with discounts of 10 sends 100.
                sRet = incard.RedeemVoucher(frmMain.NewSmartInCard, CouponNumber, rowProgram.Item("DocumentNo"), CDec(rowProgram.Item("NetAmount")) + dValue, sInCardPassword)
                Dim dr = JsonConvert.DeserializeObject(sRet)
                If dr("Status") = "BALANCE" Or dr("Status") = "COMPLETE" Then
                    bRedeem = True
                Else
                    ' Shows the service's reply in frmIncardProcess and lets it paint before
                    ' returning False.
                    frmIncardProcess.Show()
                    frmIncardProcess.lblfunction.Text = "INCard Redeem Coupon"
                    frmIncardProcess.ProcessJsonResult(sRet)
                    System.Windows.Forms.Application.DoEvents()
                    bRedeem = False
                End If

                bSuccess = bRedeem

            End If

        Catch ex As Exception
            FuncLib.CatchError(99004, "InCard Process Error", "IncardCouponRedeem() - " + ex.Message)
            bSuccess = False

        End Try

        Return bSuccess
    End Function


End Class
