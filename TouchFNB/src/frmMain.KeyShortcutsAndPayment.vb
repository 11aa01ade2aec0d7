' Maps function keys and Ctrl/Alt letter combinations on the main sales form to the same handlers
' its buttons use, and implements those handlers: payment, salesperson and customer selection,
' fast barcode entry, function menu, enquiry, cash drawer, logout and settings. Most handlers
' first pass a permission code to CheckUserAccess and stop when it returns False. Modal lookups
' are shown with Timer1 disabled and re-enabled once they close. The payment handler runs a chain
' of checks on the current sale (the BSAccsm master row and BSAccsD lines), shows frmPayment, and
' then resets the sale and moves to the configured startup screen.
Imports System.IO
Imports Newtonsoft.Json
Imports System.Security.Cryptography
Imports System.Threading
Imports iPay88API
Imports UltimateZip
Imports UltimateFileSystem
Imports SmartAccLibrary.clsLocal
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraEditors
Imports DevExpress.Utils.DPI
Imports BoostApiSDK
Imports SmartIMSConnectionLib
Imports System.Drawing.Printing
Imports System.Data.SqlClient

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

#Region "Partial 1"

    ''' <summary>
    ''' Each shortcut first checks the target button's Enabled state, and for most keys also its
    ''' Visible state, then calls that button's handler or PerformClick. Hidden or disabled buttons
    ''' therefore cannot be reached by keyboard either.
    ''' </summary>
    Private Sub frmMain_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode
            Case Keys.F2
                If btnIncardCustomer.Enabled = False Or btnIncardCustomer.Visible = False Then
                    Exit Sub
                End If
            Case Keys.F3
                If btnCustomer.Enabled = False Or btnCustomer.Visible = False Then
                    Exit Sub
                End If
                btnCustomer_Click(sender, e)
            Case Keys.F4
                If btnSalesPerson.Enabled = False Or btnSalesPerson.Visible = False Then
                    Exit Sub
                End If
                btnSalesPerson_Click(sender, e)
            Case Keys.F5
                If btnQuantity.Enabled = False Or btnQuantity.Visible = False Then
                    Exit Sub
                End If
                btnQuantity_Click(sender, e)
            Case Keys.F6
                If btnPrice.Enabled = False Or btnPrice.Visible = False Then
                    Exit Sub
                End If
                btnPrice_Click(sender, e)
            Case Keys.F7
                If btnDiscount.Enabled = False Or btnDiscount.Visible = False Then
                    Exit Sub
                End If
                btnDiscount_Click(sender, e)
            Case Keys.F8
                If btnPromotion.Enabled = False Then
                    Exit Sub
                End If
                btnPromotion.PerformClick()
            Case Keys.F9
                If btnPayment.Enabled = False Or btnPayment.Visible = False Then
                    Exit Sub
                End If
                btnPayment_Click(sender, e)
            Case Keys.F10
                If btnStockLookup.Enabled = False Or btnMainStockLookUp.Enabled = False Then
                    Exit Sub
                End If
                ' The stock lookup has one handler per sales tab. Tab index 1 uses
                ' btnStockLookUp2_Click, and every other tab uses btnStockLookUp_Click.
                If TCSales.SelectedTabIndex = 1 Then
                    btnStockLookUp2_Click(sender, e)
                Else
                    btnStockLookUp_Click(sender, e)
                End If
            Case Keys.F11
                If btnIncardCustomer.Enabled = False Then
                    Exit Sub
                End If
                btnIncardCustomer_Click(sender, e)
            Case Keys.F12
                If btnFunction.Enabled = False Then
                    Exit Sub
                End If
                btnFunction_Click(sender, e)
            ' Escape goes through the full logout handler, so its checks apply here too: it
            ' refuses while items remain and asks for confirmation.
            Case Keys.Escape
                If btnLogOut.Enabled = False Then
                    Exit Sub
                End If
                btnLogOut_Click(sender, e)
            ' ModifierKeys = Keys.Control is an exact comparison. Ctrl+Shift+A or Ctrl+Alt+A do
            ' not equal Keys.Control, so they fall through without action. The same holds for
            ' every Ctrl or Alt branch below.
            Case Keys.A
                If (ModifierKeys = Keys.Control) Then
                    'Delete All Item
                    If btnDelAll.Enabled = False Then
                        Exit Sub
                    End If
                    btnUndoAll_Click(sender, e)
                End If
            Case Keys.B
                If (ModifierKeys = Keys.Control) Then
                    ShowKeyboard("On Screen Keyboard", False)

                End If
            ' The same letter serves two actions, chosen by modifier: Ctrl+C opens the cash count
            ' and Alt+C closes the counter.
            Case Keys.C
                If (ModifierKeys = Keys.Control) Then
                    'Show Cash Count
                    If btnCashCount.Enabled = False Then
                        Exit Sub
                    End If
                    btnCashCount_Click(sender, e)
                ElseIf (ModifierKeys = Keys.Alt) Then
                    'Close Counter
                    If btnCloseCounter.Enabled = False Then
                        Exit Sub
                    End If
                    btnCloseCounter_Click(sender, e)
                Else

                End If
            Case Keys.D
                If (ModifierKeys = Keys.Control) Then
                    'Delete Current Item
                    If btnDelItem.Enabled = False Then
                        Exit Sub
                    End If
                    btnDelItem_Click(sender, e)
                ElseIf (ModifierKeys = Keys.Alt) Then

                Else

                End If
            Case Keys.E
                If (ModifierKeys = Keys.Control) Then
                    'Enquiry
                    If btnEnquiry.Enabled = False Then
                        Exit Sub
                    End If
                ElseIf (ModifierKeys = Keys.Alt) Then

                Else

                End If
            Case Keys.F
                If (ModifierKeys = Keys.Control) Then
                    'Main Menu for Fast menu button
                    If btnFastMenu.Enabled = False Then
                        Exit Sub
                    End If
                    btnFastMenu.PerformClick()
                ElseIf (ModifierKeys = Keys.Alt) Then

                Else

                End If
            Case Keys.G
                If (ModifierKeys = Keys.Control) Then

                ElseIf (ModifierKeys = Keys.Alt) Then

                Else

                End If
            Case Keys.H
                If (ModifierKeys = Keys.Control) Then
                    'Hold Item
                    If btnHold.Enabled = False Then
                        Exit Sub
                    End If
                    btnHold_Click(sender, e)
                ElseIf (ModifierKeys = Keys.Alt) Then

                Else

                End If
            Case Keys.I
                If (ModifierKeys = Keys.Control) Then
                    'Recall Order Reference
                    btnOrderInfo.PerformClick()
                End If
            Case Keys.J
                If (ModifierKeys = Keys.Control) Then

                End If
            Case Keys.K
                If (ModifierKeys = Keys.Control) Then
                    'Open Drawer
                    If btnOpenDrawer.Enabled = False Then
                        Exit Sub
                    End If
                    btnOpenDrawer_Click(sender, e)
                End If
            Case Keys.M
                If (ModifierKeys = Keys.Control) Then
                    ' Member Login 
                    If btnRMS.Enabled = False Then
                        Exit Sub
                    End If
                    btnRMS.PerformClick()
                End If
            Case Keys.N
                If (ModifierKeys = Keys.Control) Then

                End If
            ' Ctrl+O and Alt+O map to different buttons, each guarded by its own Enabled check.
            Case Keys.O
                If (ModifierKeys = Keys.Control) Then
                    'Main Menu for Shop2Go
                    If btnSolvaDexTop.Enabled = False Then
                        Exit Sub
                    End If
                    btnSolvaDexTop.PerformClick()
                ElseIf (ModifierKeys = Keys.Alt) Then
                    'Open Counter
                    If btnOpenCounter.Enabled = False Then
                        Exit Sub
                    End If
                    btnOpenCounter_Click(sender, e)
                Else

                End If
            Case Keys.P
                If (ModifierKeys = Keys.Control) Then
                    'Reprint Bill
                    If btnReprint.Enabled = False Then
                        Exit Sub
                    End If
                    btnReprint_Click(sender, e)
                End If
            Case Keys.Q
                If (ModifierKeys = Keys.Control) Then
                    ' Member 
                    txtMemberNo_Click(sender, e)
                End If
            Case Keys.R
                If (ModifierKeys = Keys.Control) Then
                    'Retrieve Last
                    If btnRetrieve.Enabled = False Then
                        Exit Sub
                    End If
                    btnRetrieve_Click(sender, e)
                End If
            Case Keys.S
                If (ModifierKeys = Keys.Control) Then
                    'Submit Order
                    If btnSaleScreen.Enabled = False Then
                        Exit Sub
                    End If
                    btnSaleScreen.PerformClick()
                End If
            Case Keys.T
                If (ModifierKeys = Keys.Control) Then
                    ' Staff Attendance 
                    If btnTimeAttendance.Enabled = False Then
                        Exit Sub
                    End If
                Else

                End If
            Case Keys.U
                If (ModifierKeys = Keys.Control) Then
                    'Lock User
                    If btnUserLock2.Enabled = False Then
                        Exit Sub
                    End If
                    btnUserLock_Click(sender, e)

                End If
            Case Keys.W
                If (ModifierKeys = Keys.Control) Then

                End If
            Case Keys.X
                If (ModifierKeys = Keys.Control) Then

                End If
            Case Keys.Y
                If (ModifierKeys = Keys.Control) Then

                End If
            Case Keys.Z
                If (ModifierKeys = Keys.Control) Then
                    'Back Menu
                    If btnUndoAll.Enabled = False Then
                        Exit Sub
                    End If
                    btnUndoAll_Click(sender, e)
                End If
            ' The keys from here on are matched with empty bodies, so pressing them on the form
            ' does nothing in this handler.
            Case Keys.L

            Case Keys.V

            Case Keys.LWin

            Case Keys.RWin

            Case Keys.Apps

            Case Keys.IMEAccept Or Keys.B

            Case Keys.Sleep

            Case Keys.NumPad0

            Case Keys.NumPad1

            Case Keys.NumPad2

            Case Keys.NumPad3

            Case Keys.NumPad4

            Case Keys.NumPad5

            Case Keys.NumPad6

            Case Keys.NumPad7

            Case Keys.NumPad8

            Case Keys.NumPad9

            Case Keys.Multiply

            Case Keys.Add

            Case Keys.Separator

            Case Keys.Subtract

            Case Keys.Decimal

            Case Keys.Divide

            Case Keys.F1

            Case Else

        End Select
    End Sub

    ''' <summary>
    ''' A validation chain runs before the payment dialog opens. Any failing step exits early, and
    ''' steps that exit before Timer1 is disabled leave the timer as it was. After frmPayment
    ''' closes, a completed or cancelled payment clears the sale. The form then switches to the
    ''' configured startup screen.
    ''' </summary>
    Public Sub btnPayment_Click(sender As Object, e As EventArgs) Handles btnPayment.Click
        If CheckUserAccess("10013") = False Then
            Exit Sub
        End If
        ' CheckModGroupAllItem returning True blocks payment.
        If CheckModGroupAllItem() = True Then
            Exit Sub
        End If

        ' This flag lets the survey run at most once per payment attempt. It is cleared right
        ' after frmSurvey is shown.
        IsMainPaymentProcess = True
        If BSAccsD.Count > 0 Then
            Dim drMaster As DataRow = CType(BSAccsm.Current, DataRowView).Row
            ' Example: with Amount = -5.00 and sIsAllowRefundBill = "N", the first branch blocks.
            ' With Amount = 0 and sIsAllowZeroPayment = "N", the second branch blocks. With Amount
            ' = -5.00 and refunds allowed, neither branch fires.
            If CDec(drMaster.Item("Amount")) < 0 And DefaultSetting.sIsAllowRefundBill = "N" Then
                ShowWaitDialog(" Not Allow Refund Bill and Negative Payment.", True, "")
                Exit Sub
            ElseIf CDec(drMaster.Item("Amount")) = 0 And DefaultSetting.sIsAllowZeroPayment = "N" Then
                ShowWaitDialog("  Not Allow ZERO Payment", True, "")
                Exit Sub
            End If


            If ValidateStaffPurchaseAmount() = False Then
                Exit Sub
            End If



            ' For customers in the category checked by CheckPoisonCCategory_EnableCheckMemberInfo,
            ' the member's AcCard row must have both Address1 and ICNo. If either is empty, the
            ' user is offered the profile update. Declining does not block payment.
            If drMaster.Item("IncardNo").ToString <> "" And CheckPoisonCCategory_EnableCheckMemberInfo() = True Then
                Dim dtCheck As DataTable = OpenSql("Select Code,Address1,ICNo from AcCard Where Code = " & stQuotedStr(drMaster.Item("IncardNo").ToString))
                If dtCheck.Rows.Count > 0 Then
                    Dim address As String = dtCheck.Rows(0).Item("Address1").ToString
                    Dim ic As String = dtCheck.Rows(0).Item("ICNo").ToString

                    If address = "" Or ic = "" Then
                        If ShowConfirmDialog("Medicine purchases require customer's IC and Address. Would you like to update now?") = DialogResult.Yes Then
                            ' Errors from the profile update are swallowed. The Finally block
                            ' closes frmIncardCustomer whether or not the update succeeded.
                            Try
                                frmIncardCustomer.OpenUpdateProfile(Me)
                            Catch ex As Exception

                            Finally
                                frmIncardCustomer.Close()
                            End Try
                        End If
                    End If
                End If

            End If
        End If

        ' The serial-number and point checks run even when the sale has no lines. In that case the
        ' handler ends at the Else branch below without opening the payment dialog.
        If DoSerialNumberValidation() = False Then
            Exit Sub
        End If

        If CheckIncardPointValid() = False Then
            Exit Sub
        End If
        Timer1.Enabled = False
        If BSAccsD.Count > 0 Then

            Try
                Dim drMaster As DataRow = CType(BSAccsm.Current, DataRowView).Row
                ' Credit sales need both the customer's own permission for this CardID and the
                ' global IsEnableCreditSales switch. The resulting flag is passed to frmPayment
                ' before it is shown.
                If GetIsCustomerAllowCreditSales(drMaster.Item("CardID").ToString) = True And DefaultSetting.IsEnableCreditSales = "Y" Then
                    frmPayment.IsAllowCreditSales = True
                Else
                    frmPayment.IsAllowCreditSales = False
                End If

                Try
                    ' The window runs up to one day past SurveyEndDate. A campaign whose end date
                    ' is stored at midnight therefore stays active for the whole of that day.
                    Dim dtSurveyMaster As DataTable = OpenSql("Select AcSurveyCampaignID,AcSurveyTemplateMID from AcSurveyCampaign where  GetDate() between SurveystartDate and DATEADD(Day, 1, SurveyEndDate)")

                    ' VB's And evaluates every operand, so the AcCSMSurveyResult query runs
                    ' whenever an active campaign is being checked. The survey is skipped for
                    ' refunds and for a DocumentNo that already has a result.
                    If dtSurveyMaster.Rows.Count > 0 And IsDoneSurvey = False And IsMainPaymentProcess = True And bRefund = False And bIsRefundDeposit = False And OpenSql("Select 1 from AcCSMSurveyResult where DocumentNo = " & stQuotedStr(drMaster.Item("DocumentNo"))).Rows.Count = 0 Then
                        ShowDialogWithSplash(Me, frmSurvey)
                        IsMainPaymentProcess = False
                    End If
                Catch ex As Exception

                End Try

                PromotionUpsell()

                ' A document from another terminal switches back to the local POS connection
                ' string before frmPayment is shown.
                If bIsCrossTerminalDocument = True Then
                    SetLocalPOSConnectionString()
                End If

                frmPayment.ShowDialog()
            Catch ex As Exception
                ' Any exception while preparing or showing the payment dialog is reported with
                ' error code 98980. The code after the Try still runs afterwards.
                CatchError(98980, "Payment Error Please Contact Vendor", ex.Message)
            End Try
        Else
            Timer1.Enabled = True
            Exit Sub
        End If
        Timer1.Enabled = True
        ' A paid sale is done: the next sale begins.
        If bIsPaymentCompleted Then
            UndoNewSales()
        End If

        If DefaultSetting.sAutoLockUser.ToString = "Y" And BSAccsD.Count = 0 Then
            ShowDialogWithSplash(Me, frmUserLock)
        End If
        ' iStartupScreen 0 selects tab 0, and both 1 and 2 select tab 1. Value 3 retrieves the
        ' last sale and 4 opens the wait list. Any other value leaves the screen as it is.
        Select Case DefaultSetting.iStartupScreen
            Case Is = 0
                TCSales.SelectedTabIndex = 0
            Case Is = 1
                TCSales.SelectedTabIndex = 1
            Case Is = 2
                TCSales.SelectedTabIndex = 1
            Case Is = 3
                btnRetrieve_Click(sender, e)
            Case Is = 4
                btnWaitList_Click(Nothing, Nothing)
        End Select
        ' A cancelled payment also clears the sale. Because this runs after the startup-screen
        ' step, the cleared sale is what remains on screen.
        If IsCancelPayment Then
            UndoNewSales()
        End If
    End Sub

    Private Sub btnSalesPerson_Click(sender As Object, e As EventArgs) Handles lblSalesperson.Click, btnSalesPerson.Click

        If CheckUserAccess("10012") = False Then
            Exit Sub
        End If
        ' The label text before the lookup is kept so TrackTrxChange can record the old
        ' salesperson against the new one.
        Dim PreviousSP As String = lblSalesperson.Text
        Timer1.Enabled = False
        Using form As New frmSalesPersonLookup(False)
            ShowDialogWithSplash(Me, form)
        End Using
        TrackTrxChange("MASTER", "SALESPERSON", 0, 0, PreviousSP, "")
        Timer1.Enabled = True

    End Sub

    Private Sub btnCustomer_Click(sender As Object, e As EventArgs) Handles btnCustomer.Click
        If btnCustomer.Visible = False Or btnCustomer.Enabled = False Then
            Exit Sub
        End If
        If CheckUserAccess("10011") = False Then
            Exit Sub
        End If

        ' A redeemed Z007 voucher row in the promotion table is tied to the current customer.
        ' Switching customers is refused while that row exists.
        Dim drs As DataRow() = FNBDataSet.AcCSDPromotionType.Select("AcPromotionSettingID='Z007' And VoucherRedeemAtSales = 'Y'")
        If drs.Length > 0 Then
            ShowWaitDialog("Coupon already applied. Changing Customer Info is Not Allowed.", True, "")
            Exit Sub
        End If

        ' Member transactions (lblInCardId filled) must be cleared through the member path before
        ' a plain customer can be picked.
        If lblInCardId.Text <> "" Then
            ShowWaitDialog("This is an Member Transaction. Please Clear Member to Continue", True, "")
            Exit Sub
        End If
        Dim Previous As String = txtMemberNo.Text
        ' sIsMember is reset before the lookup, so the expiry check below only runs if the lookup
        ' marks the selected customer as a member.
        sIsMember = "N"
        Timer1.Enabled = False
        Using form As New frmCustomerLookup()
            ShowDialogWithSplash(Me, form)
        End Using
        Timer1.Enabled = True

        ' The expiry check reads the card just chosen in txtMemberNo. When both settings are "Y",
        ' the alert message is shown first and then the block message.
        If (DefaultSetting.sAlertMemDateIsDue = "Y" Or DefaultSetting.sBlockMemDateIsDue = "Y") And sIsMember = "Y" Then
            Dim dt As DataTable = OpenSql("Select ExpireDate From AcCard Where Code=" & stQuotedStr(txtMemberNo.Text))
            If dt.Rows(0).Item("ExpireDate") < Today() Then
                If DefaultSetting.sAlertMemDateIsDue = "Y" Then
                    ShowWaitDialog("Member Effective Date Already Expired on " & CDate(dt.Rows(0).Item("ExpireDate")).ToShortDateString & ". Click OK to Continue Transaction.", True, "")
                End If
                ' Blocking reverts the sale to the default card and exits. Card-group and
                ' promotion recalculation are skipped, and the customer change is not tracked.
                If DefaultSetting.sBlockMemDateIsDue = "Y" Then
                    ShowWaitDialog("Member Effective Date Already Expired on " & CDate(dt.Rows(0).Item("ExpireDate")).ToShortDateString & ". Please Re-New In Order To Do Transaction.", True, "")
                    SetMember(DefaultSetting.sDefaultCardId)
                    dt.Dispose()
                    Exit Sub
                End If
            End If
            dt.Dispose()
        End If

        ' sCardGroup is only overwritten when the card row exists. With no matching row, the
        ' previous group value stays in place.
        bIsCardGrpDisc = False
        Dim dtcard As DataTable = OpenSql("Select CardGroupDiscValue,IsCardGroupDisc,CardGroup From AcCard Where Code = " & stQuotedStr(txtMemberNo.Text))
        If dtcard.Rows.Count > 0 Then
            sCardGroup = dtcard.Rows(0).Item("CardGroup").ToString()
        End If
        dtcard.Dispose()

        TrackTrxChange("MASTER", "CUSTOMER", 0, 0, Previous, "")
        ' Promotions are recalculated last, after the customer and card group have been set, so
        ' prices reflect the new customer.
        POSPromotion(False, True)
    End Sub

    ''' <summary>
    ''' This handler follows the same pattern as the customer lookup. Here the mall member card is
    ''' applied from btnMall.Tag before frmMallMember opens, and sIsMember is forced to "Y" without
    ''' an expiry check.
    ''' </summary>
    Private Sub btnPOSMall_Click(sender As Object, e As EventArgs)
        If lblInCardId.Text <> "" Then
            ShowWaitDialog("This is an Member Transaction. Please Clear Member to Continue", True, "")
            Exit Sub
        End If
        Dim Previous As String = txtMemberNo.Text
        sIsMember = "N"
        Timer1.Enabled = False
        SetMember(btnMall.Tag.ToString)
        sIsMember = "Y"
        Using form As New frmMallMember()
            ShowDialogWithSplash(Me, form)
        End Using

        Timer1.Enabled = True
        Dim dtcard As DataTable = OpenSql("Select CardGroupDiscValue,IsCardGroupDisc,CardGroup From AcCard Where Code = " & stQuotedStr(txtMemberNo.Text))
        If dtcard.Rows.Count > 0 Then
            sCardGroup = dtcard.Rows(0).Item("CardGroup").ToString()
        End If
        dtcard.Dispose()
        POSPromotion(False, True)

    End Sub

    Private Sub btnTable_Click(sender As Object, e As EventArgs)

    End Sub

    ''' <summary>
    ''' Single quotes are stripped on every key press, before Enter is tested. The code handed to
    ''' the item lookups therefore never contains one.
    ''' </summary>
    Private Sub txtFastBarcode_KeyDown(sender As Object, e As KeyEventArgs) Handles txtFastBarcode.KeyDown
        txtFastBarcode.Text = txtFastBarcode.Text.Replace("'", "")
        If e.KeyCode = Keys.Enter Then
            If txtFastBarcode.Text = "" Then
                Exit Sub
            End If
            ' sIsWeighing takes priority over sIsWeighingMethod2. Only when both are off is the
            ' text treated as a plain item code with quantity 1, after a 50 ms pause.
            If DefaultSetting.sIsWeighing = "Y" Then
                GetWeighingItem(txtFastBarcode.Text.Trim)
            ElseIf DefaultSetting.sIsWeighingMethod2 = "Y" Then
                GetWeighingMethod2Item(txtFastBarcode.Text.Trim)
            Else
                Thread.Sleep(50)
                SetItem(txtFastBarcode.Text.Trim, 1)
            End If

            ' The box is cleared after each Enter so the next scan starts empty. An empty box on
            ' Enter exits above and is left untouched.
            txtFastBarcode.Text = ""
        ElseIf e.KeyCode = Keys.Up Then
            btnUp_Click(sender, e)
        ElseIf e.KeyCode = Keys.Down Then
            btnDown_Click(sender, e)

        End If
    End Sub

    Private Sub btnChangeMenu_Click(sender As Object, e As EventArgs) Handles btnChangeMenu.Click
        If CheckUserAccess("10028") = False Then
            Exit Sub
        End If
        Timer1.Enabled = False
        ShowDialogWithSplash(Me, frmChangeMenu)
        Timer1.Enabled = True
    End Sub

    Private Sub btnMultiPrinter_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub btnFunction_Click(sender As Object, e As EventArgs) Handles btnFunction.Click
        If CheckUserAccess("10009") = False Then
            Exit Sub
        End If
        ' The current tab is hidden before the function tab is shown and selected as index 2.
        ' MenuButtonRefresh then updates the buttons on that page.
        TCSales.SelectedTab.Visible = False
        tiFunction.Visible = True
        TCSales.SelectedTabIndex = 2
        MenuButtonRefresh()
    End Sub

    Private Sub btnEnquiry_Click(sender As Object, e As EventArgs) Handles btnEnquiry.Click
        If CheckUserAccess("10019") = False Then
            Exit Sub
        End If

        Try
            ' frmKiosk2 is a shared default instance. Its exit button is made visible each time it
            ' is opened from here, and any failure is reported as a connection error with code
            ' 51009.
            frmKiosk2.btnExit.Visible = True
            frmKiosk2.ShowDialog()
        Catch ex As Exception
            CatchError(51009, "Connection Error ", ex.Message)
        End Try
    End Sub
    Private Sub btnOpenDrawer_Click(sender As Object, e As EventArgs) Handles btnOpenDrawer.Click
        If CheckUserAccess("10020") = False Then
            Exit Sub
        End If

        ' KickDrawer is called with False here.
        KickDrawer(False)
    End Sub

    ''' <summary>
    ''' Logout is refused while sale lines exist. After confirmation, frmLogin is shown, the
    ''' fingerprint reader is restarted for it, this form is disposed, and the customer display is
    ''' shut down.
    ''' </summary>
    Private Sub btnLogOut_Click(sender As Object, e As EventArgs) Handles btnLogOut.Click
        If BSAccsD.Count > 0 Then
            ShowWaitDialog("Please Delete All the Items Before Logout.", True, "")
            Exit Sub
        End If
        If ShowConfirmDialog("Are You Sure to Log Out the System?") = DialogResult.Yes Then
            frmLogin.Show()

            ' OnCaptured on frmLogin receives fingerprint captures. If the reader cannot be opened
            ' or capture cannot start, this form is closed.
            If FingerPrintDeviceInitialise() = True Then
                If OpenReader() = False Then
                    Me.Close()
                End If
                If StartCaptureAsync(AddressOf frmLogin.OnCaptured) = False Then
                    Me.Close()
                End If
            End If

            ' The remaining statements in this method still run after Dispose. They reach other
            ' forms and DefaultSetting.
            Me.Dispose()
            If DefaultSetting.sIsLinkScreenDisplay = "Y" Then

                Try
                    ' A missing libvlc folder under the startup path triggers a download using the
                    ' file names held on frmLogin, followed by the closing customer-display text.
                    If Directory.Exists(Application.StartupPath & "\libvlc") = False Then

                        Using form As New frmFileDownload(frmLogin.strRemoteFullFileName, frmLogin.strLocalFullFileName, "1", "0")
                            ShowDialogWithSplash(Me, form)
                        End Using

                        CustomerDisplay(DefaultSetting.sDisplayClose1, DefaultSetting.sDisplayClose2)

                    End If
                Catch ex As Exception

                    CatchError(51009, "Connection Error ", ex.Message)
                End Try

            End If


            ' sIsUseNewScreenDisplay chooses which display form receives CloseCounter.
            If DefaultSetting.sIsLinkScreenDisplay = "Y" Then
                If DefaultSetting.sIsUseNewScreenDisplay = "Y" Then
                    frmDisplay2.CloseCounter()
                Else
                    frmDisplay.CloseCounter()
                End If
            End If
            ' Focus returns to the login user name, and the login form refreshes its counter
            ' status before the socket keep-alive call.
            frmLogin.txtUserName.Focus()
            frmLogin.ShowCounterStatus()
            ClientSocketKeepAlive()
        End If

    End Sub

    Private Sub btnUser_Click(sender As Object, e As EventArgs) Handles btnUser.Click
        If btnUser.Visible = False Or btnUser.Enabled = False Then
            Exit Sub
        End If
        If CheckUserAccess("10021") = False Then
            Exit Sub
        End If
        Using form As New frmUserSetting
            form.ShowDialog()
        End Using
    End Sub

    Private Sub btnMainSalesPerson_Click(sender As Object, e As EventArgs)

    End Sub

    ''' <summary>
    ''' frmCardFile is opened as a modal dialog once the permission check passes.
    ''' </summary>
    Private Sub btnMainCustomer_Click(sender As Object, e As EventArgs) Handles btnMainCustomer.Click
        If CheckUserAccess("10023") = False Then
            Exit Sub
        End If
        frmCardFile.ShowDialog()

    End Sub

    Private Sub btnMainTable_Click(sender As Object, e As EventArgs)

    End Sub

    ''' <summary>
    ''' The settings wizard runs in a Using block, so a fresh instance is created for each visit and
    ''' disposed on close.
    ''' </summary>
    Private Sub btnSetting_Click(sender As Object, e As EventArgs) Handles btnSetting.Click
        If btnSetting.Visible = False Or btnSetting.Enabled = False Then
            Exit Sub
        End If
        If CheckUserAccess("10025") = False Then
            Exit Sub
        End If
        Using form As New frmSetupWizard

            ShowDialogWithSplash(Me, form)
        End Using
    End Sub

    Private Sub btnCatPos_Click(sender As Object, e As EventArgs) Handles btnCatPos.Click

    End Sub

    Private Sub btnProductPos_Click(sender As Object, e As EventArgs) Handles btnProductPos.Click

    End Sub

#End Region

#Region "Partial 2"


    Public Sub btnReservation_Click(sender As Object, e As EventArgs)

    End Sub
    Private Sub btnTakeWay_Click(sender As Object, e As EventArgs)

    End Sub
#End Region

End Class
