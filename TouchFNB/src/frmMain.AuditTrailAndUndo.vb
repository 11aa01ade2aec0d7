' Handles sale-screen actions that change or discard the current bill held in the BSAccsm (header)
' and BSAccsD (detail) bindings over FNBDataSet. Quantity negation and add-on attachment edit
' detail rows in memory, then rerun promotions or grid colouring. Audit-trail writers copy header
' and detail data into AcAuditTrailM and AcAuditTrailD, either from the in-memory current row or
' from the saved document tables. Undo-all writes an audit row for each detail line, reverses
' credit and printing state, then UndoNewSales rejects every pending change, reloads the tables
' and starts a fresh bill. ScanPrintHeader renders the company header report to the printer named
' scanprint.
Imports DevExpress.XtraTab
Imports System.Data
Imports System.Data.OleDb
Imports System.Data.SqlTypes
Imports System.Data.DataRelation
Imports DevExpress.Utils
Imports System.Data.SqlClient
Imports System.Math
Imports System.Net.HttpWebRequest
Imports System.Net.Sockets
Imports System.Net.Mail
Imports Newtonsoft.Json
Imports System.IO
Imports System.Printing.PrintSystemJobInfo

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Flips the sign of the current detail line's quantity, and the sign of its modifier lines,
    ''' after a chain of guard checks. Each guard shows a message and exits, so nothing is changed
    ''' unless every check passes.
    ''' </summary>
    Private Sub btnNegative_Click(sender As Object, e As EventArgs) Handles btnNegative.Click
        If FuncLib.CheckUserAccess("10059") = False Then Exit Sub

        Try
            If BSAccsD.Count > 0 Then
                Dim dr As DataRow = CType(BSAccsm.Current, DataRowView).Row
                Dim dr1 As DataRow = CType(BSAccsD.Current, DataRowView).Row
                ' Only lines already saved with a held bill (Status "O") are locked; lines added
                ' since the bill was reopened (RowState Added) can still be flipped.
                If DefaultSetting.sQtyHoldControl = "Y" And dr("Status").ToString = "O" And dr1.RowState <> DataRowState.Added Then
                    FuncLib.ShowWaitDialog("Cannot Change Quantity for Hold Sales Bill.", True, "")
                    Exit Sub
                End If
                If dr1.Item("IsRefund").ToString = "Y" Then
                    FuncLib.ShowWaitDialog("Cannot Change Quantity for Refund Item.", True, "")
                    Exit Sub
                End If
                If dr1.Item("IsTradeIn") = "Y" Then
                    FuncLib.ShowWaitDialog("It is a Trade In Item. Not Allow to Set Quantity more than 0", True, "")
                    Exit Sub
                End If
                If dr1.Item("StockIsSerialNumber").ToString = "Y" Then
                    FuncLib.ShowWaitDialog("Cannot Change Negative Quantity for Serial Number Item.", True, "")
                    Exit Sub
                End If
                If IsCouponApplied() Then Exit Sub
                If IsPaymentLinkOrLalamoveAttached() Then Exit Sub
                ' A row with no RecNo but with a Barcode is a modifier attached to a stock item.
                ' Its sign follows its parent line through the loop below, so it cannot be flipped
                ' on its own.
                If dr1.Item("RecNo").ToString = "" And dr1.Item("Barcode").ToString <> "" Then
                    FuncLib.ShowWaitDialog("Modifier Item From Stock Item Cannot Change Quantity.", True, "")
                    Exit Sub
                End If
                Dim bt As System.Windows.Forms.Button = sender
                dr1.BeginEdit()
                dr1.Item("UomQty") = CDbl(dr1.Item("UomQty")) * (-1)
                dr1.EndEdit()
                ' Because UomQty has already been negated, multiplying by -1 again passes the
                ' quantity as it was before the flip.
                TrackTrxChange("DETAIL", "QTY", CDec(dr1.Item("UomQty")) * (-1), 0, "", "")
                If dr1.Item("RecNo").ToString <> "" Then
                    Dim drc() As DataRow
                    Dim iCounter As Integer
                    ' Modifier rows share the parent's PositionNo, which is how they are found
                    ' here. They are matched by the same RecNo-empty, Barcode-present test used in
                    ' the guard above.
                    drc = FNBDataSet.Tables("AcCSD").Select("RecNo ='' And Barcode <> '' And PositionNo =" & dr1.Item("PositionNo").ToString)
                    For iCounter = 0 To drc.Length - 1
                        drc(iCounter).BeginEdit()
                        drc(iCounter).Item("UomQty") = CDbl(drc(iCounter).Item("UomQty")) * (-1)
                        ' A fixed-price discount (IsDiscPrice "Y") is copied as is when positive.
                        ' Otherwise the percentage is recomputed from the new quantity.
                        If drc(iCounter).Item("IsDiscPrice").ToString = "Y" Then
                            If CDec(drc(iCounter).Item("ItemDiscValue")) > 0 Then
                                drc(iCounter).Item("DiscountUser") = CDec(drc(iCounter).Item("ItemDiscValue"))
                            End If
                        Else
                            ' This is a percentage discount, kept positive whatever the sign of
                            ' the quantity. For example, a quantity of -2 or 2 at a price of 5.00
                            ' with 10 gives a DiscountUser of 1.00.
                            drc(iCounter).Item("DiscountUser") = FuncLib.stRound((CDec(drc(iCounter).Item("UomQty")) * CDec(drc(iCounter).Item("Price")) * CDec(drc(iCounter).Item("ItemDiscValue"))) / 100, 2) * (-1)
                            If CDec(drc(iCounter).Item("DiscountUser")) < 0 Then
                                drc(iCounter).Item("DiscountUser") = CDec(drc(iCounter).Item("DiscountUser")) * (-1)
                            End If
                        End If
                        drc(iCounter).Item("Discount") = CDec(drc(iCounter).Item("DiscountUser"))
                        drc(iCounter).Item("ItemAmount") = FuncLib.stRound((FuncLib.stRound(drc(iCounter).Item("UomQty"), 4) * FuncLib.stRound(drc(iCounter).Item("Price"), 2)), 2)
                        ' The discount is always stored positive, so the formula differs by sign
                        ' so that the discount always pulls the total toward zero. Example:
                        ' quantity 2, price 5.00, discount 1.00 gives 10.00 - 1.00 = 9.00;
                        ' quantity -2 gives -10.00 - (-1.00) = -9.00.
                        If CDec(drc(iCounter).Item("UomQty")) > 0 Then
                            drc(iCounter).Item("ItemTotal") = FuncLib.stRound((FuncLib.stRound(drc(iCounter).Item("UomQty"), 4) * FuncLib.stRound(drc(iCounter).Item("Price"), 2)) - FuncLib.stRound(drc(iCounter).Item("Discount"), 2), 2)
                        Else
                            drc(iCounter).Item("ItemTotal") = FuncLib.stRound((FuncLib.stRound(drc(iCounter).Item("UomQty"), 4) * FuncLib.stRound(drc(iCounter).Item("Price"), 2)) - FuncLib.stRound(CDec(drc(iCounter).Item("Discount")) * (-1), 2), 2)
                        End If
                        drc(iCounter).EndEdit()
                    Next iCounter
                End If
                ' Tab 3 is the modifier tab (TCSales_SelectedTabChanged hides tiModifier
                ' elsewhere). The running modifier count is negated there so the group totals
                ' agree with the flipped lines.
                If TCSales.SelectedTabIndex = 3 Then
                    iModQty = iModQty * (-1)
                    GetModifierInfo(lblModGroup.Text)
                    CheckModGroupQty(lblModGroup.Text)
                End If

                ' Promotions are evaluated again only after every row has its new sign, so they
                ' see the final quantities.
                POSPromotion(False, True)
                SmartCCTVPrint.Instance.PrintRowWithModifyMark(dr1)
            End If
            txtBarcode.Focus()
        Catch ex As Exception
            FuncLib.CatchError(50092, "Error Setting Negative Item Quantity.", ex.Message)
        End Try


    End Sub

    Private Sub dgDetail_Enter(sender As Object, e As EventArgs)
        ' Sends focus straight back to the barcode box so scanner input is not lost into the grid.
        If txtBarcode.Focused = False Then txtBarcode.Focus()
    End Sub


    Private Sub TCSales_SelectedTabChanged(sender As Object, e As DevComponents.DotNetBar.TabStripTabChangedEventArgs) Handles TCSales.SelectedTabChanged
        ' The barcode panel is hidden only on tab 1. Leaving tab 3 also hides the modifier tab
        ' item.
        If TCSales.SelectedTabIndex = 1 Then
            plBarcode.Visible = False
        Else
            plBarcode.Visible = True
        End If
        If TCSales.SelectedTabIndex <> 3 Then
            tiModifier.Visible = False
        End If
    End Sub


    ''' <summary>
    ''' Writes one audit detail row for the current BSAccsD line, first creating the document's
    ''' audit header if none exists yet. Lines with an empty Barcode are skipped. There is no
    ''' handler here, so a database error propagates to the caller.
    ''' </summary>
    Private Sub AuditTrail()
        If DefaultSetting.sAuditTrack <> "Y" Then Exit Sub
        Dim dr As DataRow
        Dim sSQL As String
        dr = CType(BSAccsD.Current, DataRowView).Row
        If dr.Item("Barcode").ToString = "" Then Exit Sub
        sSQL = "Select DocumentType, DocumentNo, CardID, DocumentDate, DocumentTime, SalesPerson, Cashier, Counter, Terminal, Area, TableNo,AuditDate From AcAuditTrailM"
        sSQL = sSQL & " Where DocumentNo = @DocumentNo"
        Dim cmd As SqlDataAdapter = New SqlDataAdapter(sSQL, frmLogin.ConnectionString)
        cmd.SelectCommand.Parameters.AddWithValue("@DocumentNo", lblSalesNo.Text)
        Dim dt As DataTable = New DataTable
        cmd.Fill(dt)
        cmd.Dispose()
        ' The header is looked up by document number so that repeated calls for several lines of
        ' one bill insert it only once.
        If dt.Rows.Count = 0 Then
            Dim dmr As DataRow
            dmr = CType(BSAccsm.Current, DataRowView).Row
            sSQL = "Insert Into AcAuditTrailM(DocumentType, DocumentNo, CardID, DocumentDate, DocumentTime, SalesPerson, Cashier, Counter, Terminal, Area, TableNo, AuditDate,Usercode) VALUES(@DocumentType, @DocumentNo, @CardID, @DocumentDate, @DocumentTime, @SalesPerson, @Cashier, @Counter, @Terminal, @Area, @TableNo, @AuditDate,@UserCode)"
            Dim com As SqlCommand = New SqlCommand(sSQL, frmLogin.conn)
            com.Parameters.Add(New SqlParameter("@DocumentType", SqlDbType.VarChar, 20)) : com.Parameters("@DocumentType").Value = "CSH"
            com.Parameters.Add(New SqlParameter("@DocumentNo", SqlDbType.VarChar, 20)) : com.Parameters("@DocumentNo").Value = dmr("DocumentNo").ToString
            com.Parameters.Add(New SqlParameter("@CardID", SqlDbType.VarChar, 20)) : com.Parameters("@CardID").Value = dmr("CardID").ToString
            com.Parameters.Add(New SqlParameter("@DocumentDate", SqlDbType.DateTime, 4)) : com.Parameters("@DocumentDate").Value = CDate(dmr("DocumentDate"))
            com.Parameters.Add(New SqlParameter("@DocumentTime", SqlDbType.DateTime, 4)) : com.Parameters("@DocumentTime").Value = CDate(dmr("DocumentTime"))
            com.Parameters.Add(New SqlParameter("@SalesPerson", SqlDbType.VarChar, 10)) : com.Parameters("@SalesPerson").Value = dmr("SalesPerson").ToString
            com.Parameters.Add(New SqlParameter("@Cashier", SqlDbType.VarChar, 10)) : com.Parameters("@Cashier").Value = dmr("Cashier").ToString
            com.Parameters.Add(New SqlParameter("@Counter", SqlDbType.VarChar, 10)) : com.Parameters("@Counter").Value = dmr("Counter").ToString
            com.Parameters.Add(New SqlParameter("@Terminal", SqlDbType.VarChar, 10)) : com.Parameters("@Terminal").Value = dmr("Terminal").ToString
            com.Parameters.Add(New SqlParameter("@Area", SqlDbType.VarChar, 10)) : com.Parameters("@Area").Value = dmr("Area").ToString
            com.Parameters.Add(New SqlParameter("@TableNo", SqlDbType.VarChar, 10)) : com.Parameters("@TableNo").Value = dmr("TableNo").ToString
            com.Parameters.Add(New SqlParameter("@AuditDate", SqlDbType.DateTime, 4)) : com.Parameters("@AuditDate").Value = Date.Now
            com.Parameters.Add(New SqlParameter("@Usercode", SqlDbType.VarChar, 10))
            ' The user recorded is the override user from a password prompt when one is set,
            ' otherwise the cashier on screen. The detail insert below applies the same rule.
            If FuncLib.sPasswordUser = "" Then
                com.Parameters("@Usercode").Value = lblCashier.Text
            Else
                com.Parameters("@Usercode").Value = FuncLib.sPasswordUser
            End If
            ' The shared connection is opened only if closed and is closed again straight after
            ' each insert.
            If frmLogin.conn.State = ConnectionState.Closed Then frmLogin.conn.Open()
            com.ExecuteNonQuery()
            frmLogin.conn.Close()
        End If

        ' Reads the current detail row again, so a caller that moves BSAccsD between calls gets
        ' one audit line per row.
        dr = CType(BSAccsD.Current, DataRowView).Row
        sSQL = "Insert Into AcAuditTrailD(DocumentNo,ItemNo,StockID,Qty,Cost,Price,Discount,UOM,UomQty,Barcode,DeleteType,CreateDate,Usercode) VALUES(@DocumentNo,@ItemNo,@StockID,@Qty,@Cost,@Price,@Discount,@UOM,@UomQty,@Barcode,@DeleteType,@CreateDate,@UserCode)"
        Dim com1 As SqlCommand = New SqlCommand(sSQL, frmLogin.conn)
        com1.Parameters.Add(New SqlParameter("@DocumentNo", SqlDbType.VarChar, 20)) : com1.Parameters("@DocumentNo").Value = dr("DocumentNo").ToString
        com1.Parameters.Add(New SqlParameter("@ItemNo", SqlDbType.Int, 8)) : com1.Parameters("@ItemNo").Value = CInt(dr("ItemNo"))
        com1.Parameters.Add(New SqlParameter("@StockID", SqlDbType.VarChar, 20)) : com1.Parameters("@StockID").Value = dr("StockID").ToString
        com1.Parameters.Add(New SqlParameter("@Qty", SqlDbType.Decimal, 5)) : com1.Parameters("@Qty").Value = CDec(dr("UomQty"))
        com1.Parameters.Add(New SqlParameter("@Cost", SqlDbType.Decimal, 5)) : com1.Parameters("@Cost").Value = CDec(dr("Cost"))
        com1.Parameters.Add(New SqlParameter("@Price", SqlDbType.Decimal, 5)) : com1.Parameters("@Price").Value = CDec(dr("Price"))
        com1.Parameters.Add(New SqlParameter("@Discount", SqlDbType.Decimal, 5)) : com1.Parameters("@Discount").Value = CDec(dr("Discount"))
        com1.Parameters.Add(New SqlParameter("@UOM", SqlDbType.VarChar, 20)) : com1.Parameters("@UOM").Value = dr("UOM").ToString
        com1.Parameters.Add(New SqlParameter("@UomQty", SqlDbType.Decimal, 5)) : com1.Parameters("@UomQty").Value = CDec(dr("UomQty"))
        com1.Parameters.Add(New SqlParameter("@Barcode", SqlDbType.VarChar, 20)) : com1.Parameters("@Barcode").Value = dr("Barcode").ToString
        com1.Parameters.Add(New SqlParameter("@DeleteType", SqlDbType.VarChar, 10)) : com1.Parameters("@DeleteType").Value = "ITEM"
        com1.Parameters.Add(New SqlParameter("@CreateDate", SqlDbType.DateTime, 4)) : com1.Parameters("@CreateDate").Value = Date.Now
        com1.Parameters.Add(New SqlParameter("@userCode", SqlDbType.NVarChar, 10))
        If FuncLib.sPasswordUser = "" Then
            com1.Parameters("@Usercode").Value = lblCashier.Text
        Else
            com1.Parameters("@Usercode").Value = FuncLib.sPasswordUser
        End If
        If frmLogin.conn.State = ConnectionState.Closed Then frmLogin.conn.Open()
        com1.ExecuteNonQuery()
        frmLogin.conn.Close()
    End Sub

    ''' <summary>
    ''' Copies a whole saved bill into the audit tables with set-based INSERT…SELECT statements. The
    ''' data comes from AcCSM and AcCSD in the database, not from the in-memory rows, and each
    ''' detail line is marked 'HOLD'.
    ''' </summary>
    Public Sub AuditTrail(ByVal sDocNo As String)
        If DefaultSetting.sAuditTrack <> "Y" Then Exit Sub
        Try
            Dim sSQL As String
            Dim sUser As String
            If FuncLib.sPasswordUser = "" Then
                sUser = lblCashier.Text
            Else
                sUser = FuncLib.sPasswordUser
            End If
            ' Unlike the parameterless overload, this header insert does not check for an existing
            ' audit header first. Timestamps come from the server's GetDate().
            sSQL = "Insert Into AcAuditTrailM(DocumentType, DocumentNo, CardID, DocumentDate, DocumentTime, SalesPerson, Cashier, Counter,Terminal, Area, TableNo, AuditDate,Usercode) "
            sSQL = sSQL & " Select 'CSH',DocumentNo,CardID,DocumentDate,DocumentTime,SalesPerson,Cashier,Counter,Terminal,Area,TableNo,"
            sSQL = sSQL & " GetDate() ," & FuncLib.stQuotedStr(sUser)
            sSQL = sSQL & " From AcCSM Where DocumentNo = " & FuncLib.stQuotedStr(sDocNo)
            FuncLib.ExecSQL(sSQL)

            sSQL = "Insert Into AcAuditTrailD(DocumentNo,ItemNo,StockID,Qty,Cost,Price,Discount,UOM,UomQty,Barcode,DeleteType,CreateDate,Usercode) "
            sSQL = sSQL & "Select DocumentNo,ItemNo,StockID,UomQty,Cost,Price,Discount,UOM,UomQty,Barcode,'HOLD',GetDate(),"
            sSQL = sSQL & FuncLib.stQuotedStr(sUser)
            sSQL = sSQL & " From AcCSD Where DocumentNo =" & FuncLib.stQuotedStr(sDocNo)
            FuncLib.ExecSQL(sSQL)

        Catch ex As Exception
            FuncLib.CatchError(50055, "Error Insert Audit Trail", ex.Message)
        End Try
    End Sub

    Public Sub btnWaitList_Click(sender As Object, e As EventArgs)
        ' Timer1 is stopped while the modal waiting-list dialog is open and restarted when it
        ' closes.
        Timer1.Enabled = False
        ShowDialogWithSplash(Me, frmWaitingList)
        Timer1.Enabled = True
    End Sub

    ''' <summary>
    ''' Attaches the current line to the line above it as an add-on. It copies that line's
    ''' PositionNo and prefixes "**" to the Notes.
    ''' </summary>
    Private Sub btnAddOn_Click(sender As Object, e As EventArgs) Handles btnAddon.Click
        If FuncLib.CheckUserAccess("10114") = False Then Exit Sub
        If BSAccsD.Count > 0 Then
            If FuncLib.ShowConfirmDialog("Confirm to Set the Item to Add On Item?") = Windows.Forms.DialogResult.Yes Then
                Dim drcurrent As DataRow
                Dim dr As DataRow
                ' This pair of moves reads the row above the current one and then returns. The
                ' first row has no row above it, so it is not attached.
                If BSAccsD.Position = 0 Then Exit Sub
                BSAccsD.MovePrevious()
                drcurrent = CType(BSAccsD.Current, DataRowView).Row
                BSAccsD.MoveNext()
                dr = CType(BSAccsD.Current, DataRowView).Row
                ' The "**" prefix written below is also the marker that refuses a second
                ' attachment of the same line.
                If dr("Notes").ToString.StartsWith("**", StringComparison.Ordinal) Then
                    FuncLib.ShowWaitDialog("Item Cannot be Add On Again", True, "")
                    Exit Sub
                End If
                dr.BeginEdit()
                dr.Item("PositionNo") = drcurrent.Item("PositionNo")
                dr.Item("Notes") = "**" & dr.Item("Notes").ToString
                dr.EndEdit()
                ChangeGridRowColor()
            End If
        End If
    End Sub


    Public Sub ChangeGridRowColor()

    End Sub

    Private Sub SetRetailScreen()
        ' Add-on and modifier controls are hidden in retail mode or when frmLogin.iRockey is 3,
        ' and shown otherwise.
        If DefaultSetting.sIsRetail = "Y" Or frmLogin.iRockey = 3 Then
            PlAddonUp.Visible = False
            btnItemModifier.Visible = False
        Else
            PlAddonUp.Visible = True
            btnItemModifier.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Shared by both undo and delete-all buttons. After confirmation it audits every line,
    ''' reverses side effects and resets to a new sale. The picture and modifier resets at the end
    ''' run even when the user declines.
    ''' </summary>
    Private Sub btnUndoAll_Click(sender As Object, e As EventArgs) Handles btnUndoAll.Click, btnDelAll.Click
        If FuncLib.CheckUserAccess("10061") = False Then
            Exit Sub
        End If
        Dim arrdr() As DataRow
        ' A Z007 promotion row with VoucherRedeemAtSales "Y" only changes the wording of the
        ' prompt; it does not block the undo.
        arrdr = FNBDataSet.AcCSDPromotionType.Select("AcPromotionSettingID='Z007' And VoucherRedeemAtSales = 'Y'")
        Dim sMsg As String = String.Empty
        If arrdr.Length > 0 Then
            sMsg = "Are You Sure to Cancel All the Changes and Start New Sales?" & vbCrLf & "(COUPON APPLIED)"
        Else
            sMsg = "Are You Sure to Cancel All the Changes and Start New Sales?"
        End If
        If FuncLib.ShowConfirmDialog(sMsg) = Windows.Forms.DialogResult.Yes Then
            Dim i As Int32
            Dim dr As DataRow
            dr = CType(BSAccsm.Current, DataRowView).Row
            If BSAccsD.Count > 0 Then
                ' Each MoveNext makes the next line current before AuditTrail reads it. For 3
                ' lines, positions 0, 1 and 2 are each audited once.
                BSAccsD.MoveFirst()
                For i = 0 To BSAccsD.Count - 1
                    AuditTrail()
                    BSAccsD.MoveNext()
                Next
            End If


            ' Credit use is reversed only for a held bill (Status "O") and only when credit
            ' checking is on with check type 0.
            If DefaultSetting.sCheckUserCredit = "Y" And DefaultSetting.iTypeCheckUserCredit = 0 And dr("Status").ToString = "O" Then
                FuncLib.UndoUserCreditLimit(dr("CreateBy").ToString, dr("DocumentNo").ToString)
            End If

            ' In receipt-printing mode 2, the print counter is cleared and the header flag is set
            ' so the next sale starts with a fresh header. The paper is fed and cut only when the
            ' scan-print-cut setting is on.
            If DefaultSetting.iReceiptPrinting = 2 And BSAccsD.Count > 0 Then

                iPrintCount = 0
                sIsPrintHeader = "Y"
                If DefaultSetting.sIsScanPrintCut = "Y" Then
                    RawPrinter.FeedPaper()
                    RawPrinter.CutPaper()
                End If

            End If

            UndoNewSales()

            EnableDisplay(True)
            checkINCard_IsEnableNewTranPromptScanINCardMember()
            If DefaultSetting.sIsSalesPerson = "Y" Then
                btnSalesPerson_Click(Nothing, Nothing)
            End If
        End If
        ' These resets lie outside the confirmation block, so the item picture and modifier state
        ' are cleared whether or not the sale was undone.
        PicItem.ImageLocation = ""
        PicItem.Image = PicItem.ErrorImage
        sIsFixModGrpQty = "N"
        iModQty = 0
        btnModiferClose_Click(Nothing, Nothing)
    End Sub


    ''' <summary>
    ''' Discards the current bill and starts a new one. bIsUndoSale stays True for the whole reset
    ''' and is cleared at the end.
    ''' </summary>
    Public Sub UndoNewSales()
        Dim dr As DataRow
        dr = CType(BSAccsm.Current, DataRowView).Row
        ' The document number is read before RejectChanges, because the current header row may not
        ' survive the reject and refill.
        RemoveRestoreFile(dr.Item("DocumentNo"))
        bIsUndoSale = True

        ' RejectChanges drops pending edits before each Fill, so reloaded rows do not merge with
        ' unsaved ones. The same reject-then-fill order is repeated for the check, promotion,
        ' remark, serial and bonus-point tables.
        FNBDataSet.AcCSM.RejectChanges()
        FNBDataSet.AcCSD.RejectChanges()
        ResetRetrieveTerminalSalesVariable()
        AcCSDTableAdapter.Fill(FNBDataSet.AcCSD, "@@@999")
        AcCSMTableAdapter.Fill(FNBDataSet.AcCSM, "@@@999")

        FNBDataSet.AcCSMCheck.RejectChanges()
        FNBDataSet.AcCSDCheck.RejectChanges()
        AcCSDCheckTableAdapter.Fill(FNBDataSet.AcCSDCheck, "@@@999")
        AcCSMCheckTableAdapter.Fill(FNBDataSet.AcCSMCheck, "@@@999")

        ' When incomplete sales are kept, their copies in the check tables are deleted from the
        ' database under sInDoc.
        If DefaultSetting.sKeepIncompleteSales = "Y" Then
            FuncLib.ExecSQL("Delete From acCSMCheck where DocumentNo=" & FuncLib.stQuotedStr(sInDoc))
            FuncLib.ExecSQL("Delete From acCSDCheck where DocumentNo=" & FuncLib.stQuotedStr(sInDoc))
        End If
        FNBDataSet.AcCSDPromotionType.RejectChanges()
        FNBDataSet.AcCSDStockRemark.RejectChanges()
        FNBDataSet.AcCSDSerial.RejectChanges()
        FNBDataSet.AcPromotionTransaction.RejectChanges()
        FNBDataSet.AcCSDItemBonusPointPlan.RejectChanges()
        dUomQtyAutoGen = 0
        TAAccsdPromotionType.Fill(FNBDataSet.AcCSDPromotionType, "@@@999")
        ClearPromotionAvailable()
        IsCalculatePromotion = True
        TAAccsdStockRemark.Fill(FNBDataSet.AcCSDStockRemark, "@@@999")
        TAAccsdSerial.Fill(FNBDataSet.AcCSDSerial, "@@@999")
        TAAcPromotionTransaction.Fill(FNBDataSet.AcPromotionTransaction, "@@@999")
        TAAcCSDItemBonusPointPlan.Fill(FNBDataSet.AcCSDItemBonusPointPlan, "@@@999")
        ' AddNew creates the fresh header and CalDetail recomputes totals on the empty detail. The
        ' refund and member-card state is cleared afterwards.
        AddNew()
        CalDetail()
        ClearButtonColor()
        bIsUndoSale = False
        bRefund = False
        sRefundCardNo = String.Empty
        NewSmartInCard.CouponEnable = 1
        NewSmartInCard.INcardMemberStampInfo.Clear()
    End Sub

    Private Sub btnHelp_Click(sender As Object, e As EventArgs) Handles btnHelp.Click
        If FuncLib.ShowConfirmDialog("Confirm to Show the Help File?") = Windows.Forms.DialogResult.Yes Then
            ' Confirming sends an F1 keystroke to the active window rather than opening help
            ' directly.
            SendKeys.Send("{F1}")
        End If
    End Sub

    ''' <summary>
    ''' Renders the header.mrt report with the first company-profile row plus document number,
    ''' table, cashier and time. Those four values are added as extra columns through query
    ''' parameters.
    ''' </summary>
    Public Sub ScanPrintHeader(ByVal PrintType As Integer)
        'Print Header
        Dim sSQL As String
        Dim dts As New DataSet
        Dim Rpt As New Stimulsoft.Report.StiReport
        Try

            Dim dr As DataRow = CType(BSAccsm.Current, DataRowView).Row
            dts.Clear()
            sSQL = "Select top 1 *, @DocumentNo As DocumentNo, @TableNo As TableNo, @CashierName As CashierName, @DocumentTime As DocumentTime from syscompanyProfile"
            Dim SourceConn As SqlConnection = Nothing
            SourceConn = New SqlConnection(frmLogin.ConnectionString)

            Dim cmd As SqlDataAdapter = New SqlDataAdapter(sSQL, SourceConn)
            cmd.SelectCommand.Parameters.AddWithValue("@DocumentNo", dr("DocumentNo").ToString)
            cmd.SelectCommand.Parameters.AddWithValue("@TableNo", dr("TableNo").ToString)
            cmd.SelectCommand.Parameters.AddWithValue("@CashierName", lblCashier.Text)
            cmd.SelectCommand.Parameters.AddWithValue("@DocumentTime", dr("DocumentTime").ToString)
            ' The table is registered as "SysCompanyProfile", the name under which the report
            ' reads it.
            cmd.Fill(dts, "SysCompanyProfile")
            cmd.Dispose()
            Rpt.Load(Application.StartupPath & "\Report\header.mrt")
            Rpt.PrinterSettings.PrinterName = "scanprint"
            Rpt.RegData(dts)
            Rpt.Render(False)
            Rpt.PrinterSettings.PrinterName = "scanprint"
            ' PrintType 0 previews, 1 opens the designer and 2 prints one copy. Any other value
            ' renders the report but does nothing further.
            Select Case PrintType
                Case 0
                    Rpt.Show()
                Case 1
                    Rpt.Design()
                Case 2
                    Rpt.Print(False, 1)
            End Select

        Catch ex As Exception
            ' On failure the wait dialog is closed as well, so it does not stay on screen.
            FuncLib.CatchError(59902, "Error Generating Report.", ex.Message)
            FuncLib.CloseWaitDialog(Me)
        End Try
    End Sub
End Class
