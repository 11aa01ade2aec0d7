' Handles the main POS form's report, cash and lock buttons, the modifier panel, the numeric
' keypad, the startup screen and the cash-limit alert. A modifier session starts in
' btnModifier_Click, which finds the parent item's barcode, loads its modifier groups through
' CheckExistModifier and opens tab 3. The group buttons (btnModGrp1_Click) then fill the item
' page, and the modifier buttons (btnMod1_Click) add lines through SetModifier. These handlers
' share form-level state: sCurModItem, iCurPositionNo, iModQty, sIsFixModGrpQty, sStkModItem and
' sModNextModItem, plus the page numbers kept in btnModGroupNUmber and lblModPage. frmMain_Shown
' runs the startup sequence and ends with CheckCashLimit, which recolours the scrolling ticker
' once the shift's cash passes the alert limit.
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors
Imports System.Drawing.Bitmap
Imports DevExpress.XtraBars.Docking2010
Imports System.Drawing
Imports System.Data.OleDb

Imports System.IO.Ports

Imports DevExpress.XtraBars
Imports DevExpress.XtraLayout
Imports DevExpress.XtraLayout.Utils
Imports DevExpress.XtraReports.UI
Imports RockeyARM
Imports SarawakPayAPI
Imports Stimulsoft.Report
Imports Atp.FileSystem
Imports DPUruNet
Imports UltimateFileSystem
Imports Vlc.DotNet.Forms
Imports System.Printing
Imports System.Text.RegularExpressions
Imports System.Net.Mail

Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq
Imports MailBee
Imports MailBee.Mime
Imports System.Web

Imports iPay88API
Imports iPay88API.Logo
Imports System.Drawing.Drawing2D
Imports System.Net.Http
Imports System.Net.Http.Headers
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Columns

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form


    Private Sub btnPreviewReport_Click(sender As Object, e As EventArgs) Handles btnPreviewReport.Click
        If CheckUserAccess("10017") = False Then Exit Sub
        Using Report As New frmPreviewReport
            Report.ShowDialog()
        End Using
    End Sub

    Public Sub btnCashCount_Click(sender As Object, e As EventArgs) Handles btnCashCount.Click
        If CheckUserAccess("10016") = False Then Exit Sub
        Using CashCount As New frmCashCount
            CashCount.ShowDialog()
        End Using
    End Sub

    Public Sub btnCashInOut_Click(sender As Object, e As EventArgs) Handles btnCashInOut.Click
        If CheckUserAccess("10015") = False Then Exit Sub
        Using CashInOut As New frmCshInOut
            CashInOut.ShowDialog()
        End Using
    End Sub


    ''' <summary>
    ''' After the lock dialog returns, the current sales master row is stamped with the cashier now
    ''' logged in, but only when both settings ask for it. Button visibility and the BIR panel are
    ''' then rebuilt for that cashier, so a different user gets their own layout.
    ''' </summary>
    Public Sub btnUserLock_Click(sender As Object, e As EventArgs) Handles btnUserLock2.Click
        ShowDialogWithSplash(Me, frmUserLock)
        If DefaultSetting.sAddUserToSm = "Y" Then
            If DefaultSetting.iUserToSm = 1 Then
                Dim drBS As DataRow = CType(Me.BSAccsm.Current, DataRowView).Row
                drBS.BeginEdit()
                drBS.Item("SalesPerson") = frmLogin.sCashier
                drBS.EndEdit()
            End If
        End If

        ' Rows(0) is read below, so the logged-in cashier must have a row in acPersonal.
        Dim dt As DataTable = FuncLib.OpenSql("Select * from acPersonal Where Code=" & FuncLib.stQuotedStr(frmLogin.sCashier))

        ' A template is used only when the column is non-null, non-empty and not a single space.
        ' Any other value makes every button visible.
        If Not IsDBNull(dt.Rows(0).Item("acPOSSysModuleButtonVisibilityTemplateMID")) AndAlso dt.Rows(0).Item("acPOSSysModuleButtonVisibilityTemplateMID").ToString <> String.Empty AndAlso CBool((dt.Rows(0).Item("acPOSSysModuleButtonVisibilityTemplateMID") <> " ").ToString) Then
            UserButtonVisibility.Instance.ReadUserButtonVisibilty(frmLogin.sCashier)
            UserButtonVisibility.Instance.DoFormVisibility(Me)
        Else
            AllVisibleButton()
        End If

        ' The BIR panel is shown only when the cashier holds the SysModuleUser right for TranID
        ' 10264.
        Dim dtts As DataTable = FuncLib.OpenSql("Select 1 from SysModuleUser where Usercode  = " & FuncLib.stQuotedStr(frmLogin.sCashier) & " and TranID  = '10264'")

        If dtts.Rows.Count = 0 Then
            pnlBIR.Visible = False
        Else
            pnlBIR.Visible = True
        End If

    End Sub


    ''' <summary>
    ''' Returns True, after showing the reason, when the current detail line's price or discount
    ''' must not be edited. The checks run in order (promo discount, quantity discount, mix and
    ''' match, purchase with purchase), and only the first match is reported. DiscountPromo must be
    ''' numeric for CDec.
    ''' </summary>
    Private Function CheckItemPromotion() As Boolean

        Dim drBS As DataRow = CType(Me.BSAccsD.Current, DataRowView).Row

        If CDec(drBS.Item("DiscountPromo")) <> 0 Then
            ShowWaitDialog("This is Promotion Discount Item, cannot Change Price or Discount", True, "")
            Return True
        ElseIf drBS.Item("IsStkQty").ToString = "Y" Then
            ShowWaitDialog("This is Quantity Discount Item, cannot Change Price or Discount", True, "")
            Return True
        ElseIf drBS.Item("MixId").ToString <> "" Then
            ShowWaitDialog("This is Mix and Match Discount Item, cannot Change Price or Discount", True, "")
            Return True
        ElseIf drBS.Item("IsPWP").ToString = "Y" Then
            ShowWaitDialog("This is Purchase with Purchase Item, cannot Change Price or Discount", True, "")
            Return True
        Else
            Return False
        End If

    End Function
    ''' <summary>
    ''' Same pattern as CheckItemPromotion, but for quantity-discount, mix-and-match and
    ''' buy-1-free-1 lines, where only the last item may be changed. True means the caller should
    ''' stop.
    ''' </summary>
    Private Function CheckQtyMixDiscount() As Boolean

        Dim drBS As DataRow = CType(Me.BSAccsD.Current, DataRowView).Row
        If drBS.Item("IsStkQty").ToString = "Y" Then
            ShowWaitDialog("This is Quantity Discount Item, Only Allow to Change Last Item Price, Discount, Quantity or Delete", True, "")
            Return True
        ElseIf drBS.Item("MixId").ToString <> "" Then
            ShowWaitDialog("This is Mix and Match Discount Item, Only Allow to Change Last Item Price, Discount, Quantity or Delete", True, "")
            Return True
        ElseIf drBS.Item("IsFreeOne").ToString = "Y" Then
            ShowWaitDialog("This is Buy 1 Free 1 Item, Only Allow to Change Last Item Price, Discount, Quantity or Delete", True, "")
            Return True
        Else
            Return False
        End If

    End Function
    ''' <summary>
    ''' Unlike the two checks above, this scans every row of AcCSD rather than the current line. A
    ''' single purchase-with-purchase row anywhere in the bill returns True.
    ''' </summary>
    Private Function CheckAllItemPromotion() As Boolean

        Dim dt As DataTable = New DataTable
        dt = Me.FNBDataSet.AcCSD
        Dim rows() As DataRow
        rows = dt.Select("IsPwp = 'Y'")
        If rows.Length <> 0 Then
            ShowWaitDialog("Purchase with Purchase Item Detected,Only Allow to Change Last Item Price, Discount or Quantity", True, "")
            Return True
        End If

        Return False

    End Function

    Private Sub TCSales_Click(sender As Object, e As EventArgs) Handles TCSales.Click
        ' The function tab is hidden whenever the user is on the fast-menu tab (0) or the barcode
        ' tab (1).
        If (TCSales.SelectedTabIndex = 0) Or (TCSales.SelectedTabIndex = 1) Then
            tiFunction.Visible = False
        End If
    End Sub
#Region "Utilities"
    Private Sub btnMenu_Click(sender As Object, e As EventArgs)
        If CheckUserAccess("10041") = False Then Exit Sub
        Using frmMenu As New frmMenu
            ShowDialogWithSplash(Me, frmMenu)
        End Using
    End Sub
#End Region

#Region "Sales"

    ''' <summary>
    ''' Under the iRockey = 2 login mode, reprint, payment, position, picture, drawer, cash and
    ''' counter buttons are all disabled. Buttons not listed here stay as they were.
    ''' </summary>
    Private Sub SetOrderScreen()
        If frmLogin.iRockey = 2 Then
            btnReprint.Enabled = False

            btnPayment.Enabled = False

            btnCatPos.Enabled = False
            btnProductPos.Enabled = False

            btnItemPic.Enabled = False

            btnOpenDrawer.Enabled = False
            btnCashInOut.Enabled = False
            btnCashCount.Enabled = False


            btnOpenCounter.Enabled = False
            btnCloseCounter.Enabled = False
        End If

    End Sub

    Private Sub btnItemPic_Click(sender As Object, e As EventArgs) Handles btnItemPic.Click


    End Sub

    Private Sub btnSalesScreen_Click(sender As Object, e As EventArgs) Handles btnSaleScreen.Click
        ' Startup modes 0, 2, 3 and 4 return to the fast-menu tab, and modes 1 and 5 return to the
        ' barcode tab.
        Select Case DefaultSetting.iStartupScreen
            Case 0, 2, 3, 4 '0=normal screen, 1 = barcode screen, 2=go straight into table screen
                tiFast.Visible = True
                TCSales.SelectedTabIndex = 0
            Case 1, 5
                tiBarcode.Visible = True
                TCSales.SelectedTabIndex = 1
        End Select

        ' Basic retail always overrides the startup mode and lands on the barcode tab.
        If frmLogin.sBasicRetail = True Then
            tiBarcode.Visible = True
            TCSales.SelectedTabIndex = 1
        End If

        MenuButtonRefresh()
        tiFunction.Visible = False
        Me.Refresh()

    End Sub

#Region "Modifier"



    ''' <summary>
    ''' Moves to the next modifier-group page, capped at page 5. The counter goes up here even
    ''' though the button is named Down; btnModGrpUp_Click is its counterpart.
    ''' </summary>
    Private Sub Button36_Click(sender As Object, e As EventArgs) Handles btnModGrpDown.Click
        If CInt(btnModGroupNUmber.Text) < 5 Then
            btnModGroupNUmber.Text = (CInt(btnModGroupNUmber.Text) + 1).ToString
            SetModifierMenu()
        End If
        txtCustomModifier.Focus()

    End Sub
    Private Sub btnModifierKeyboard_Click(sender As Object, e As EventArgs) Handles btnModifierKeyboard.Click
        txtCustomModifier.Focus()
        ShowKeyboard("Custom Modifier / Comments", False)
    End Sub

    Private Sub btnModiferClose_Click(sender As Object, e As EventArgs)

        tiModifier.Visible = False
        Me.Refresh()
        MenuButtonRefresh()
    End Sub
    ''' <summary>
    ''' Shared handler for the nine group buttons. All nine are reset to grey first so that only the
    ''' clicked one shows blue.
    ''' </summary>
    Private Sub btnModGrp1_Click(sender As Object, e As EventArgs) Handles btnModGrp1.Click, btnModGrp2.Click, btnModGrp3.Click, btnModGrp4.Click, btnModGrp5.Click, btnModGrp6.Click, btnModGrp7.Click, btnModGrp8.Click, btnModGrp9.Click
        Dim btn As SimpleButton = CType(sender, SimpleButton)

        btnModGrp1.BackgroundImage = My.Resources.box90x45___roundedgrey
        btnModGrp1.ForeColor = Color.FromArgb(144, 156, 180)
        btnModGrp2.BackgroundImage = My.Resources.box90x45___roundedgrey
        btnModGrp2.ForeColor = Color.FromArgb(144, 156, 180)
        btnModGrp3.BackgroundImage = My.Resources.box90x45___roundedgrey
        btnModGrp3.ForeColor = Color.FromArgb(144, 156, 180)
        btnModGrp4.BackgroundImage = My.Resources.box90x45___roundedgrey
        btnModGrp4.ForeColor = Color.FromArgb(144, 156, 180)
        btnModGrp5.BackgroundImage = My.Resources.box90x45___roundedgrey
        btnModGrp5.ForeColor = Color.FromArgb(144, 156, 180)
        btnModGrp6.BackgroundImage = My.Resources.box90x45___roundedgrey
        btnModGrp6.ForeColor = Color.FromArgb(144, 156, 180)
        btnModGrp7.BackgroundImage = My.Resources.box90x45___roundedgrey
        btnModGrp7.ForeColor = Color.FromArgb(144, 156, 180)
        btnModGrp8.BackgroundImage = My.Resources.box90x45___roundedgrey
        btnModGrp8.ForeColor = Color.FromArgb(144, 156, 180)
        btnModGrp9.BackgroundImage = My.Resources.box90x45___roundedgrey
        btnModGrp9.ForeColor = Color.FromArgb(144, 156, 180)

        btn.BackgroundImage = My.Resources.box90x45___roundedblue
        btn.ForeColor = Color.White

        'Check Modifier Item is it is able to click next modifier group
        If btn.Text = "" Then Exit Sub

        ' The block runs only when modifier quantity is still outstanding and a different group
        ' was clicked. sCurModItem still holds the previous group at this point, since it is
        ' updated further down.
        If iModQty > 0 And sCurModItem <> btn.Text Then
            Dim drBS As DataRow = CType(Me.BSAccsD.Current, DataRowView).Row
            Dim iPositionNo As Integer = drBS.Item("PositionNo")
            ' Modifier lines have an empty RecNo and share the PositionNo of their parent item.
            ' Filtering on RecNo <> '' therefore returns the parent row, whose barcode is the one
            ' needed.
            Dim drCItem() As DataRow = FNBDataSet.Tables("AcCSD").Select("RecNo <> '' And PositionNo =" & iPositionNo.ToString)
            Dim sBarcode As String = drCItem(0).Item("Barcode").ToString

            GetModifierInfo(btn.Text)
            If sIsFixModGrpQty = "Y" Then
                Dim dtFixModGrpQty As DataTable = OpenSql("Select ModifierGroupQty From AcModifierItem Where ModifierGroup=" & stQuotedStr(sCurModItem) & " And Barcode =" & stQuotedStr(sBarcode))
                If CInt(dtFixModGrpQty.Rows(0).Item("ModifierGroupQty")) <> 0 Then
                End If
                dtFixModGrpQty.Dispose()
            End If


        End If

        lblModGroup.Text = btn.Text

        ' The group's printer is carried in the button's Tag and is later passed to SetModifier
        ' from this label.
        lblModGrpPrinter.Text = btn.Tag.ToString

        SetModifierItem()

        ' Group info and quantity are reloaded for the new group only after its item page has been
        ' drawn.
        sCurModItem = btn.Text
        GetModifierInfo(sCurModItem)

        CheckModGroupQty(sCurModItem)

        txtCustomModifier.Focus()
    End Sub
    ''' <summary>
    ''' With no detail lines, all modifier groups are offered. Otherwise the groups are filtered for
    ''' the current item's barcode.
    ''' </summary>
    Private Sub btnModifier_Click(sender As Object, e As EventArgs) Handles btnModifier.Click, btnModifier1.Click
        If BSAccsD.Count <= 0 Then
            CheckExistModifier("")

        Else
            Dim sRecNo As String = ""
            Dim sBarcode As String
            Dim dr As DataRow = CType(BSAccsD.Current, DataRowView).Row
            Dim iPositionNo As Integer


            sRecNo = dr.Item("RecNo").ToString
            iPositionNo = dr.Item("PositionNo")
            ' iCurPositionNo is recorded so that btnMod1_Click can tell when the selected line has
            ' changed.
            iCurPositionNo = iPositionNo
            ' An empty RecNo marks a modifier line, so the barcode comes from its parent row at
            ' the same PositionNo. For example, a coffee at PositionNo 3 with a "less sugar" line
            ' at PositionNo 3 resolves to the coffee's barcode. Such a parent row must exist, or
            ' drCItem(0) fails.
            If sRecNo = "" Then 'Modifier Item
                Dim drCItem() As DataRow = FNBDataSet.Tables("AcCSD").Select("RecNo <> '' And PositionNo =" & iPositionNo.ToString)

                sBarcode = drCItem(0).Item("Barcode").ToString
            Else
                sBarcode = dr.Item("Barcode").ToString
            End If

            ' When no pending starting group is set, the item's configured first modifier group,
            ' if any, is used.
            If sStkModItem = "" Then
                Dim dtFirstMod As DataTable = OpenSql("Select FirstModifierGroup as NextModifierGroup From AcStkAllFirstModGrp Where Barcode=" & stQuotedStr(sBarcode))
                If dtFirstMod.Rows.Count > 0 Then
                    sStkModItem = dtFirstMod.Rows(0).Item("NextModifierGroup").ToString
                End If
            End If
            CheckExistModifier(sBarcode)

        End If


        SetModifierMenu()

        tiModifier.Visible = True
        TCSales.SelectedTabIndex = 3

        ' A known starting group jumps straight to it through GoNextModifier. Otherwise the first
        ' group button is clicked in code, so that the page and labels are filled.
        If sStkModItem <> "" Then
            sModNextModItem = sStkModItem
            GoNextModifier()
        Else
            btnModGrp1_Click(btnModGrp1, Nothing)
        End If
        txtCustomModifier.Focus()
        MenuButtonRefresh()

    End Sub

    ''' <summary>
    ''' Loads dtModifierGroup with the groups offered for a barcode. A barcode found in
    ''' dtModifierItem gets only the groups linked to it in AcModifierItem; a blank or unlinked
    ''' barcode gets every group. Both lists are ordered by code.
    ''' </summary>
    Private Sub CheckExistModifier(sBarcode As String)
        Dim sSql As String

        If sBarcode <> "" Then
            Dim dr() As DataRow = dtModifierItem.Select("Barcode = " & stQuotedStr(sBarcode))
            If dr.Length <> 0 Then
                sSql = "Select Code,Printer from AcModifierGroup where code in(Select ModifierGroup from AcModifierItem Where Barcode =" & stQuotedStr(sBarcode) & ") order by code"
            Else
                sSql = "Select code,Printer from AcModifierGroup order by code"
            End If
        Else
            sSql = "Select code,Printer from AcModifierGroup order by code"
        End If

        Dim adp As New SqlDataAdapter(sSql, frmLogin.ConnectionString)
        ' Clearing first stops groups from an earlier item being kept alongside the new ones.
        dtModifierGroup.Clear()
        adp.Fill(dtModifierGroup)
        adp.Dispose()

    End Sub
    ''' <summary>
    ''' Shared handler for the 36 modifier item buttons. A blank button, an empty bill, an applied
    ''' coupon or an attached payment link or Lalamove order each stop the click before anything is
    ''' added.
    ''' </summary>
    Private Sub btnMod1_Click(sender As Object, e As EventArgs) Handles btnMod1.Click, btnMod2.Click, btnMod3.Click, btnMod4.Click, btnMod5.Click, btnMod6.Click, btnMod7.Click, btnMod8.Click, btnMod9.Click, btnMod10.Click, btnMod11.Click, btnMod12.Click, btnMod13.Click, btnMod14.Click, btnMod15.Click, btnMod16.Click, btnMod17.Click, btnMod18.Click, btnMod19.Click, btnMod20.Click, btnMod21.Click, btnMod22.Click, btnMod23.Click, btnMod24.Click, btnMod25.Click, btnMod26.Click, btnMod27.Click, btnMod28.Click, btnMod29.Click, btnMod30.Click, btnMod31.Click, btnMod32.Click, btnMod33.Click, btnMod34.Click, btnMod35.Click, btnMod36.Click
        Dim btn As SimpleButton = CType(sender, SimpleButton)
        If btn.Text = "" Then Exit Sub
        If BSAccsD.Count < 1 Then Exit Sub

        If IsCouponApplied() Then Exit Sub
        If IsPaymentLinkOrLalamoveAttached() Then Exit Sub


        Dim dr As DataRow = CType(BSAccsD.Current, DataRowView).Row
        ' If the user has moved to another detail line since the last click, group info and
        ' remaining quantity are reloaded for that line before the quantity test.
        If iCurPositionNo = CInt(dr.Item("PositionNo")) Then

        Else
            iCurPositionNo = dr.Item("PositionNo")
            GetModifierInfo(lblModGroup.Text)

            CheckModGroupQty(lblModGroup.Text)

        End If
        ' A fixed-quantity group with nothing left (iModQty = 0) refuses further picks.
        If sIsFixModGrpQty = "Y" And iModQty = 0 Then
            ShowWaitDialog("Cannot Exceed Modifier Fixed Quantity Item", True, "")
        Else
            ' Passes the printer from the group label. If that call throws, the modifier is added
            ' again with printer 0.
            Try
                SetModifier(btn.Text, btn.Tag.ToString, lblModGrpPrinter.Text)
            Catch
                SetModifier(btn.Text, btn.Tag.ToString, 0)
            End Try


            ' Once a fixed-quantity group is used up and no follow-on group is queued, the panel
            ' closes on its own. Otherwise focus returns to the fast barcode box for further
            ' input.
            If sModNextModItem = "" And iModQty = 0 And sIsFixModGrpQty = "Y" Then
                btnModiferClose_Click(Nothing, Nothing)
            Else
                txtFastBarcode.Focus()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Adds free-text modifier text with no tag and printer 0, then clears the box so Enter can add
    ''' the next comment.
    ''' </summary>
    Private Sub btnModAdd_Click(sender As Object, e As EventArgs) Handles btnModAdd.Click
        If txtCustomModifier.Text <> "" Then
            Try
                SetModifier(txtCustomModifier.Text, "", 0)
            Catch
                SetModifier(txtCustomModifier.Text, "", 0)
            End Try

            txtCustomModifier.Text = ""
        End If
        txtFastBarcode.Focus()

    End Sub

    ''' <summary>
    ''' Item pages run from 1 to 3. Up and down only change the page inside that range, then redraw
    ''' through SetModifierItem.
    ''' </summary>
    Private Sub btnModUp_Click(sender As Object, e As EventArgs) Handles btnModUp.Click
        If CInt(lblModPage.Text) < 3 Then
            lblModPage.Text = (CInt(lblModPage.Text) + 1).ToString
            SetModifierItem()
        End If
        txtCustomModifier.Focus()

    End Sub

    Private Sub btnModDown_Click(sender As Object, e As EventArgs) Handles btnModDown.Click
        If CInt(lblModPage.Text) > 1 Then
            lblModPage.Text = (CInt(lblModPage.Text) - 1).ToString
            SetModifierItem()
        End If
        txtCustomModifier.Focus()

    End Sub

    Private Sub btnMainModifier_Click(sender As Object, e As EventArgs)


    End Sub

    ''' <summary>
    ''' Pressing Enter in the custom modifier box works like pressing Add.
    ''' </summary>
    Private Sub txtCustomModifier_KeyDown(sender As Object, e As KeyEventArgs) Handles txtCustomModifier.KeyDown
        If e.KeyCode = Keys.Enter Then
            btnModAdd_Click(Nothing, Nothing)
        End If

    End Sub

    ''' <summary>
    ''' A line whose RecNo and Barcode are both empty is treated as a modifier line. True tells the
    ''' caller to block quantity, price and discount edits on it.
    ''' </summary>
    Private Function checkModifierItem() As Boolean
        Dim dr As DataRow = CType(Me.BSAccsD.Current, DataRowView).Row
        If dr.Item("RecNo").ToString = "" And dr.Item("Barcode").ToString = "" Then
            ShowWaitDialog("It is a Modifier Item. Cannot Change Quantity, Price and Discount", True, "")
            Return True
        Else
            Return False
        End If
    End Function

#End Region


    Private Sub btnItemModifier_Click(sender As Object, e As EventArgs) Handles btnItemModifier.Click


    End Sub

#End Region

#Region "Keypad"

    ''' <summary>
    ''' Shared handler for the digit and dot keys. It appends the key's caption to txtBarcode and
    ''' moves the caret to the end, so the next key appends as well.
    ''' </summary>
    Private Sub btn0_MouseClick(sender As Object, e As MouseEventArgs) Handles btn0.MouseClick, btn9.MouseClick, btn8.MouseClick, btn7.MouseClick, btn6.MouseClick, btn5.MouseClick, btn4.MouseClick, btn3.MouseClick, btn2.MouseClick, btn1.MouseClick, btnDot.MouseClick
        Dim btn As SimpleButton = CType(sender, SimpleButton)

        txtBarcode.Text = txtBarcode.Text & btn.Text
        txtBarcode.Focus()
        Dim Length As Integer = txtBarcode.Text.Length
        txtBarcode.Select(Length, Length)

    End Sub

    Private Sub btnBackSpace_MouseClick(sender As Object, e As MouseEventArgs) Handles btnBackSpace.MouseClick
        ' Removes the last character with Mid. An empty box is left as it is, but the caret is
        ' still reset.
        If Len(txtBarcode.Text) > 0 Then
            txtBarcode.Text = Mid(txtBarcode.Text, 1, Len(txtBarcode.Text) - 1)
        End If
        txtBarcode.Focus()
        Dim Length As Integer = txtBarcode.Text.Length
        txtBarcode.Select(Length, Length)
    End Sub

#End Region

    ''' <summary>
    ''' Goes back one modifier-group page, stopping at page 1.
    ''' </summary>
    Private Sub btnModGrpUp_Click(sender As Object, e As EventArgs) Handles btnModGrpUp.Click
        If CInt(btnModGroupNUmber.Text) > 1 Then
            btnModGroupNUmber.Text = (CInt(btnModGroupNUmber.Text) - 1).ToString
            SetModifierMenu()
        End If
        txtCustomModifier.Focus()

    End Sub
#Region "OK"
    Private Sub btnOK_Click(sender As Object, e As EventArgs) Handles btnOK.Click
        If txtBarcode.Text = "" Then Exit Sub
        ' Single quotes are stripped from the entered code before any lookup.
        txtBarcode.Text = txtBarcode.Text.Replace("'", "")

        ' The two weighing modes take precedence in this order. Only when neither is on is the
        ' code added as a normal item with quantity 1.
        If DefaultSetting.sIsWeighing = "Y" Then
            GetWeighingItem(txtBarcode.Text.Trim)
            Exit Sub
        End If

        If DefaultSetting.sIsWeighingMethod2 = "Y" Then
            GetWeighingMethod2Item(txtBarcode.Text.Trim)
            Exit Sub
        End If


        SetItem(txtBarcode.Text.Trim, 1)


    End Sub
#End Region

    ''' <summary>
    ''' Startup sequence run once the form is shown. With open-counter mode on, a closed counter or
    ''' shift ends the sequence here, so the startup screen, the watchers, the timers and the
    ''' cash-limit check are all skipped.
    ''' </summary>
    Public Sub frmMain_Shown(sender As Object, e As EventArgs) Handles Me.Shown


        If DefaultSetting.sIsUseOpenCounter = "Y" Then
            SetCounterButton()

            If DefaultSetting.sCounterStatus = "C" Or DefaultSetting.sShiftStatus = "C" Then
                Exit Sub
            End If
        Else
            btnOpenCounter.Visible = False
            btnCloseCounter.Visible = False
        End If

        If DefaultSetting.sEISIsLink = "Y" Then
            btnEISResubmit.Visible = True
        End If

        ' Mode 2 opens the table screen, mode 3 retrieve and mode 4 the wait list, each on top of
        ' the fast tab. Any other mode leaves the tabs unchanged.
        Select Case DefaultSetting.iStartupScreen
            Case 0
                tiFast.Visible = True
                tiBarcode.Visible = False
                TCSales.SelectedTabIndex = 0
                btnFastMenu.Visible = False
                btnSaleScreen.Visible = True
            Case 1
                tiBarcode.Visible = True
                TCSales.SelectedTabIndex = 1
                btnFastMenu.Visible = True
                btnSaleScreen.Visible = False
            Case 2
                tiFast.Visible = True
                tiBarcode.Visible = False
                btnFastMenu.Visible = False
                btnSaleScreen.Visible = True
                btnTable_Click(sender, e)
            Case 3
                tiFast.Visible = True
                btnFastMenu.Visible = False
                btnSaleScreen.Visible = True
                btnRetrieve_Click(sender, e)
            Case 4
                tiFast.Visible = True
                btnFastMenu.Visible = False
                btnSaleScreen.Visible = True
                btnWaitList_Click(sender, e)
        End Select

        DoOnlineOrderFileWatcher()

        ' The Lalamove print timer and the payment logger are both given the current cashier
        ' before they run.
        LalamoveAutoPrintContainer.GetInstance().CashierName = frmLogin.sCashier
        LalamoveAutoPrintContainer.GetInstance().StartTimer()

        PaySysLoggerInfoContainer.GetInstance().CashierName = frmLogin.sCashier
        PaySysLoggerInfoContainer.GetInstance().TerminalID = DefaultSetting.sTerminal

        ' A restore file is checked only when no counter is open.
        Dim counteropen As Boolean = CheckOpenCounter()
        If counteropen = False Then
            CheckRestoreFile("")
        End If

        ' The logout timer is armed only when today is the business cut-off date and the counter
        ' is open.
        If DefaultSetting.sBusinessCutOffDate = Now.Date Then
            If DefaultSetting.sCounterStatus = "O" Then
                TimerLogout.Enabled = True
            End If
        End If


        CheckCashLimit()
    End Sub

    ''' <summary>
    ''' Computes the cash held since the current shift opened and colours the ticker with the
    ''' cancel-button theme colour once it reaches the alert limit. If there is no history row for
    ''' the shift, nothing changes.
    ''' </summary>
    Public Sub CheckCashLimit()
        Dim dtCounter As DataTable = OpenSql("Select * from SysTerminalCounterShiftHist where ShiftNo = " & stQuotedStr(DefaultSetting.sCurrentShiftNo))
        If dtCounter.Rows.Count = 0 Then
            Exit Sub
        End If

        Dim dOpenDate As Date = dtCounter.Rows(0).Item("ShiftOpenTime")
        Dim dOpenAmount As Decimal = dtCounter.Rows(0).Item("ShiftOpenAmount").ToString

        ' Cash payments are summed per document, then change given is subtracted, for sales after
        ' the shift's open time.
        Dim dtCashSales As DataTable = OpenSql("SELECT   Sum(b.amount) - Sum(a.change) as TotalCashCollected From AcCSM a Left Join (Select DocumentNo, Sum(Amount) as Amount from accsmpayment where PaymentType = 'CASH' 
  Group by DocumentNo ) b on a.DocumentNo  = b.DocumentNo where a.DocumentTime > " & stSqlDateTime(dOpenDate) & " ")
        ' SUM returns NULL when no rows match, so an empty result counts as zero.
        Dim dSales As Decimal = If(IsDBNull(dtCashSales.Rows(0).Item("TotalCashCollected")), 0, dtCashSales.Rows(0).Item("TotalCashCollected"))

        ' Cash-out rows are negated, so the sum is net cash in minus cash out since the shift
        ' opened (inclusive of the open time).
        Dim dtCashinout As DataTable = OpenSql("Select Sum(ActualAmount) as Amount from (Select *, Case when CshInout = 'O' then Amount * -1 else Amount End as ActualAmount  from AcCshInOut ) a
  where Documenttime >= " & stSqlDateTime(dOpenDate))
        Dim dCashInOut As Decimal = If(IsDBNull(dtCashinout.Rows(0).Item("Amount")), 0, dtCashinout.Rows(0).Item("Amount"))

        ' For example, cash sales of 500, an opening amount of 100 and a net cash in/out of 50
        ' give 500 - 100 + 50 = 450.
        Dim TotalCash As Decimal = dSales - dOpenAmount + dCashInOut

        ' A limit of 0 turns the alert off; otherwise the ticker turns red-themed when TotalCash
        ' is at or above the limit, and is set back to black when below.
        If TotalCash >= CDbl(DefaultSetting.sTerminalCashLimitAlert) And Not CDbl(DefaultSetting.sTerminalCashLimitAlert) = 0 Then
            plscrolltext.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.CancelButton)
            ScrollingNews1.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.CancelButton)
            ScrollingNews2.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.CancelButton)
        Else
            plscrolltext.BackColor = Color.Black
            ScrollingNews1.BackColor = Color.Black
            ScrollingNews2.BackColor = Color.Black

        End If

    End Sub

    Private Sub btnOutOfStock_Click(sender As Object, e As EventArgs)

    End Sub


End Class
