' Handles the main point-of-sale form's saving of check records, item and serial-number checks,
' menu and mall buttons, and many toolbar button clicks. Most handlers first check user access or
' refuse to run while the current check still has detail rows, then open a dialog. The handlers
' share the current check header row from BSAccsm, the current item row from BSAccsD, and the
' FNBDataSet tables. Menu buttons built by LoadMenuButton send their clicks to
' MenuTypeButtonClick. That handler saves the chosen menu for this terminal and then rebuilds the
' category buttons.
Imports System.Threading
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports System.Drawing.Printing
Imports Stimulsoft.Report.Dialogs
Imports Vlc.DotNet
Imports Vlc.DotNet.Forms
Imports System.IO
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo
Imports DevExpress.XtraEditors.Repository
Imports Stimulsoft.Report
Imports Newtonsoft.Json
Imports System.Drawing

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Counts the menu buttons created and numbers their names. It is class-level and nothing here
    ''' resets it, so a later rebuild of the menu continues from the previous count.
    ''' </summary>
    Private fl As Integer

    ''' <summary>
    ''' Saves header changes before detail changes, then reloads detail before header. On a
    ''' connection failure it returns early and skips the document number update. On any other
    ''' failure it logs the error and still updates the number when bUpdateDocNo is set.
    ''' </summary>
    Public Sub SaveIncompleteRecord(ByVal sDocType As String, ByVal bUpdateDocNo As Boolean)
        Try
            AcCSMCheckTableAdapter.Update(FNBDataSet.AcCSMCheck)
            AcCSDCheckTableAdapter.Update(FNBDataSet.AcCSDCheck)
            AcCSDCheckTableAdapter.Fill(FNBDataSet.AcCSDCheck, "")
            AcCSMCheckTableAdapter.Fill(FNBDataSet.AcCSMCheck, "")
        Catch ex As Exception
            ' The connection failure is found by matching the text of the full exception, so a
            ' different SQL Server message falls into the generic save error below.
            If ex.ToString.Contains("System.Data.SqlClient.SqlException: A network-related or instance-specific error occurred while establishing a connection to SQL Server") Then
                CatchError(50001, "Error Connecting to Server. Please Check network connection", ex.Message)
                Exit Sub
            Else
                CatchError(50018, "Error Saving Record.", ex.Message)

            End If
        End Try

        If bUpdateDocNo Then UpdateLastDocNo(DefaultSetting.sTerminal, "ARCSC")
    End Sub
    ''' <summary>
    ''' Writes the recalculated price, quantity and discount of the focused item straight to the
    ''' database. Nothing happens when the binding source is empty.
    ''' </summary>
    Public Sub UpdateAcCSDCheckTable()
        If Me.BSAccsD.Count > 0 Then

            Dim cRow As DataRow = DirectCast(Me.BSAccsD.Current, DataRowView).Row

            ' For example, a UomQty of 2 and a Price of 5.50 give an ItemAmount of 11. A Discount
            ' of 1 then gives an ItemTotal of 10.
            Dim ItemAmount As Double = cRow("UomQty") * cRow("Price")
            Dim ItemTotal As Double = ItemAmount - cRow("Discount")
            ' The database row is found by the form's sInDoc document number and the item's ItemNo
            ' stored as RecNo. The local row's own DocumentNo is not used here.
            ExecSQL("Update AcCSDCheck Set Price = " & stQuotedStr(cRow("Price")) & ", UomQty=" & stQuotedStr(cRow("UomQty")) & ",  Discount=" & stQuotedStr(cRow("Discount")) &
                              " , ItemAmount=" & stQuotedStr(ItemAmount) &
                              ", ItemTotal=" & stQuotedStr(ItemTotal) &
                               " Where " &
                              "DocumentNo=" & stQuotedStr(Me.sInDoc) & " And " &
                                  "RecNo =" & stQuotedStr(cRow("ItemNo")))
        End If
    End Sub

    ''' <summary>
    ''' Forces a full garbage collection on each tick of the timer.
    ''' </summary>
    Private Sub TimerClearMemory_Tick(sender As Object, e As EventArgs) Handles TimerClearMemory.Tick
        GC.Collect()
    End Sub
    Private Sub btnMifareBalance_Click(sender As Object, e As EventArgs) Handles btnMifareBalance.Click
        If Not CheckUserAccess("10231") Then Exit Sub
        Using oForm As New frmMifareCheckBalance
            oForm.ShowDialog()
        End Using
    End Sub

    ''' <summary>
    ''' Only the buttons listed here are made visible. Any other button keeps its current
    ''' visibility.
    ''' </summary>
    Public Sub AllVisibleButton()
        Me.btnPrice.Visible = True
        Me.btnDiscount.Visible = True
        Me.btnDelItem.Visible = True
        Me.btnDelAll.Visible = True
        Me.btnHold.Visible = True
        Me.btnRetrieve.Visible = True
        Me.btnReprint.Visible = True
        Me.btnFunction.Visible = True
        Me.btnSalesPerson.Visible = True
        Me.btnCustomer.Visible = True
        Me.btnPayment.Visible = True
        Me.btnCashInOut.Visible = True
        Me.btnCashCount.Visible = True
        Me.btnPreviewReport.Visible = True
        Me.btnEnquiry.Visible = True
        Me.btnOpenDrawer.Visible = True
        Me.btnUser.Visible = True
        Me.btnMainCustomer.Visible = True
        Me.btnSetting.Visible = True
        Me.btnChangeMenu.Visible = True

        Me.btnUndoAll.Visible = True

        Me.btnStockLookup.Visible = True
        Me.btnMainStockLookUp.Visible = True
        Me.btnAddon.Visible = True


        Me.btnOpenCounter.Visible = True
        Me.btnCloseCounter.Visible = True
        Me.btnMemberEnquiry.Visible = True
        Me.btnTimeAttendance.Visible = True
        Me.btnBackup.Visible = True

    End Sub

    ''' <summary>
    ''' A close started by the user is cancelled, so the window's close box never closes the form.
    ''' Other close reasons go ahead. The Lalamove auto-print container is disposed on every closing
    ''' attempt, cancelled or not.
    ''' </summary>
    Private Sub frmMain_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        Select Case e.CloseReason
            Case CloseReason.UserClosing
                e.Cancel = True
        End Select
        LalamoveAutoPrintContainer.GetInstance.Dispose()

    End Sub

    Private Sub btnPointRedemption_Click(sender As Object, e As EventArgs) Handles btnPointRedemption.Click
        If Not CheckUserAccess("10237") Then Exit Sub
        Using oForm As New frmPointRedemption
            oForm.ShowDialog()
        End Using
    End Sub

    ''' <summary>
    ''' Adds an extended style bit to the window's creation parameters. It takes effect when the
    ''' form's handle is created.
    ''' </summary>
    Protected Overrides ReadOnly Property CreateParams() As CreateParams
        Get
            Dim cp As CreateParams = MyBase.CreateParams
            cp.ExStyle = cp.ExStyle Or &H2000000
            Return cp
        End Get
    End Property

    ''' <summary>
    ''' Turns on double buffering and lets the form do all its painting in WM_PAINT. UpdateStyles
    ''' applies the new styles to the existing window.
    ''' </summary>
    Private Sub PreVentFlicker()
        Me.SetStyle(ControlStyles.OptimizedDoubleBuffer, True)
        Me.SetStyle(ControlStyles.UserPaint, True)
        Me.SetStyle(ControlStyles.AllPaintingInWmPaint, True)
        Me.UpdateStyles()
    End Sub
    ''' <summary>
    ''' The current header row is passed to the order info dialog. Its ParcelHandlingMethod is read
    ''' after the dialog closes, so any value the row holds by then is what decides the next step.
    ''' </summary>
    Private Sub btnOrderInfo_Click(sender As Object, e As EventArgs) Handles btnOrderInfo.Click

        If Not CheckUserAccess("10241") Then Exit Sub

        Dim Dr As DataRow = DirectCast(Me.BSAccsm.Current, DataRowView).Row
        Dim oForm As New frmOrderInfo(Dr)
        ShowDialogWithSplash(Me, oForm)

        ' The HDS delivery process runs only for a check owned by this terminal that has at least
        ' one item and is marked DELIVERY. It is keyed by sHoldDocNo.
        If Not bIsCrossTerminalDocument Then
            If Me.BSAccsD.Count > 0 Then
                If Dr("ParcelHandlingMethod").ToString = "DELIVERY" Then
                    Dim oProcess As New frmMain_HDS_OrderInfoProcess(Me)
                    oProcess.DoHDSDeliveryShorteningProcess(Me.sHoldDocNo)
                End If
            End If
        End If

    End Sub
    ''' <summary>
    ''' Toggles the custom modifier panel each time it is clicked.
    ''' </summary>
    Private Sub btnCustomMod_Click(sender As Object, e As EventArgs) Handles btnCustomMod.Click
        If Not pnlCustomMod.Visible Then
            pnlCustomMod.Visible = True
        Else
            pnlCustomMod.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Opens the serial number dialog for the focused item, with a view of AcCSDSerial filtered to
    ''' that item's document and item number. The dialog also gets the whole table, so it can add or
    ''' remove rows.
    ''' </summary>
    Private Sub DoSerialNumber(Optional ByVal IsReadOnly As Boolean = False)
        Dim Dr As DataRow = DirectCast(Me.BSAccsD.Current, DataRowView).Row
        Dim sDocumentNo As String = Dr("DocumentNo").ToString
        Dim RecNo As Integer = Dr("ItemNo")
        Dim sStockID As String = Dr("StockID").ToString
        Dim sUOM As String = Dr("UOM").ToString
        Dim sNotes As String = Dr("Notes").ToString

        Dim oParamDV As New SmartPOSCommand("DocumentNo=@DocumentNo#s And ItemNo=@ItemNo#n")
        oParamDV.SetParameter("DocumentNo", sDocumentNo, True)
        oParamDV.SetParameter("ItemNo", RecNo)

        Using SerialDV As New DataView(Me.FNBDataSet.AcCSDSerial)
            SerialDV.RowFilter = oParamDV.GenerateScript(oParamDV.SQL)

            ' In read-only mode the dialog result is ignored and the item quantity is left as it
            ' was.
            If IsReadOnly Then
                Using oForm As New frmSerialNumberInput(sDocumentNo, RecNo, sStockID, sUOM, sNotes, SerialDV, Me.FNBDataSet.AcCSDSerial, IsReadOnly)
                    oForm.ShowDialog()
                End Using
            Else
                Using oForm As New frmSerialNumberInput(sDocumentNo, RecNo, sStockID, sUOM, sNotes, SerialDV, Me.FNBDataSet.AcCSDSerial, IsReadOnly)
                    If oForm.ShowDialog() = DialogResult.OK Then
                        Dim Qty As Integer = 1
                        ' The item quantity follows the dialog's count of serial numbers, but a
                        ' count of 0 becomes 1. So a dialog closed with OK and no serials still
                        ' leaves a quantity of 1.
                        If oForm.ItemQuantity <> 0 Then Qty = oForm.ItemQuantity
                        Me.AdvBandedGridView1.SetFocusedRowCellValue("UomQty", Qty)
                        ' UpdateCurrentRow commits the new quantity from the grid to the bound
                        ' row.
                        Me.AdvBandedGridView1.UpdateCurrentRow()
                    End If
                End Using
            End If
        End Using
    End Sub
    ''' <summary>
    ''' Returns False at the first problem, after showing a message. It returns True when there are
    ''' no serial-tracked items or when every check passes.
    ''' </summary>
    Private Function DoSerialNumberValidation() As Boolean

        Using StockDV As New DataView(Me.FNBDataSet.AcCSD)
            StockDV.RowFilter = "StockIsSerialNumber='Y'"

            ' Each serial-tracked item must have exactly as many serial rows as its absolute
            ' quantity. For example, a return line with UomQty -2 needs 2 serial rows. A
            ' fractional quantity such as 1.5 can never match a row count.
            For Each item As DataRowView In StockDV
                Dim oParamDV As New SmartPOSCommand("DocumentNo=@DocumentNo#s And ItemNo=@ItemNo#n")
                oParamDV.SetParameter("DocumentNo", item("DocumentNo").ToString, True)
                oParamDV.SetParameter("ItemNo", item("ItemNo"))
                Dim SerialDTRow() As DataRow = Me.FNBDataSet.AcCSDSerial.Select(oParamDV.GenerateScript(oParamDV.SQL))
                Dim Qty As Decimal = item("UomQty")
                If Qty < 0 Then Qty = Qty * -1
                If Qty <> SerialDTRow.Length Then
                    ShowWaitDialog("Serial number quantity for " & item("StockID").ToString & " does not match with item quantity.")
                    Return False
                End If
            Next

            ' The duplicate check on the server uses the document number of the first
            ' serial-tracked item only, so all items are assumed to share one document.
            If StockDV.Count > 0 Then
                Dim sErr As String = String.Empty
                Dim oParamCmd As New SmartPOSCommand("Exec pfAcCSDSerialDuplicateCheck @DocumentNo#s")
                oParamCmd.SetParameter("DocumentNo", StockDV(0)("DocumentNo").ToString, True)
                Dim SerialDT As DataTable = oParamCmd.ExecuteDataTable(sErr)
                ' A non-empty sErr from ExecuteDataTable counts as failure, whatever rows came
                ' back.
                If sErr <> String.Empty Then
                    ShowWaitDialog("Error checking Serial Number balance. Please try again.")
                    Return False
                End If

                If SerialDT.Rows.Count > 0 Then
                    ' Each row returned by the procedure names a stock, UOM and serial number
                    ' already sold in another document. If the same combination appears in the
                    ' local serial table, validation fails and names that document.
                    For Each row As DataRow In SerialDT.Rows
                        Dim oParamDV As New SmartPOSCommand("AcStockID=@AcStockID#s And AcStockUOMID=@AcStockUOMID#s And StockSerialNumber=@StockSerialNumber#s")
                        oParamDV.SetParameter("AcStockID", row("AcStockID").ToString, True)
                        oParamDV.SetParameter("AcStockUOMID", row("AcStockUOMID").ToString, True)
                        oParamDV.SetParameter("StockSerialNumber", row("StockSerialNumber").ToString, True)
                        Dim SerialDTRow() As DataRow = Me.FNBDataSet.AcCSDSerial.Select(oParamDV.GenerateScript(oParamDV.SQL))
                        If SerialDTRow.Length > 0 Then
                            ShowWaitDialog("Serial Number " & row("StockSerialNumber").ToString & " of " & row("AcStockID").ToString & " already sold in " & row("DocumentNo").ToString & ". Please choose another serial number.")
                            Return False
                        End If
                    Next
                End If
            End If
        End Using
        Return True
    End Function
    ''' <summary>
    ''' Clears the panel before rebuilding the menu, so old buttons are removed from view. Any error
    ''' only shows a message with code 0.
    ''' </summary>
    Private Sub LoadDynamicMenu()
        Try
            Me.PnlMenu.Controls.Clear()
            Me.LoadMenuButton()

        Catch ex As Exception
            CatchError(0, "Error Menu Button", ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Uses only the first active mall member row. When there is none, the mall button's visibility
    ''' is left as it was.
    ''' </summary>
    Private Sub LoadMallButton()
        Try
            Dim dt As New DataTable
            dt = OpenSql("Select top 1 AcCustomerID,AcPOSMallMemberDesc,DisplayButtonText,DisplayButtonBgColor,DisplayButtonImage from AcPOSMallMember where IsActive = 'Y'")
            If dt.Rows.Count > 0 Then

                btnMall.Visible = True
                ' The stored image bytes are decoded and then copied into a new 40 by 40 bitmap.
                ' The copy keeps the image usable after the stream and the source image are
                ' disposed. An empty or non-image value throws and is reported by the catch below.
                Using stream As New MemoryStream(DirectCast(dt.Rows(0)("DisplayButtonImage"), Byte()))
                    Using PictureX As Image = System.Drawing.Image.FromStream(stream)
                        Me.btnMall.Image = New Bitmap(PictureX, New Size(40, 40))
                    End Using
                End Using
                Me.btnMall.Text = (dt.Rows(0)("DisplayButtonText")).ToString
                Me.btnMall.ToolTip = (dt.Rows(0)("AcPOSMallMemberDesc")).ToString
                ' The background colour is stored as the text of a packed ARGB integer, so text
                ' that is not a number throws here.
                Me.btnMall.BackColor = Color.FromArgb(CInt(dt.Rows(0)("DisplayButtonBgColor").ToString))
                ' The customer ID is kept in Tag for btnPOSMall_Click to read.
                Me.btnMall.Tag = (dt.Rows(0)("AcCustomerID")).ToString

                ' The handler is attached on every successful load.
                AddHandler btnMall.Click, AddressOf btnPOSMall_Click
            End If


        Catch ex As Exception
            CatchError(0, "Error Loading Mall Button", ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Opens the default instance of frmReferralLookup through ShowDialogWithSplash.
    ''' </summary>
    Private Sub txtReferral_Click(sender As Object, e As EventArgs) Handles txtReferral.Click
        ShowDialogWithSplash(Me, frmReferralLookup)
    End Sub

    ''' <summary>
    ''' Clears the referral ID inside BeginEdit and EndEdit, so the bound header row takes it as one
    ''' edit. The link label is then hidden until a referral is set again.
    ''' </summary>
    Private Sub lblRemoveReferral_Click(sender As Object, e As EventArgs) Handles lblRemoveReferral.Click
        If ShowConfirmDialog("Remove Referral?") = Windows.Forms.DialogResult.Yes Then
            Dim DrCurrent As DataRow = DirectCast(Me.BSAccsm.Current, DataRowView).Row
            DrCurrent.BeginEdit()
            DrCurrent("AcReferralID") = ""
            DrCurrent.EndEdit()
            Me.txtReferral.Text = ""
            lblRemoveReferral.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Puts the check back on the default card, marks it as not a member and blanks the mall card
    ''' number and mobile on the header row.
    ''' </summary>
    Private Sub btnClearMallMember_Click(sender As Object, e As EventArgs) Handles btnClearMallMember.Click
        If ShowConfirmDialog("Cancel Mall Member?") = Windows.Forms.DialogResult.Yes Then
            SetMember(DefaultSetting.sDefaultCardId)
            sIsMember = "N"
            Dim drcurr As DataRow = DirectCast(Me.BSAccsm.Current, DataRowView).Row
            drcurr.BeginEdit()
            drcurr("POSMallCustCardNo") = ""
            drcurr("POSMallCustMobile") = ""
            drcurr.EndEdit()
            btnClearMallMember.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Builds one button for each menu code that is linked to at least one category. Each button's
    ''' position comes from a column counter c and a row counter r.
    ''' </summary>
    Private Sub LoadMenuButton()
        Dim y As Integer = 0
        Dim r As Integer = 1
        Dim c As Integer = 1
        Dim oMenu As New DataTable
        oMenu = OpenSql("Select b.Code,Description From AcPoscatMenu a, AcPosMenu b where a.Menu = b.Code Group By b.Code , b.Description")
        ' With more than five menus the panel grows from 34 to 53 pixels and scrolls. With five or
        ' fewer it stays one button high with no scrolling.
        If oMenu.Rows.Count > 5 Then
            PnlMenu.Height = 53
            PnlMenu.AutoScroll = True
        Else
            PnlMenu.Height = 34
            PnlMenu.AutoScroll = False
        End If
        y = oMenu.Rows.Count
        For Each od As DataRow In oMenu.Rows
            fl += 1
            ReDim MenuBtn(fl)
            MenuBtn(fl - 1) = New MenuTypeButton
            With MenuBtn(fl - 1)
                .Name = "MenuTypeBtn" & fl
                .Text = od("Description")
                .MenuType = od("Description")
                .MenuCode = od("Code")
                .BackColor = Color.FromArgb(25, 85, 51)
                .Appearance.ForeColor = Color.White
                .Height = 34
                .Width = 110
                .Visible = True
                .ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
                .Appearance.BackColor = Color.FromArgb(25, 85, 51)
                .Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
                .ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
                .Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
                ' The left edge is (c-1)*112 and the top edge is (r-1)*36, counting each button's
                ' size plus a 2-pixel gap.
                .Location = New System.Drawing.Point(((c - 1) * (.Width + 2)), ((r - 1) * (.Height + 2)))
            End With

            AddHandler MenuBtn(fl - 1).Click, AddressOf MenuTypeButtonClick
            Me.PnlMenu.Controls.AddRange(New System.Windows.Forms.Control() {MenuBtn(fl - 1)})
            ' y holds the total number of menus, so c only wraps at the last button and every
            ' button sits on the first row. For example, three menus are placed at x = 0, 112 and
            ' 224.
            If c Mod y = 0 Then
                c = 1
                r += 1
            Else
                c += 1
            End If
        Next
    End Sub

    ''' <summary>
    ''' Requires access right 10262 before showing the password change dialog.
    ''' </summary>
    Private Sub btnChangePassword_Click(sender As Object, e As EventArgs) Handles btnChangePassword.Click
        If Not CheckUserAccess("10262") Then Exit Sub
        Using oForm As New frmChangePassword()
            ShowDialogWithSplash(Me, oForm)
        End Using
    End Sub

    ''' <summary>
    ''' Retrieving an RMS sale is refused while the current check has items.
    ''' </summary>
    Private Sub btnRMS_Click(sender As Object, e As EventArgs) Handles btnRMS.Click
        If Me.FNBDataSet.AcCSD.Count > 0 Then
            ShowWaitDialog("Please Hold or Undo the Current Transactionot n before Retrieve Sale.")
            Exit Sub
        End If

        Dim Drs As DataRow = DirectCast(Me.BSAccsm.Current, DataRowView).Row

        ' Any card other than CASH has all its member, point, credit and staff-purchase fields
        ' cleared. The check is then reset to the default card before the list opens.
        If Drs("CardID") <> "CASH" Then
            Drs("InCardNo") = ""
            Drs("InCardName") = ""
            Drs("InCardOpenPointBalance") = 0
            Drs("InCardAmountAvailable") = 0
            Drs("IncardOpenCreditBalance") = 0
            Drs("IncardRemark1") = ""
            Drs("IncardRemark2") = ""
            Drs("InCard_MXP") = 0
            Drs("InCard_OXP") = 0
            Drs("InCard_BXP") = 0
            Drs("IsStaffPurchase") = "N"
            Drs("MAPPurchaseLimit") = 0
            Drs("MAPPercent") = 0
            Drs("StaffPurchaseLimitLogin") = ""
            SetMember(DefaultSetting.sDefaultCardId)
            sIsMember = "N"
        End If

        ' Timer1 is stopped before the modal RMS list opens. Nothing in this method starts it
        ' again.
        Timer1.Enabled = False
        frmSmartRMSList.ShowDialog()

    End Sub

    ''' <summary>
    ''' The online order count is refreshed after the dialog closes, so the counter reflects any
    ''' orders handled in it.
    ''' </summary>
    Private Sub btnSolvaDexTop_Click(sender As Object, e As EventArgs) Handles btnSolvaDexTop.Click
        Using oForm As New frmMagentoOnlineOrder
            oForm.ShowDialog()
            DoRefreshOnlineOrderCount()
        End Using

    End Sub

    ''' <summary>
    ''' Saves the chosen menu code in this terminal's setting row and in DefaultSetting. It then
    ''' rebuilds the category buttons with the current modifier text and simulates a click on the
    ''' first category so the item buttons match the new menu.
    ''' </summary>
    Private Sub MenuTypeButtonClick(sender As Object, e As System.EventArgs)
        Dim oButton As MenuTypeButton = CType(sender, MenuTypeButton)

        ' Only this terminal's SysTerminalSetting row gets this menu.
        ExecSQL("Update SysTerminalSetting Set Menu =" & stQuotedStr(oButton.MenuCode) & " Where Terminal = " & stQuotedStr(DefaultSetting.sTerminal))
        DefaultSetting.sMenu = oButton.MenuCode
        SetCategoryMenu(oButton.MenuCode, btnModifier.Text)
        btnCat1_Click(btnCat1, e)
    End Sub

    ''' <summary>
    ''' The resubmit dialog opens only when the license reports the MYEG EIS integration module.
    ''' Otherwise a message is shown.
    ''' </summary>
    Private Sub btnEISResubmit_Click(sender As Object, e As EventArgs) Handles btnEISResubmit.Click
        If Not SmartLicenseReader.Instance.POS_MYEG_EIS_Integration Then
            ShowWaitDialog("MYEG EIS Integration License Module Not Found." & vbCrLf & "Please Purchase the License Module to Continue.")
            Exit Sub
        End If

        Using oForm As New frmEISResubmit
            oForm.ShowDialog()
        End Using
    End Sub

    ''' <summary>
    ''' The vendor code O2OECOM picks one online order screen. Any other value, including an empty
    ''' one, opens the Givado screen.
    ''' </summary>
    Private Sub btnOnlineOrder_Click(sender As Object, e As EventArgs) Handles btnOnlineOrder.Click
        If DefaultSetting.sSolvaDexVendor = "O2OECOM" Then
            Using oForm As New frmO2OEComOnlineOrder
                oForm.ShowDialog()
            End Using
        Else
            Using oForm As New frmGivadoOnlineOrder
                oForm.ShowDialog()
            End Using
        End If
    End Sub

    ''' <summary>
    ''' Delivery service selection is refused while the current check has items.
    ''' </summary>
    Private Sub btnHomeDeliveryService_Click() Handles btnHomeDeliveryService.Click
        If Me.FNBDataSet.AcCSD.Count > 0 Then
            ShowWaitDialog("Please Hold or Undo the Current Transaction before proceed delivery service.")
            Exit Sub
        End If

        Using oForm As New frmPopUpHomeDeliveryServiceSelection
            oForm.ShowDialog()
        End Using
    End Sub

    Private Sub btnTouchNGO_Click(sender As Object, e As EventArgs) Handles btnTouchNGO.Click
        'Process the TouchNgo Payment
        frmTouchNGoCheckBalance.ShowDialog()
    End Sub

    ''' <summary>
    ''' Opens the default instance of frmBankInRecon modally.
    ''' </summary>
    Private Sub btnBIR_Click(sender As Object, e As EventArgs) Handles btnBIR.Click
        frmBankInRecon.ShowDialog()
    End Sub

    ''' <summary>
    ''' Requires access right 10222. It then resets the customer enquiry form to normal 850 by 650
    ''' size, centred on its parent, before showing it modally. The member number box, card name
    ''' label and card ID label all call this.
    ''' </summary>
    Private Sub PurchaseHistory()
        If Not CheckUserAccess("10222") Then Exit Sub
        frmCustomerEnq2.WindowState = FormWindowState.Normal
        frmCustomerEnq2.Height = 650
        frmCustomerEnq2.Width = 850
        frmCustomerEnq2.StartPosition = FormStartPosition.CenterParent
        frmCustomerEnq2.ShowDialog()

    End Sub

    Private Sub txtMemberNo_Click(sender As Object, e As EventArgs) Handles txtMemberNo.Click
        PurchaseHistory()
    End Sub

    Private Sub lblcardName_Click(sender As Object, e As EventArgs) Handles lblcardName.Click
        PurchaseHistory()
    End Sub

    Private Sub btnMagentoProductBalanceBuffer_Click(sender As Object, e As EventArgs) Handles btnMagentoProductBalanceBuffer.Click
        If Not CheckUserAccess("10255") Then Exit Sub
        Using oForm As New frmMagentoProductBalanceBuffer
            oForm.ShowDialog()
        End Using
    End Sub

    ''' <summary>
    ''' The shift opens only when open-counter mode is on, the counter is open and the shift is
    ''' closed. In any other state nothing happens and no message is shown.
    ''' </summary>
    Private Sub btnOpenShift_Click(sender As Object, e As EventArgs) Handles btnOpenShift.Click
        If Not CheckUserAccess("10256") Then Exit Sub
        If DefaultSetting.sIsUseOpenCounter = "Y" And DefaultSetting.sCounterStatus = "O" And DefaultSetting.sShiftStatus = "C" Then
            ShowDialogWithSplash(Me, frmOpenShift)
        End If
    End Sub

    ''' <summary>
    ''' Requires access right 10257. Closing the shift is refused while the current check has items.
    ''' </summary>
    Private Sub btnCloseShift_Click(sender As Object, e As EventArgs) Handles btnCloseShift.Click
        If Not CheckUserAccess("10257") Then Exit Sub
        If Me.FNBDataSet.AcCSD.Count > 0 Then
            ShowWaitDialog("Please Hold or Undo the Current Transaction before proceed Close Counter.")
            Exit Sub
        End If

        ShowDialogWithSplash(Me, frmCloseShift)
    End Sub

    Private Sub lblInCardId_Click(sender As Object, e As EventArgs) Handles lblInCardId.Click
        PurchaseHistory()
    End Sub

    Private Sub btnBackSpace_Click(sender As Object, e As EventArgs) Handles btnBackSpace.Click

    End Sub
End Class
