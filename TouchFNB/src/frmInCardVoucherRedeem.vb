' Lets a cashier redeem a cash voucher or a coupon against the bill of the current card member,
' either as a payment line or as per-item discounts. The voucher number is first checked in
' btnVerify_Click against payments already taken. IncardVerifyVoucher then asks the card server to
' verify it and applies minimum-spend, PIN, coupon-only, duplicate-coupon and per-transaction
' limit rules. Non-coupon vouchers become a row in frmPayment's AcCSMPayment table. Coupons go to
' DoCoupon, which spreads the discount over eligible AcCSD lines and records each share in
' AcCSDPromotionType. All of these read and write shared state on frmMain and frmPayment rather
' than holding data of their own.
Imports DevExpress.XtraEditors
Imports Newtonsoft.Json

Public Class frmInCardVoucherRedeem

    ''' <summary>
    ''' Last input control that gained or lost focus; the on-screen keypad handlers send keys to it
    ''' or clear it.
    ''' </summary>
    Dim ctrCurr As Control
    Dim dBillBalance As Decimal
    ''' <summary>
    ''' Card PIN used for voucher checks; VerifyCardPin clears it after a failed check so the next
    ''' attempt asks again.
    ''' </summary>
    Public sInCardPassword As String
    Public InCardPass As frmInCardPassword
    Dim InCardPasswordForm As frmInCardPassword
    Public isVoucherPinEnabled As Boolean
    ''' <summary>
    ''' When True the form relabels itself for coupons, and IncardVerifyVoucher rejects any voucher
    ''' whose type is not COUPON.
    ''' </summary>
    Public bIsMainScreenCoupon As Boolean = False
    Dim IsSkipCardPin As Boolean = False
    ''' <summary>
    ''' When True, the redeem paths leave the form alive instead of disposing it, so the caller can
    ''' keep using the instance after a redemption ends.
    ''' </summary>
    Public IsNotDispose As Boolean = False

    ''' <summary>
    ''' The theme is applied only when a non-default system theme is configured; otherwise the
    ''' designer colours stay.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
        If DefaultSetting.sSysTheme <> "Default" Then
            LoadCustomTheme()
        End If
    End Sub
    ''' <summary>
    ''' Recolours the top panel, the body panel and both action buttons from the active theme
    ''' palette.
    ''' </summary>
    Sub LoadCustomTheme()
        pnlTop.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.TopMainPanel)
        Panel2.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.PanelType1)
        btnRedeemNow.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.ActionButton)
        btnList.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.ActionButton)

    End Sub
    ''' <summary>
    ''' Disposing instead of hiding means this instance cannot be shown again; callers must create a
    ''' new one.
    ''' </summary>
    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Me.Dispose()
    End Sub
    ''' <summary>
    ''' Modal entry point; control returns to the caller only after the form is closed or disposed.
    ''' </summary>
    Public Sub ShowReDeem()

        Me.ShowDialog()
    End Sub


    ''' <summary>
    ''' Fills the header from the bill that is current on frmMain, then asks the card server how
    ''' many vouchers the card holds.
    ''' </summary>
    Private Sub frmIncardRedeem_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The current row of frmMain's bill binding source holds the member's card name and
        ' number; this throws if no bill is selected.
        Dim drAcsm As DataRow = CType(frmMain.BSAccsm.Current, DataRowView).Row

        lblName.Text = drAcsm.Item("InCardName").ToString
        txtCardNo.Text = drAcsm.Item("InCardNo").ToString()

        ' A bill that already carries a card number locks the field and offers the voucher list
        ' for that card.
        If txtCardNo.Text <> "" Then

            txtCardNo.Enabled = False
            btnList.Visible = True
        End If


        ' Coupon mode changes only captions here; the coupon-only rule is enforced in
        ' IncardVerifyVoucher.
        If bIsMainScreenCoupon = True Then
            lblFormText.Text = "Coupon"
            LabelControl5.Text = "Coupon Number"
            LabelControl3.Text = "Coupon Available : "
        End If

        'load voucher available
        Dim smartInCardCheckBalanceManager As New SmartIncardManager
        Dim jsonResult As String
        ' Balance check with no PIN; an empty string back means no usable reply, and the count
        ' label then keeps its designer text.
        jsonResult = smartInCardCheckBalanceManager.CheckBalance(txtCardNo.Text, "", "2", 0)

        ' The reply is parsed into the balance type and only its voucher block is read.
        If jsonResult <> "" Then
            Dim result As SmartIncardManager.INCardCheckBalance = JsonConvert.DeserializeObject(Of SmartIncardManager.INCardCheckBalance)(jsonResult)
            Dim incardVoucherObj As SmartIncardManager.INCardVoucher = result.voucher
            Dim voucherCount As Integer = 0
            ' A reply with no voucher block throws when count is read; the catch keeps the count
            ' at zero so the label shows 0.
            Try
                voucherCount = incardVoucherObj.count
            Catch ex As Exception

            End Try

            If voucherCount > 0 Then
                lblVoucherCount.Text = voucherCount.ToString
            Else
                lblVoucherCount.Text = "0"
            End If

        End If
        ' Focus starts in the voucher box so a scanner or keyboard entry goes straight there.
        txtVoucherNumber.Select()
    End Sub

    ''' <summary>
    ''' Keypad button handler: puts focus back on the last used control (or the card number box if
    ''' that fails) and types the button's Tag text into it through SendKeys.
    ''' </summary>
    Private Sub Button0_Click(sender As Object, e As EventArgs)
        Dim button As Button = CType(sender, Button)

        Try
            ctrCurr.Focus()
        Catch ex As Exception
            txtCardNo.Focus()
        End Try

        ' Keys are sent only when the remembered control is a plain WinForms TextBox; other editor
        ' types are left untouched.
        If ctrCurr.GetType.ToString = "System.Windows.Forms.TextBox" Then
            SendKeys.Send(button.Tag.ToString)
        End If

    End Sub

    ''' <summary>
    ''' Remembers the voucher box on leave, so a keypad click, which takes focus away, still knows
    ''' which box to type into.
    ''' </summary>
    Private Sub txtRedeem_Leave(sender As Object, e As EventArgs) Handles txtVoucherNumber.Leave
        ctrCurr = DirectCast(sender, Control)
    End Sub

    ''' <summary>
    ''' Clears the remembered text box and returns focus to it; other control types are left
    ''' untouched.
    ''' </summary>
    Private Sub buttonClear_Click(sender As Object, e As EventArgs)
        If ctrCurr.GetType.ToString = "System.Windows.Forms.TextBox" Then
            ctrCurr.Text = ""
            ctrCurr.Focus()
        End If

    End Sub


    ''' <summary>
    ''' Ctrl+Enter runs the same path as the Redeem button; a plain Enter does nothing here.
    ''' </summary>
    Private Sub frmInCardRedeem_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode
            Case Keys.Enter
                If (Control.ModifierKeys = Keys.Control) Then
                    btnRedeemNow.PerformClick()
                End If

            ' Escape disposes the form at once, skipping any redemption.
            Case Keys.Escape
                Me.Dispose()
        End Select
    End Sub

    Private Sub txtPinNo_Enter(sender As Object, e As EventArgs)
        ctrCurr = DirectCast(sender, Control)
    End Sub

    ''' <summary>
    ''' With a linked customer display active, the default password form instance is disposed with
    ''' this one so it does not stay open.
    ''' </summary>
    Private Sub frmInCardRedeem_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        If DefaultSetting.sIsLinkScreenDisplay = "Y" Then
            frmInCardPassword.Dispose()
        End If
    End Sub

    Private Sub txtRedeem_Enter(sender As Object, e As EventArgs) Handles txtVoucherNumber.Enter
        ctrCurr = DirectCast(sender, Control)
    End Sub

    ''' <summary>
    ''' Verifies the typed voucher with the card server and, if every rule passes, applies it:
    ''' coupons as item discounts through DoCoupon, other vouchers as a payment row on frmPayment.
    ''' Each rejection shows a message and exits early, leaving the bill and payments unchanged; any
    ''' exception is reported through CatchError.
    ''' </summary>
    Public Sub IncardVerifyVoucher()
        Try
            Dim incardManager As New SmartIncardManager
            Dim smartInCard As New SmartIncard
            Dim jsonResult As String
            Dim drAcsm As DataRow = CType(frmMain.BSAccsm.Current, DataRowView).Row
            ' Last document number for this terminal's cash sales, sent with the verification
            ' request.
            Dim sLastDocNo As String = FuncLib.GetLastDocNo(DefaultSetting.sTerminal, "ARCSH")

            ' Logs in only when there is no session code yet; if login also fails to set one, the
            ' whole method does nothing.
            If frmMain.NewSmartInCard.SesCode = "" Then
                Dim result = incardManager.DoLogin(frmMain.NewSmartInCard)
            End If

            If frmMain.NewSmartInCard.SesCode <> "" Then

                ' The card number on the shared card object is set from the bill before each
                ' server call that uses it.
                frmMain.NewSmartInCard.CardNo = drAcsm.Item("InCardNo")

                'check auto Z007 & Manual
                Dim ddZ007Rate As Decimal = 0
                ' Adds up the discount already given by coupons (Z007) and auto coupons (Z007Auto)
                ' on this bill, so the amount sent to the server is the bill before those
                ' discounts.
                Dim drZ007Auto() As DataRow = frmMain.FNBDataSet.AcCSDPromotionType.Select("AcPromotionSettingID='Z007'")
                For Each dr As DataRow In drZ007Auto
                    If dr.RowState = DataRowState.Deleted Then Continue For
                    ddZ007Rate = ddZ007Rate + CDec(dr.Item("DiscountValue"))
                Next

                ' Rows already marked deleted in the dataset are skipped, so removed coupon
                ' discounts are not counted.
                Dim drZ007AutoRecursive() As DataRow = frmMain.FNBDataSet.AcCSDPromotionType.Select("AcPromotionSettingID='Z007Auto'")
                For Each dr As DataRow In drZ007AutoRecursive
                    If dr.RowState = DataRowState.Deleted Then Continue For
                    ddZ007Rate = ddZ007Rate + CDec(dr.Item("DiscountValue"))
                Next

                Dim Refunditems As Decimal = 0

                ' Refund lines carry negative ItemTotal; their sum is negated and added back, e.g.
                ' refunds of -12.50 and -7.50 give 20.00.
                If frmMain.FNBDataSet.AcCSD.Rows.Count > 0 Then
                    Dim dResult As Object = frmMain.FNBDataSet.AcCSD.Compute("Sum(ItemTotal)", "ItemTotal<0")
                    If dResult.ToString <> String.Empty Then
                        Refunditems = CDec(dResult) * -1
                    End If
                End If

                ' Amount sent = NetAmount + CentBalance + coupon discounts + refunds; e.g. 45.00 +
                ' 0.02 + 5.00 + 0 = 50.02.
                jsonResult = incardManager.VerifyVoucher(frmMain.NewSmartInCard, txtVoucherNumber.Text, sLastDocNo, CDec(drAcsm.Item("NetAmount")) + CDec(drAcsm.Item("CentBalance")) + ddZ007Rate + Refunditems)


                If jsonResult <> "" Then
                    Dim result = JsonConvert.DeserializeObject(jsonResult)
                    ' Only BALANCE or COMPLETE count as a valid voucher; any other status is
                    ' passed to the process form below.
                    If result("Status") = "BALANCE" Or result("Status") = "COMPLETE" Then

                        Dim bIsCouponAvailable As Boolean = False

                        ' Coupons are tested against the gross amount (before coupon discounts and
                        ' refunds); other vouchers only against NetAmount + CentBalance. E.g.
                        ' minSpend 50 and NetAmount 45 with a 5.00 coupon discount passes as a
                        ' coupon but would fail as a voucher.
                        If result("voucherType").ToString() = "COUPON" Then

                            If result("minSpendAmount") > ((CDec(drAcsm.Item("NetAmount")) + CDec(drAcsm.Item("CentBalance")) + ddZ007Rate + Refunditems)) Then
                                FuncLib.ShowWaitDialog("Minimum amount not met . Kindly check coupon's T&C ", True, "")
                                bIsCouponAvailable = True
                            End If
                        Else
                            If result("minSpendAmount") > (CDec(drAcsm.Item("NetAmount")) + CDec(drAcsm.Item("CentBalance"))) Then
                                FuncLib.ShowWaitDialog("Minimum amount not met . Kindly check coupon's T&C ", True, "")
                                bIsCouponAvailable = True
                            End If
                        End If

                        ' The flag is set when minimum spend is not met; the form closes unless
                        ' IsNotDispose is set.
                        If bIsCouponAvailable Then
                            If Not IsNotDispose Then Me.Dispose()
                            Exit Sub
                        End If


                        ' The server can mark a voucher as not needing the card PIN; frmPayment is
                        ' told so through its bypass flag.
                        If result("SkipCardPin").ToString() = "1" Then
                            frmPayment.bIsByPassIncardPin = True
                            IsSkipCardPin = True
                        Else
                            frmPayment.bIsByPassIncardPin = False
                            IsSkipCardPin = False
                            ' A running password timer on frmPayment is taken as a PIN already
                            ' held, so the PIN is asked for only when that timer is off.
                            If frmPayment.tmIncardPassword.Enabled = False Then
                                Dim isPinVerified As Boolean = VerifyCardPin()
                                If isPinVerified = False Then
                                    Exit Sub
                                End If
                                frmPayment.sInCardPassword = sInCardPassword
                                ' After a good PIN, the password is copied to frmPayment and its
                                ' timer is started, so later vouchers in the same payment skip the
                                ' prompt while it runs.
                                frmPayment.tmIncardPassword.Enabled = True

                            End If
                        End If

                        ' The coupon-only rule is checked after the PIN step, so in coupon mode a
                        ' non-coupon voucher may still prompt for the PIN before it is rejected.
                        If bIsMainScreenCoupon = True And result("voucherType").ToString() <> "COUPON" Then
                            FuncLib.ShowWaitDialog("Only coupon Is allowed", True, "")
                            Exit Sub
                        End If


                        If result("voucherType").ToString() = "COUPON" Then

                            ' Serial coupons can be used once per bill: an existing Z007 discount
                            ' row with the same plan and voucher number blocks it. Quotes are
                            ' doubled for the row filter.
                            If result("VType").ToString() = "SERIAL" Then
                                'Coupon No check
                                If frmMain.FNBDataSet.AcCSDPromotionType.Count > 0 Then
                                    If frmMain.FNBDataSet.AcCSDPromotionType.Select("AcPromotionSettingID='Z007' And PromotionPlanID='" & result("BonusBuyNumber").ToString.Replace("'", "''") & "' And PromotionBatchID='" & result("voucherNo").ToString.Replace("'", "''") & "'").Length > 0 Then
                                        FuncLib.ShowWaitDialog("Cannot Redeem Same Coupon Number.", True, "")
                                        Exit Sub
                                    End If
                                End If
                            End If
                        Else
                            'RedemLimitPerTrx check
                            Dim intRedeem As Integer = 0

                            ' Counts payment rows that already use this voucher batch; e.g. limit
                            ' 2 with two rows of the batch present blocks a third.
                            For Each drList As DataRow In frmPayment.FNBDataSet.AcCSMPayment.Rows
                                If drList("BatchID").ToString = result("BatchID").ToString() Then
                                    intRedeem = intRedeem + 1

                                End If
                            Next

                            ' A RedeemLimitPerTrx of zero means no per-transaction limit.
                            If CInt(result("RedeemLimitPerTrx")) <> 0 Then
                                If intRedeem >= CInt(result("RedeemLimitPerTrx")) Then
                                    FuncLib.ShowWaitDialog("Redeemed Voucher Exceeded Max Redemption Limit.", True, "")
                                    Exit Sub
                                End If
                            End If
                        End If

                        ' Coupon values are passed on as returned by the server; DoCoupon does the
                        ' rest of the checks and the discount split.
                        If result("voucherType").ToString() = "COUPON" Then
                            'cal discount
                            DoCoupon(result("BonusBuyNumber").ToString, CDec(result("voucherValue")), result("voucherNo").ToString, result("AcStockID").ToString, result("AcStockUOMID").ToString, result("VType").ToString(), result("BatchID").ToString())
                        Else
                            ' The new payment row takes its payment code, caption and type from
                            ' the payment method currently selected on frmPayment.
                            Dim drNew As DataRow = frmPayment.FNBDataSet.AcCSMPayment.NewRow
                            drNew.BeginEdit()
                            Dim drAcpm As DataRow = CType(frmPayment.BsAcPayment.Current, DataRowView).Row
                            drNew.BeginEdit()
                            drNew.Item("DocumentNo") = drAcsm.Item("DocumentNo").ToString
                            drNew.Item("AcPaymentCode") = drAcpm.Item("AcPaymentCode").ToString
                            drNew.Item("AcPaymentDesc") = drAcpm.Item("DisplayButtonText").ToString
                            drNew.Item("PaymentType") = drAcpm.Item("PaymentType").ToString

                            ' voucherUnit RM means voucherValue is a money amount; any other unit
                            ' is treated as a percentage of NetAmount.
                            If result("voucherUnit") = "RM" Then
                                drNew.Item("Amount") = result("voucherValue")
                            Else

                                ' Percentage vouchers are capped at maxDisAmount: 10% of 80.00 is
                                ' 8.00, so with a cap of 5.00 the row gets 5.00 and a message;
                                ' with a cap of 10.00 it gets 8.00.
                                If (FuncLib.stRound(((result("voucherValue") * drAcsm.Item("NetAmount")) / 100), 2) > result("maxDisAmount")) Then
                                    FuncLib.ShowWaitDialog("Maximum Voucher Value is " + result("maxDisAmount").ToString, True, "")
                                    drNew.Item("Amount") = result("maxDisAmount")
                                Else
                                    ' Uncapped percentage: the value is formatted to two decimals,
                                    ' rounded by stRoundCent and then to two decimals by stRound.
                                    drNew.Item("Amount") = FuncLib.stRound(CDec(FuncLib.stRoundCent((Convert.ToDecimal(result("voucherValue") * drAcsm.Item("NetAmount")) / 100).ToString("F"))), 2)
                                End If


                            End If

                            ' A voucher worth more than the bill's NetAmount needs the cashier's
                            ' confirmation; declining leaves no payment row added.
                            If drNew.Item("Amount") > drAcsm.Item("NetAmount") Then
                                If FuncLib.ShowConfirmDialog("Total purchase value is less than total voucher value, Continue?") <> DialogResult.Yes Then
                                    Exit Sub
                                End If
                            End If


                            drNew.Item("CreateBy") = frmLogin.sCashier
                            ' The voucher number is stored in CardNo; btnVerify_Click later
                            ' searches that column to stop a serial voucher being used twice.
                            drNew.Item("CardNo") = txtVoucherNumber.Text

                            ' When Xilnex submission is active, the server's Xilnex voucher number
                            ' goes into CardName.
                            If FuncLib.IsXilnexSubmitActive() Then
                                drNew.Item("CardName") = result("XilnexVoucherNo").ToString
                            End If

                            drNew.Item("AcStockIDVoucher") = result("AcStockID").ToString
                            drNew.Item("AcStockUOMIDVoucher") = result("AcStockUOMID").ToString
                            drNew.Item("PaymentInfoDesc") = result("title").ToString
                            drNew.Item("VType") = result("VType").ToString()
                            drNew.Item("BatchID") = result("BatchID").ToString()
                            drNew.Item("Terminal") = DefaultSetting.sTerminal
                            drNew.EndEdit()
                            frmPayment.FNBDataSet.AcCSMPayment.Rows.Add(drNew)
                            ' The new row is made current and payment totals are recalculated
                            ' before the form flags a verified voucher.
                            frmPayment.BSAcCSMPayment.Position = frmPayment.BSAcCSMPayment.Count - 1
                            frmPayment.CalAcCSMPaymentAmount()
                            ' The verified flag and voucher code are left on frmPayment for its
                            ' later processing.
                            frmPayment.bINCardVoucherVerify = True
                            frmPayment.sINCardVoucherCode = txtVoucherNumber.Text

                            If Not IsNotDispose Then
                                Me.Dispose()
                            End If


                        End If


                    Else
                        ' A status other than BALANCE or COMPLETE is shown through the shared
                        ' process form; DoEvents lets it paint before returning.
                        frmIncardProcess.Show()
                        frmIncardProcess.lblfunction.Text = "Redeem Voucher"
                        frmIncardProcess.ProcessJsonResult(jsonResult)
                        Application.DoEvents()
                    End If
                Else
                    ' An empty reply is treated as a connection failure.
                    FuncLib.ShowWaitDialog("Not Able to connect to the server, Please Try again.", True, "")
                End If
            End If
        Catch ex As Exception
            ' Any exception in this flow, including a missing JSON field, is reported as error
            ' 99004 and the form stays open.
            FuncLib.CatchError(99004, "Process Error", ex.Message)
        End Try

    End Sub


    ''' <summary>
    ''' Applies a coupon as line discounts on frmMain's AcCSD rows. It loads the campaign and its
    ''' exclusions, marks the eligible lines with Z007 = Y, checks minimum value and redemption
    ''' count, then shares the coupon value over the marked lines. Each share is added to
    ''' Z007FixDiscAmt and recorded as a Z007 row in AcCSDPromotionType, and totals are recalculated
    ''' at the end.
    ''' </summary>
    Private Sub DoCoupon(BonusBuyNumber As String, VoucherValue As Decimal, VoucherNo As String, AcStockID As String, AcStockUOMID As String, Vtype As String, BatchID As String)
        Try
            Dim strPromotionSchID As String = String.Empty
            Dim strVoucherNonCoExists As String = "N"
            Dim bIsSelectedStockStoreWide As Boolean = False
            Dim dMaxLimit As Decimal = 0
            Dim dMinValue As Decimal = 0
            Dim strVoucherItemNo As String = "1"

            ' The stored procedure returns the campaign settings in its first row (store-wide
            ' flag, limits, discount type and value) and, for non-store-wide campaigns, the stock
            ' and UOM pairs it covers.
            Dim dataFNBSP As New SmartPOSCommand("Exec pfPOSCarPromotionZ007CouponRedeem @BonusBuyNumber#s")
            dataFNBSP.SetParameter("BonusBuyNumber", BonusBuyNumber, True)
            Dim dataFNBSPTable As DataTable = dataFNBSP.ExecuteDataTable()

            ' Exclusions can name an exact stock and UOM, or a whole brand, group or category.
            Dim dataFNBSPExcludeStock As New SmartPOSCommand("SELECT a.BonusBuyNumber, b.AcStockID, b.AcStockUOMID, b.AcStockBrandID, b.AcStockGroupID, b.AcStockCategoryID FROM AcINCardVoucherPlanM a JOIN AcINCardVoucherPlanRedeemExcludeStockAs b ON a.AcINCardVoucherPlanMID = b.AcINCardVoucherPlanMID WHERE a.BonusBuyNumber=@BonusBuyNumber#s")
            dataFNBSPExcludeStock.SetParameter("BonusBuyNumber", BonusBuyNumber, True)
            Dim dataFNBSPExcludeStockTable As DataTable = dataFNBSPExcludeStock.ExecuteDataTable()

            ' An unknown campaign ends the redemption before any bill line is touched.
            If dataFNBSPTable.Rows.Count = 0 Then
                FuncLib.ShowWaitDialog("Promotion campaign (" & BonusBuyNumber & ") not found.", True, "")
                If Not IsNotDispose Then
                    Me.Dispose()
                End If

                Exit Sub
            End If

            ' Only IsStoreWide = Y makes every line eligible; any other value limits the coupon to
            ' the stocks listed by the procedure.
            If dataFNBSPTable.Rows(0).Item("IsStoreWide").ToString = "Y" Then
                bIsSelectedStockStoreWide = True
            Else
                bIsSelectedStockStoreWide = False
            End If

            strPromotionSchID = dataFNBSPTable.Rows(0).Item("BonusBuyDescription").ToString
            strVoucherNonCoExists = dataFNBSPTable.Rows(0).Item("IsNonCoExist").ToString
            dMaxLimit = dataFNBSPTable.Rows(0).Item("MaxLimit")
            dMinValue = dataFNBSPTable.Rows(0).Item("MinValue")
            ' A non-co-exist coupon is refused if a non-co-exist Z007 discount from another plan
            ' is already on the bill; the same plan may repeat.
            If strVoucherNonCoExists = "Y" Then
                'check if other type of Z007 exists
                Dim drType() As DataRow = frmMain.FNBDataSet.AcCSDPromotionType.Select("AcPromotionSettingID='Z007' And VoucherNonCoExists='Y' And PromotionPlanID<>'" & BonusBuyNumber.Replace("'", "''") & "'")
                If drType.Length > 0 Then
                    FuncLib.ShowWaitDialog("Current selected coupon cannot co exists with other coupon.", True, "")
                    If Not IsNotDispose Then
                        Me.Dispose()
                    End If

                    Exit Sub
                End If
            End If

            Dim dTotalItemTotal As Decimal = 0
            Dim dTotalProcessDiscAmt As Decimal = 0
            Dim bIsStkExcludeStkAs As Boolean = False

            ' First pass: resets and recomputes each line's Z007 flag and sums the eligible base
            ' amount.
            For Each dr As DataRow In frmMain.FNBDataSet.AcCSD.Rows
                If dr.RowState = DataRowState.Deleted Then Continue For
                bIsStkExcludeStkAs = False
                dr.BeginEdit()
                ' Every live line starts as not eligible, so the later Select on Z007 = Y sees
                ' only lines chosen for this coupon.
                dr("Z007") = "N"

                ' Only lines with a positive ItemTotal can be eligible; refunds and zero lines
                ' stay N.
                If CDec(dr("ItemTotal")) > 0 Then

                    ' Stock master attributes are fetched only when the campaign has exclusions,
                    ' with one query per line.
                    If dataFNBSPExcludeStockTable.Rows.Count > 0 Then
                        Dim dtStkAs As DataTable
                        Dim dataStkAs As New SmartPOSCommand("SELECT Brand, Grp,Category FROM AcStkAll WHERE Code = @AcStockID#s AND Uom = @AcStockUOMID#s")
                        dataStkAs.SetParameter("AcStockID", dr("StockID").ToString, True)
                        dataStkAs.SetParameter("AcStockUOMID", dr("UOM").ToString, True)
                        dtStkAs = dataStkAs.ExecuteDataTable()

                        ' Checked from most to least specific: exact stock and UOM, then brand,
                        ' category and group; any match excludes the line.
                        If dtStkAs.Rows.Count > 0 Then
                            'same stock
                            If dataFNBSPExcludeStockTable.Select("AcStockID = '" & dr("StockID").ToString.Replace("'", "''") & "' And AcStockUOMID='" & dr("UOM").ToString.Replace("'", "''") & "'").Length > 0 Then
                                bIsStkExcludeStkAs = True
                                'check brand
                            ElseIf dataFNBSPExcludeStockTable.Select("AcStockBrandID='" & dtStkAs.Rows(0).Item("Brand").ToString.Replace("'", "''") & "'").Length > 0 Then
                                bIsStkExcludeStkAs = True
                                'check Category
                            ElseIf dataFNBSPExcludeStockTable.Select("AcStockCategoryID='" & dtStkAs.Rows(0).Item("Category").ToString.Replace("'", "''") & "'").Length > 0 Then
                                bIsStkExcludeStkAs = True
                                'check grp
                            ElseIf dataFNBSPExcludeStockTable.Select("AcStockGroupID='" & dtStkAs.Rows(0).Item("Grp").ToString.Replace("'", "''") & "'").Length > 0 Then
                                bIsStkExcludeStkAs = True
                            End If
                        End If
                    End If


                    ' The base is ItemTotal plus the Z007 and auto Z007 fixed discounts already on
                    ' it, i.e. the line before coupon discounts. E.g. ItemTotal 18.00 with a 2.00
                    ' Z007 discount adds 20.00.
                    If Not bIsStkExcludeStkAs Then

                        If bIsSelectedStockStoreWide Then
                            dTotalItemTotal = dTotalItemTotal + (CDec(dr("ItemTotal")) + CDec(dr("Z007FixDiscAmt")) + CDec(dr("Z007AutoFixDiscAmt")))
                            dr("Z007") = "Y"

                        Else

                            'check discount only applicable for selected stock
                            Dim drSel() As DataRow = dataFNBSPTable.Select("AcStockID='" & dr("StockID").ToString.Replace("'", "''") & "' And AcStockUOMID='" & dr("UOM").ToString.Replace("'", "''") & "'")
                            If drSel.Length > 0 Then
                                dTotalItemTotal = dTotalItemTotal + (CDec(dr("ItemTotal")) + CDec(dr("Z007FixDiscAmt")) + CDec(dr("Z007AutoFixDiscAmt")))
                                dr("Z007") = "Y"
                            End If
                        End If
                    End If
                End If
                dr.EndEdit()

            Next

            ' No eligible base at all is reported as minimum amount not met.
            If dTotalItemTotal = 0 Then
                FuncLib.ShowWaitDialog("Minimum amount not met . Kindly check coupon's T&C ", True, "")
                If Not IsNotDispose Then
                    Me.Dispose()
                End If

                Exit Sub
            End If
            ' Eligible base below the campaign's minimum value stops the redemption.
            If dTotalItemTotal < dMinValue Then
                FuncLib.ShowWaitDialog("Minimum amount not met . Kindly check coupon's T&C ", True, "")
                If Not IsNotDispose Then
                    Me.Dispose()
                End If

                Exit Sub
            End If
            'check max limit
            Dim dCouponMaxLimit As Decimal = 0
            ' Allowed count = floor(base / MinValue), capped by MaxLimit; e.g. base 95 and
            ' MinValue 30 give 3, which MaxLimit 2 cuts to 2. With no MinValue, MaxLimit is used
            ' directly.
            If dMinValue > 0 Then
                dCouponMaxLimit = Math.Floor(dTotalItemTotal / dMinValue)
            Else
                dCouponMaxLimit = dMaxLimit
            End If
            If dCouponMaxLimit > dMaxLimit Then
                dCouponMaxLimit = dMaxLimit
            End If

            'to check if itemrefund generate otherwise cal happen
            'minus if no deduct limit
            Using dv As DataView = New DataView(frmMain.FNBDataSet.AcCSDPromotionType)

                ' Looks for coupons of this same plan already applied to the bill.
                dv.RowFilter = "AcPromotionSettingID='Z007' And PromotionPlanID='" & BonusBuyNumber.Replace("'", "''") & "'"

                If dv.Count > 0 Then
                    ' Distinct plan and voucher-item-number pairs, i.e. how many coupons of this
                    ' plan are already applied.
                    Dim dtPromotion As DataTable = dv.ToTable(True, "PromotionPlanID", "VoucherItemNo")

                    Dim dItemRefund As Decimal = 0
                    ' Refund lines that carry a Z007 discount each count as one coupon returned,
                    ' which gives back one redemption.
                    Dim drItemRefund() As DataRow = frmMain.FNBDataSet.AcCSD.Select("IsRefund='Y'")
                    If drItemRefund.Length > 0 Then
                        For Each dr As DataRow In drItemRefund
                            Dim drSelPromotion() As DataRow = frmMain.FNBDataSet.AcCSDPromotionType.Select("ItemNo='" & dr.Item("ItemNo").ToString & "' And AcPromotionSettingID='Z007'")
                            If drSelPromotion.Length > 0 Then
                                dItemRefund = dItemRefund + 1
                            End If
                        Next
                    End If

                    Dim dVoucherItemNo As Decimal = 0

                    ' The new coupon gets the highest existing VoucherItemNo plus one; e.g.
                    ' existing 1 and 2 give 3. Blank numbers are ignored.
                    For Each dr As DataRow In dtPromotion.Rows

                        If dr.Item("VoucherItemNo").ToString = String.Empty Then
                            Continue For
                        End If


                        If (CDec(dr.Item("VoucherItemNo").ToString) >= dVoucherItemNo) Then
                            dVoucherItemNo = CDec(dr.Item("VoucherItemNo").ToString) + 1
                        End If
                    Next

                    ' E.g. allowed 2, two coupons applied, no refunds: 2 - (2 - 0) = 0, so the
                    ' check below rejects this coupon.
                    dCouponMaxLimit = dCouponMaxLimit - (dtPromotion.Rows.Count - dItemRefund)
                    strVoucherItemNo = dVoucherItemNo.ToString
                End If
            End Using

            ' Zero or fewer remaining redemptions ends here, after the Z007 flags have already
            ' been recomputed.
            If dCouponMaxLimit <= 0 Then
                FuncLib.ShowWaitDialog("Redeemed Coupon Exceeded Max Redemption Limit.", True, "")
                If Not IsNotDispose Then
                    Me.Dispose()
                End If

                Exit Sub
            End If

            Dim dCalItem As Decimal = 0
            Dim dVoucherVal As Decimal = VoucherValue

            ' Lines chosen in the first pass; the discount type of the campaign decides how the
            ' coupon is shared.
            Dim drAcCSD() As DataRow = frmMain.FNBDataSet.AcCSD.Select("Z007='Y'")


            'auto fixed amt discount divide

            If dataFNBSPTable.Rows(0).Item("DiscountType").ToString = "%" Then

                ' Percentage campaign: each eligible line gets DiscountValue percent of its base,
                ' rounded half away from zero to two decimals, with no cap and no use of
                ' VoucherValue. E.g. 10% of 20.00 adds 2.00.
                For Each dr As DataRow In drAcCSD
                    dTotalProcessDiscAmt = CDec(dr("ItemTotal")) + CDec(dr("Z007FixDiscAmt")) + CDec(dr("Z007AutoFixDiscAmt"))

                    ' The same rounded amount is added to the line and written to the discount
                    ' record so the two stay equal.
                    dr("Z007FixDiscAmt") = dr("Z007FixDiscAmt") + Math.Round(((dTotalProcessDiscAmt * CDec(dataFNBSPTable.Rows(0).Item("DiscountValue"))) / 100), 2, MidpointRounding.AwayFromZero)

                    Dim drDiscType As DataRow = frmMain.FNBDataSet.AcCSDPromotionType.NewRow

                    drDiscType.Item("AcCSDPromotionTypeID") = Guid.NewGuid.ToString
                    drDiscType.Item("DocumentNo") = dr.Item("DocumentNo").ToString
                    drDiscType.Item("ItemNo") = dr.Item("ItemNo").ToString
                    drDiscType.Item("DiscountValue") = Math.Round(((dTotalProcessDiscAmt * CDec(dataFNBSPTable.Rows(0).Item("DiscountValue"))) / 100), 2, MidpointRounding.AwayFromZero)
                    drDiscType.Item("AcPromotionSettingID") = "Z007"
                    drDiscType.Item("PromotionPlanID") = BonusBuyNumber
                    drDiscType.Item("PromotionSchID") = strPromotionSchID
                    drDiscType.Item("PromotionBatchID") = VoucherNo
                    drDiscType.Item("AcStockIDVoucher") = AcStockID
                    drDiscType.Item("AcStockUOMIDVoucher") = AcStockUOMID
                    drDiscType.Item("VoucherValue") = VoucherValue
                    drDiscType.Item("VoucherNonCoExists") = strVoucherNonCoExists
                    drDiscType.Item("VType") = Vtype
                    drDiscType.Item("BatchID") = BatchID
                    drDiscType.Item("VoucherRedeemAtSales") = "N"
                    drDiscType.Item("VoucherItemNo") = strVoucherItemNo
                    frmMain.FNBDataSet.AcCSDPromotionType.Rows.Add(drDiscType)
                Next
            Else

                ' Fixed-amount campaign: the coupon value is shared in proportion to each line's
                ' base, with the remaining value tracked in dVoucherVal.
                For Each dr As DataRow In drAcCSD
                    ' Sharing stops once the whole coupon value has been given out.
                    If dVoucherVal = 0 Then
                        Exit For
                    End If
                    dr.BeginEdit()

                    ' A blank fixed discount is treated as zero so the additions below do not
                    ' fail.
                    If dr("Z007FixDiscAmt").ToString = String.Empty Then
                        dr("Z007FixDiscAmt") = 0
                    End If

                    dTotalProcessDiscAmt = CDec(dr("ItemTotal")) + CDec(dr("Z007FixDiscAmt")) + CDec(dr("Z007AutoFixDiscAmt"))
                    ' Share = VoucherValue / total base × line base, rounded to two decimals. E.g.
                    ' a 10.00 coupon over lines of 10.00 and 20.00 (total 30.00) gives 3.33 and
                    ' 6.67.
                    dCalItem = Math.Round((VoucherValue / dTotalItemTotal) * dTotalProcessDiscAmt, 2, MidpointRounding.AwayFromZero)
                    ' A share is cut to what is left of the coupon, so the total given never goes
                    ' above VoucherValue.
                    If dVoucherVal < dCalItem Then
                        dCalItem = dVoucherVal
                    End If

                    ' Zero shares add no discount record.
                    If dCalItem > 0 Then
                        dVoucherVal = dVoucherVal - dCalItem
                        dr("Z007FixDiscAmt") = CDec(dr("Z007FixDiscAmt")) + dCalItem

                        Dim drDiscType As DataRow = frmMain.FNBDataSet.AcCSDPromotionType.NewRow

                        drDiscType.Item("AcCSDPromotionTypeID") = Guid.NewGuid.ToString
                        drDiscType.Item("DocumentNo") = dr.Item("DocumentNo").ToString
                        drDiscType.Item("ItemNo") = dr.Item("ItemNo").ToString
                        drDiscType.Item("DiscountValue") = dCalItem
                        drDiscType.Item("AcPromotionSettingID") = "Z007"
                        drDiscType.Item("PromotionPlanID") = BonusBuyNumber
                        drDiscType.Item("PromotionSchID") = strPromotionSchID
                        drDiscType.Item("PromotionBatchID") = VoucherNo
                        drDiscType.Item("AcStockIDVoucher") = AcStockID
                        drDiscType.Item("AcStockUOMIDVoucher") = AcStockUOMID
                        drDiscType.Item("VoucherValue") = VoucherValue
                        drDiscType.Item("VoucherNonCoExists") = strVoucherNonCoExists
                        drDiscType.Item("VType") = Vtype
                        drDiscType.Item("BatchID") = BatchID
                        drDiscType.Item("VoucherRedeemAtSales") = "N"
                        drDiscType.Item("VoucherItemNo") = strVoucherItemNo
                        frmMain.FNBDataSet.AcCSDPromotionType.Rows.Add(drDiscType)
                    End If
                    dr.EndEdit()
                Next

                ' Rounding can leave a few cents: three 10.00 lines with a 10.00 coupon get 3.33
                ' each, leaving 0.01. This second pass gives what is left to lines in order.
                If dVoucherVal > 0 Then
                    dCalItem = dVoucherVal
                    For Each dr As DataRow In drAcCSD

                        If dVoucherVal <= 0 Then
                            Exit For
                        End If

                        Dim dLastAmt As Decimal = 0

                        ' Finds this line's discount record for this coupon by item number, plan
                        ' and voucher item number; only the first match is used.
                        Dim dr_discType() As DataRow = frmMain.FNBDataSet.AcCSDPromotionType.Select("ItemNo='" & dr.Item("ItemNo").ToString & "' And AcPromotionSettingID='Z007' And PromotionPlanID='" & BonusBuyNumber & "' And VoucherItemNo='" & strVoucherItemNo & "'")

                        For Each drTemp As DataRow In dr_discType
                            dLastAmt = drTemp.Item("DiscountValue")
                            Exit For
                        Next

                        dr.BeginEdit()
                        Dim dRest As Decimal
                        ' Room left on a line = ItemTotal minus this coupon's share already given,
                        ' never below zero; e.g. 10.00 - 3.33 = 6.67.
                        dRest = Math.Max(CDec(dr.Item("ItemTotal")) - dLastAmt, 0)
                        ' If the leftover is more than the room, the line takes only the room and
                        ' the rest moves on; otherwise the line takes it all, e.g. 0.01 making
                        ' 3.33 into 3.34.
                        If dCalItem > dRest Then
                            dVoucherVal = dVoucherVal - dRest
                            dCalItem = dVoucherVal
                            dr("Z007FixDiscAmt") = CDec(dr("Z007FixDiscAmt")) + dRest

                            If dr_discType.Length > 0 Then
                                For Each drTemp As DataRow In dr_discType
                                    drTemp.BeginEdit()
                                    drTemp.Item("DiscountValue") = CDec(drTemp.Item("DiscountValue")) + dRest
                                    drTemp.EndEdit()
                                    Exit For
                                Next
                            Else

                                Dim drDiscType As DataRow = frmMain.FNBDataSet.AcCSDPromotionType.NewRow

                                drDiscType.Item("AcCSDPromotionTypeID") = Guid.NewGuid.ToString
                                drDiscType.Item("DocumentNo") = dr.Item("DocumentNo").ToString
                                drDiscType.Item("ItemNo") = dr.Item("ItemNo").ToString
                                drDiscType.Item("DiscountValue") = dRest
                                drDiscType.Item("AcPromotionSettingID") = "Z007"
                                drDiscType.Item("PromotionPlanID") = BonusBuyNumber
                                drDiscType.Item("PromotionSchID") = strPromotionSchID
                                drDiscType.Item("PromotionBatchID") = VoucherNo
                                drDiscType.Item("AcStockIDVoucher") = AcStockID
                                drDiscType.Item("AcStockUOMIDVoucher") = AcStockUOMID
                                drDiscType.Item("VoucherValue") = VoucherValue
                                drDiscType.Item("VoucherNonCoExists") = strVoucherNonCoExists
                                drDiscType.Item("VType") = Vtype
                                drDiscType.Item("BatchID") = BatchID
                                drDiscType.Item("VoucherRedeemAtSales") = "N"
                                drDiscType.Item("VoucherItemNo") = strVoucherItemNo
                                frmMain.FNBDataSet.AcCSDPromotionType.Rows.Add(drDiscType)
                            End If


                        Else
                            ' The whole leftover fits on this line; the existing record grows, or
                            ' a new one is added if the line had no share.
                            dVoucherVal = dVoucherVal - dCalItem
                            dr("Z007FixDiscAmt") = CDec(dr("Z007FixDiscAmt")) + dCalItem

                            If dr_discType.Length > 0 Then
                                For Each drTemp As DataRow In dr_discType
                                    drTemp.BeginEdit()
                                    drTemp.Item("DiscountValue") = CDec(drTemp.Item("DiscountValue")) + dCalItem
                                    drTemp.EndEdit()
                                    Exit For
                                Next
                            Else
                                Dim drDiscType As DataRow = frmMain.FNBDataSet.AcCSDPromotionType.NewRow

                                drDiscType.Item("AcCSDPromotionTypeID") = Guid.NewGuid.ToString
                                drDiscType.Item("DocumentNo") = dr.Item("DocumentNo").ToString
                                drDiscType.Item("ItemNo") = dr.Item("ItemNo").ToString
                                drDiscType.Item("DiscountValue") = dCalItem
                                drDiscType.Item("AcPromotionSettingID") = "Z007"
                                drDiscType.Item("PromotionPlanID") = BonusBuyNumber
                                drDiscType.Item("PromotionSchID") = strPromotionSchID
                                drDiscType.Item("PromotionBatchID") = VoucherNo
                                drDiscType.Item("AcStockIDVoucher") = AcStockID
                                drDiscType.Item("AcStockUOMIDVoucher") = AcStockUOMID
                                drDiscType.Item("VoucherValue") = VoucherValue
                                drDiscType.Item("VoucherNonCoExists") = strVoucherNonCoExists
                                drDiscType.Item("VType") = Vtype
                                drDiscType.Item("BatchID") = BatchID
                                drDiscType.Item("VoucherRedeemAtSales") = "N"
                                drDiscType.Item("VoucherItemNo") = strVoucherItemNo
                                frmMain.FNBDataSet.AcCSDPromotionType.Rows.Add(drDiscType)
                            End If
                        End If

                        dr.EndEdit()
                    Next
                End If
            End If


            ' Bill totals are recalculated from the new line discounts before the payment screen
            ' is refreshed.
            frmMain.CalAllDetail()
            frmPayment.bINCardVoucherVerify = True
            frmPayment.RefreshDisplay()
            ' The form closes unless IsNotDispose is set, as on every exit of this method except
            ' the exception path.
            If Not IsNotDispose Then
                Me.Dispose()
            End If
        Catch ex As Exception
            FuncLib.CatchError(99004, "Failed to verify coupon", ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Returns True when the PIN is not required, or when the card server confirms it; returns
    ''' False on a failed or missing check.
    ''' </summary>
    Private Function VerifyCardPin() As Boolean
        ' The card's voucher-PIN setting is compared with True; when it is off, no PIN is asked
        ' for.
        If frmMain.NewSmartInCard.VoucherCardPinEn = CBool("1") Then
            ' Opens the password prompt only when no password is held; the password checked below
            ' is whatever sInCardPassword holds after that dialog returns.
            If sInCardPassword = "" Then
                InCardPasswordForm = New frmInCardPassword
                InCardPasswordForm.ShowIncardVocherPassword(Me)
            End If

            Dim incardManager As New SmartIncardManager
            Dim smartInCard As New SmartIncard

            ' Without a session code nothing is checked and the method falls through to False.
            If frmMain.NewSmartInCard.SesCode <> "" Then
                Dim drAcsm As DataRow = CType(frmMain.BSAccsm.Current, DataRowView).Row
                Dim jsonResult = incardManager.CheckBalance(drAcsm("InCardNo").ToString, sInCardPassword, "2", 0)
                If jsonResult <> "" Then
                    Dim result = JsonConvert.DeserializeObject(jsonResult)
                    If result("Status") = "BALANCE" Or result("Status") = "COMPLETE" Then
                        ' A good balance reply still fails when CardPinVerified is 0; the password
                        ' is cleared so the next try asks again.
                        If result("CardPinVerified") = "0" Then
                            FuncLib.ShowWaitDialog("Pin verification Failed, Voucher could not be redeemed.", True, "")
                            sInCardPassword = ""
                            Return False
                        Else
                            IsSkipCardPin = True
                            Return True
                        End If

                    Else
                        FuncLib.ShowWaitDialog("Pin verification Failed, Voucher could not be redeemed.", True, "")
                        sInCardPassword = ""
                        Return False
                    End If

                Else
                    FuncLib.ShowWaitDialog("Pin verification Failed, Voucher could not be redeemed.", True, "")
                    sInCardPassword = ""
                    Return False
                End If
            End If
        Else
            ' Marks the PIN as skipped when the card does not require one.
            IsSkipCardPin = True
            Return True
        End If
        ' Reached only when the PIN is required and there is no session code.
        Return False
    End Function

    ''' <summary>
    ''' Redeems a coupon on the card server and returns True only for a BALANCE or COMPLETE status;
    ''' other statuses are shown on the process form, and any exception, including an empty reply,
    ''' returns False.
    ''' </summary>
    Private Function IncardCouponRedeem(CouponNumber As String) As Boolean
        Try
            Dim incardManager As New SmartIncardManager
            Dim smartInCard As New SmartIncard
            Dim jsonResult As String

            Dim drAcsm As DataRow = CType(frmMain.BSAccsm.Current, DataRowView).Row
            If frmMain.NewSmartInCard.SesCode = "" Then
                Dim result = incardManager.DoLogin(frmMain.NewSmartInCard)
            End If

            If frmMain.NewSmartInCard.SesCode <> "" Then

                frmMain.NewSmartInCard.CardNo = drAcsm.Item("InCardNo")
                Dim bIsCardRedeemed As Boolean = False

                Dim dItemTotal As Decimal = 0
                ' Sums every Z007 discount on the bill so the amount sent is before coupon
                ' discounts, matching the coupon check in IncardVerifyVoucher.
                Dim dr() As DataRow = frmMain.FNBDataSet.AcCSDPromotionType.Select("AcPromotionSettingID='Z007'")
                For Each drTemp As DataRow In dr
                    dItemTotal = dItemTotal + CDec(drTemp.Item("DiscountValue"))
                Next

                ' The bill's document number and the held card password go with the redeem
                ' request.
                jsonResult = incardManager.RedeemVoucher(frmMain.NewSmartInCard, CouponNumber, drAcsm.Item("DocumentNo"), CDec(drAcsm.Item("NetAmount")) + dItemTotal, sInCardPassword)
                Dim redeemResult = JsonConvert.DeserializeObject(jsonResult)
                If redeemResult("Status") = "BALANCE" Or redeemResult("Status") = "COMPLETE" Then
                    bIsCardRedeemed = True
                Else
                    frmIncardProcess.Show()
                    frmIncardProcess.lblfunction.Text = "INCard Redeem Coupon"
                    frmIncardProcess.ProcessJsonResult(jsonResult)
                    Application.DoEvents()
                    bIsCardRedeemed = False

                End If

                ' Without a session code the method skips to the final False.
                Return bIsCardRedeemed
            End If

        Catch ex As Exception
            FuncLib.CatchError(99004, "Process Error", "IncardCouponRedeem() - " & ex.Message)
            Return False
        End Try
        Return False
    End Function

    ''' <summary>
    ''' Entry point for redeeming the typed number, also reached by Ctrl+Enter.
    ''' </summary>
    Private Sub btnVerify_Click(sender As Object, e As EventArgs) Handles btnRedeemNow.Click
        If txtVoucherNumber.Text = "" Then

            FuncLib.ShowWaitDialog("Please Key In Voucher Number", True, "")
            Exit Sub
        End If

        Dim sCard As String = txtVoucherNumber.Text

        ' A serial voucher already on a payment row of this bill is refused before the server is
        ' contacted; non-serial vouchers may repeat here, subject to the batch limit later.
        If frmPayment.FNBDataSet.AcCSMPayment.Count > 0 Then

            ' stQuotedStr quotes the typed number for the row filter, and only rows with VType
            ' SERIAL count.
            If frmPayment.FNBDataSet.AcCSMPayment.Select("CardNo =" & FuncLib.stQuotedStr(sCard) & "and VType = 'SERIAL'").Length > 0 Then

                FuncLib.ShowWaitDialog("Cannot Redeem Same Voucher Number.", True, "")
                Exit Sub
            End If
        End If

        ' All server checks, rules and the applying of the voucher happen here.
        IncardVerifyVoucher()


    End Sub

    ''' <summary>
    ''' Opens the shared on-screen keyboard captioned for voucher redemption.
    ''' </summary>
    Private Sub btnKeyboard_Click(sender As Object, e As EventArgs) Handles btnKeyboard.Click
        FuncLib.ShowKeyboard("Redeem Voucher", False)
    End Sub

    ''' <summary>
    ''' Shows the card's vouchers in view-only mode with the same coupon setting, then closes this
    ''' form once that list is dismissed.
    ''' </summary>
    Private Sub btnList_Click(sender As Object, e As EventArgs) Handles btnList.Click
        Dim frm As New frmInCardVoucherRedeemList
        frm.IncardNo = txtCardNo.Text
        frm.bIsMainScreenCoupon = bIsMainScreenCoupon
        frm.ViewOnly = True
        ' The list is shown modally with a splash, so Me.Dispose runs only after it closes.
        FuncLib.ShowDialogWithSplash(Me, frm)
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Hands over to the multi-scan redeem form, then closes this form through the close button's
    ''' Dispose.
    ''' </summary>
    Private Sub btnScanMultiple_Click(sender As Object, e As EventArgs) Handles btnScanMultiple.Click
        frmInCardVoucherRedeemMultiple.ShowDialog()
        btnClose.PerformClick()
    End Sub
End Class
