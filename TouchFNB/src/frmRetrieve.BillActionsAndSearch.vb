' Backs the retrieve screen for held, deposit and quotation bills: it loads a chosen bill back
' into the main ordering form, opens payment for it, deletes it with an audit trail, prints its
' kitchen slip and finds it by search. btnGoToSales_Click does the loading and sets
' bRetrieveCompleted, which btnPayment_Click reads after calling it to decide whether to go on to
' payment. Every action works on the current row of BSOpenSales. When TerminalConnectionStr is
' set, the bill lives on another terminal, so retrieval switches the main form to that terminal
' and deletion is refused.
Imports System.IO
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid
Imports DevExpress.Utils

Partial Public Class frmRetrieve
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' False at the start of each retrieval and True only once every step of btnGoToSales_Click has
    ''' finished without an early exit or exception, so btnPayment_Click opens payment only for a
    ''' bill that fully loaded.
    ''' </summary>
    Private bRetrieveCompleted As Boolean = False

    ''' <summary>
    ''' Loads the selected bill into frmMain's dataset, then adjusts it for the current cashier.
    ''' Exits inside the Try still run the Finally block but skip Me.Close, so a refused retrieval
    ''' leaves this form open, while an exception is reported and the form still closes.
    ''' </summary>
    Private Sub btnGoToSales_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGoToSales.Click
        bRetrieveCompleted = False
        If GridMainView1.RowCount > 0 Then
            If CheckIsVoidDeposit Then
                ShowWaitDialog("This Deposit Transaction Already Voided. Process Abort.", True)
                Return
            End If

            If Not FuncLib.CheckUserAccess("10075") Then Return

            Try
                Dim dr As DataRow = CType(BSOpenSales.Current, DataRowView).Row
                Dim sCashierID As String
                Dim iDocLineNO As Integer
                Dim sInMemberSqlStat As String = "N"

                ' Counts today's completed ("C") bills for this card where the card is a member.
                ' With a daily limit of 3 and 3 such bills, 3 >= 3, so the bill either goes ahead
                ' flagged for normal pricing (when sMemConPurTrx is "Y") or is refused.
                If DefaultSetting.sMemPurQtyPerday = "Y" Then
                    Dim dtMemberTimeTrx As DataTable = FuncLib.OpenSql("Select Count(*) As CountTrx From AcCSM m " &
                                                                       " Left Outer Join AcCard d On m.CardID = d.Code " &
                                                                       " Where m.DocumentDate = " & FuncLib.stSqlDateTime(Today) &
                                                                       " And m.CardID = " & FuncLib.stQuotedStr(dr("CardID").ToString) & " and d.IsMember = 'Y'  and m.Status='C'")

                    If CInt(dtMemberTimeTrx.Rows(0)("CountTrx")) >= DefaultSetting.iMemPurQtyPerday Then
                        If DefaultSetting.sMemConPurTrx = "Y" Then
                            sInMemberSqlStat = "Y"
                        Else
                            ShowWaitDialog("Member Cannot Purchase More Than " & DefaultSetting.iMemPurQtyPerday.ToString & " Time(s) Perday.", True)
                            Exit Sub
                        End If
                    End If
                End If

                'New Featured - Crossterminal Send to Order
                'If previous left the cashiership on waiting order, cashier from terminal A click on table from terminal B, will automatically setting relevant terminal as selected terminal
                'To check with terminal A on leaving the cashiership 
                If Not String.IsNullOrEmpty(TerminalConnectionStr) Then
                    ' The connection string and the terminal's payment rows are set before the
                    ' header and lines are filled below. ResetRetrieveTerminalSalesVariable clears
                    ' that cross-terminal state for a local bill.
                    If Not bIsAllowRetrieveTerminalHoldBill(dr("DocumentNo").ToString) Then
                        FuncLib.ShowWaitDialog("Not Allowed to Retrieve This Record with Direct Payment Link/Delivery Service.", True)
                        Exit Sub
                    End If

                    frmMain.SetTerminalPOSConnectionString(TerminalConnectionStr)
                    frmMain.bIsCrossTerminalDocument = True
                    frmMain.sTerminalConnectionStr = TerminalConnectionStr
                    frmMain.dtAcCSMPayment_Terminal = FuncLib.OpenSql(TerminalConnectionStr, "select * from AcCSMPayment where DocumentNo=" + FuncLib.stQuotedStr(dr("DocumentNO").ToString))
                Else
                    frmMain.ResetRetrieveTerminalSalesVariable()
                End If

                ' Header, lines, stock remarks, serials and promotion types are all filled by the
                ' same document number, so the main form holds exactly this bill.
                frmMain.AcCSMTableAdapter.Fill(frmMain.FNBDataSet.AcCSM, dr("DocumentNO").ToString)
                frmMain.AcCSDTableAdapter.Fill(frmMain.FNBDataSet.AcCSD, dr("DocumentNO").ToString)
                frmMain.TAAccsdStockRemark.Fill(frmMain.FNBDataSet.AcCSDStockRemark, dr("DocumentNO").ToString)
                frmMain.TAAccsdSerial.Fill(frmMain.FNBDataSet.AcCSDSerial, dr("DocumentNO").ToString)
                frmMain.TAAccsdPromotionType.Fill(frmMain.FNBDataSet.AcCSDPromotionType, dr("DocumentNO").ToString)
                ' Mono leaves no line current after the refill of the lines, and the member steps below
                ' read the current line.
                frmMain.BSAccsD.MoveFirst()

                'Refill the stock descriptions
                Dim dtItem As DataTable
                ' Only lines with a barcode get their two description columns refreshed from the
                ' stock master by stock code and UOM. Any failure ends the refresh but not the
                ' retrieval.
                Try
                    For Each drItem As DataRow In frmMain.FNBDataSet.Tables("AcCSD").Select("IsNull(Barcode,'') <> ''")
                        dtItem = FuncLib.OpenSql("Select Description,Description1 from AcStkall Where Code = " & FuncLib.stQuotedStr(drItem("StockID").ToString) & " and Uom = " & FuncLib.stQuotedStr(drItem("UOM").ToString))
                        If dtItem.Rows.Count > 0 Then
                            drItem("StockDescription") = dtItem.Rows(0)("Description")
                            drItem("StockDescription1") = dtItem.Rows(0)("Description1")
                        End If
                    Next
                Catch ex As Exception
                End Try

                ' For each line of the focused bill, adds a check row under a new number from
                ' GetLastDocNo, with Qty 0 and the other values copied. The check tables are saved
                ' and refilled with an empty key inside the loop, once per line.
                If DefaultSetting.sKeepIncompleteSales = "Y" Then
                    For Each dr1 As DataRow In frmMain.FNBDataSet.Tables("AcCSD").Select("DocumentNo = " & FuncLib.stQuotedStr(GridMainView1.GetFocusedRowCellValue("DocumentNo").ToString))
                        Dim drncol As DataRow = frmMain.FNBDataSet.AcCSDCheck.NewRow
                        drncol.BeginEdit()
                        drncol("DocumentNo") = GetLastDocNo(DefaultSetting.sTerminal, "ARCSC")
                        drncol("RecNo") = dr1("ItemNo")
                        drncol("StockID") = dr1("StockID")
                        drncol("Barcode") = dr1("Barcode")
                        drncol("Notes") = dr1("Notes")
                        drncol("UOM") = dr1("UOM")
                        drncol("UomQty") = dr1("UomQty")
                        drncol("Qty") = 0
                        drncol("Price") = dr1("Price")
                        drncol("Discount") = dr1("Discount")
                        drncol("BaseUom") = dr1("Uom")
                        drncol("ItemAmount") = dr1("ItemAmount")
                        drncol("ItemTotal") = dr1("ItemTotal")
                        drncol("CreateBy") = dr1("CreateBy")
                        drncol("CreateDate") = dr1("CreateDate")
                        drncol("PositionNo") = dr1("PositionNo")
                        frmMain.FNBDataSet.AcCSDCheck.Rows.Add(drncol)
                        frmMain.AcCSMCheckTableAdapter.Update(frmMain.FNBDataSet.AcCSMCheck)
                        frmMain.AcCSDCheckTableAdapter.Update(frmMain.FNBDataSet.AcCSDCheck)
                        frmMain.AcCSDCheckTableAdapter.Fill(frmMain.FNBDataSet.AcCSDCheck, "")
                        frmMain.AcCSMCheckTableAdapter.Fill(frmMain.FNBDataSet.AcCSMCheck, "")
                    Next
                End If

                ' For a deposit refund, the card number is kept only when the bill's Card amount
                ' is non-zero.
                If frmMain.bIsRefundDeposit = True Then
                    If dr("Card") <> 0 Then
                        frmMain.sRefundCardNo = dr("CardNo").ToString
                    End If
                End If

                ' The bill's salesperson is saved here and written back on the header after the
                ' member is set below.
                sCashierID = dr("SalesPerson").ToString
                If (sInMemberSqlStat = "Y") Then
                    ShowWaitDialog("Member Purchase More Than " & DefaultSetting.iMemPurQtyPerday.ToString & " Time(s) Perday." & Environment.NewLine & "New Transactions Will be Entitle Normal Price.", True)
                    frmMain.MemberPurchaseLimit(1)
                End If

                Dim drAccsm As DataRow = CType(frmMain.BSAccsm.Current, DataRowView).Row
                ' When credit checking is on with type 0, taking over another user's bill needs
                ' access 10183 unless sGoToSalesType is set, which btnPayment_Click does. The
                ' creator's credit is then adjusted by the negated amount: a bill of 25.50 is
                ' passed as -25.50.
                If DefaultSetting.sCheckUserCredit = "Y" And DefaultSetting.iTypeCheckUserCredit = 0 Then
                    If frmLogin.sCashier <> drAccsm("CreateBy").ToString And DefaultSetting.sGoToSalesType = "" Then
                        If CheckUserAccess("10183") = False Then Exit Sub
                    End If
                    UpdateUserCreditLimit(drAccsm("CreateBy").ToString, -CDbl(drAccsm("Amount")))
                End If

                ' A folder named after the document number under the startup RestoreFile folder
                ' marks a bill with saved restore data. IsRestoreTransaction then stops
                ' btnPayment_Click from opening payment automatically.
                Dim sPath As String = Application.StartupPath & "\RestoreFile\"
                Dim newpath As String = sPath & dr("DocumentNo").ToString
                If Directory.Exists(newpath) Then
                    IsRestoreTransaction = True
                    frmMain.CheckRestoreFile(dr("DocumentNo").ToString)
                End If

                'Transactions from an in-card customer are set through the in-card customer screen
                frmMain.bIsRetrieveSales = True
                ' bIsRetrieveSales stays True only while the member is applied. An in-card bill
                ' goes through the in-card customer form's search, and any other bill through
                ' SetMember with its CardID.
                If drAccsm("InCardNo").ToString <> "" Then
                    frmIncardCustomer.Show()
                    frmIncardCustomer.btnSearch2.PerformClick()
                    frmIncardCustomer.Close()
                Else
                    frmMain.SetMember(drAccsm("CardID").ToString)
                End If

                frmMain.bIsRetrieveSales = False

                ' The current login becomes the cashier, while the salesperson saved earlier is
                ' kept.
                drAccsm.BeginEdit()
                drAccsm("Cashier") = frmLogin.sCashier
                drAccsm("SalesPerson") = sCashierID
                drAccsm.EndEdit()

                frmMain.ChangeGridRowColor()
                ' Receipt printing mode 2 prints the retrieved bill straight away.
                If DefaultSetting.iReceiptPrinting = 2 Then
                    frmMain.ScanPrintRetrieveSales()
                End If

                'Check Barcode in Accsd, will get the Picture Path
                frmMain.BSAccsD.MoveFirst()
                Dim drAccsd As DataRow
                Dim sPassword As String
                ' Walks the line binding source by position, one MoveNext per line, copying each
                ' barcode's picture path from the stock master. The final MoveFirst leaves the
                ' first line current for the steps that follow.
                For iDocLineNO = 0 To frmMain.BSAccsD.Count - 1
                    drAccsd = CType(frmMain.BSAccsD.Current, DataRowView).Row
                    Dim dtStock As DataTable

                    sPassword = ""
                    If drAccsd("Barcode").ToString <> "" Then
                        dtStock = FuncLib.OpenSql("Select PicturePath From AcStkAll Where Barcode=" & FuncLib.stQuotedStr(drAccsd("Barcode").ToString))

                        If dtStock.Rows.Count > 0 Then
                            drAccsd.BeginEdit()
                            drAccsd("PicturePath") = dtStock.Rows(0)("PicturePath").ToString
                            drAccsd.EndEdit()
                        End If
                    End If
                    frmMain.BSAccsD.MoveNext()
                Next
                frmMain.BSAccsD.MoveFirst()

                'Reset Tax Rate
                frmMain.ResetTaxRateByEffectiveDate(drAccsm, frmMain.FNBDataSet.AcCSD)

                'Bonus Point
                frmMain.GetItemBonusPoint(True)
                ' Reached only after tax rates and bonus points are recalculated, so it marks a
                ' full retrieval.
                bRetrieveCompleted = True

            Catch ex As Exception
                CatchError(50054, "Error Retrieve Hold Sale", ex.Message)
            Finally
                ' Runs on success, on exception and on every exit inside the Try. Promotion
                ' calculation is therefore back on even when btnPayment_Click turned it off for
                ' the retrieval.
                frmMain.IsCalculatePromotion = True
            End Try

            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' Deletes a held bill after checks in this order: void deposit, access 10030, paid payment
    ''' link, another terminal's bill, user confirmation, deposit amount, attached link or delivery,
    ''' and whether the bill is open in the ordering screen.
    ''' </summary>
    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        If GridMainView1.RowCount > 0 Then
            If CheckIsVoidDeposit Then
                ShowWaitDialog("This Deposit Transaction Already Voided. Process Abort.", True)
                Return
            End If

            If Not FuncLib.CheckUserAccess("10030") Then Return

            If CheckIsRecordPaymentLinkPaid() Then
                ShowWaitDialog("This Transaction's payment link already Paid. Process Abort.", True)
                Return
            End If

            If Not String.IsNullOrEmpty(TerminalConnectionStr) Then
                FuncLib.ShowWaitDialog("Process Abort! Please try at terminal " + GridMainView1.GetFocusedRowCellValue("Terminal").ToString, True)
                Exit Sub
            End If

            If ShowConfirmDialog("Are you sure to delete the Record " & GridMainView1.GetFocusedRowCellValue("DocumentNo").ToString & " ?") = Windows.Forms.DialogResult.Yes Then
                If BSOpenSales.Count > 0 Then
                    Try
                        Dim drAccsm As DataRow = CType(frmMain.BSAccsm.Current, DataRowView).Row

                        Dim dr As DataRow = CType(BSOpenSales.Current, DataRowView).Row
                        Dim sSQL As String

                        ' Any non-zero deposit blocks deletion, since deposits go through the
                        ' void/refund path.
                        If CDbl(dr("Deposit")) <> 0 Then
                            ShowWaitDialog("Not Allow Delete Deposit Transaction. Please Use Void/ Refund Deposit.", True)
                            Exit Sub
                        End If

                        If IsPaymentLinkOrLalamoveAttached(dr("DocumentNo").ToString) Then Return

                        ' Compares against the header now loaded in frmMain, so a bill being
                        ' edited there cannot be deleted from under it.
                        If drAccsm("DocumentNO").ToString = dr("DocumentNo").ToString Then
                            ShowWaitDialog("Please Clear the Item in Ordering Screen Before Delete This Record.", True)
                            Exit Sub
                        End If

                        ' The audit header is inserted only when none exists yet for this document
                        ' number, so a bill gets at most one header row from this step.
                        sSQL = "Select * From AcAuditTrailM"
                        sSQL &= " Where DocumentNo = " & stQuotedStr(dr("DocumentNo").ToString)

                        Dim sdaAudit As New SqlClient.SqlDataAdapter(sSQL, frmLogin.ConnectionString)
                        Dim dtAudit As New DataTable

                        sdaAudit.Fill(dtAudit)
                        sdaAudit.Dispose()

                        If dtAudit.Rows.Count = 0 Then
                            sSQL = "Insert Into AcAuditTrailM(DocumentType, DocumentNo, CardID, DocumentDate, DocumentTime, SalesPerson, Cashier, Counter,Terminal, Area, TableNo, AuditDate,UserCode) "
                            sSQL &= " Select 'CSH',DocumentNo,CardID,DocumentDate,DocumentTime,SalesPerson,Cashier,Counter,Terminal,Area,TableNo,"
                            sSQL &= " GetDate()," & stQuotedStr(frmLogin.sCashier) & " From AcCSM Where DocumentNo = " & stQuotedStr(dr("DocumentNo").ToString)
                            ExecSQL(sSql)
                        End If
                        ' Every line is copied to the line audit with delete type 'HOLD', with
                        ' UomQty stored in the Qty column. Both audit inserts select from
                        ' AcCSM/AcCSD, so they must run before the delete below.
                        sSQL = "Insert Into AcAuditTrailD(DocumentNo,ItemNo,StockID,Qty,Cost,Price,Discount,UOM,UomQty,Barcode,DeleteType,CreateDate,UserCode) "
                        sSQL &= "Select DocumentNo,ItemNo,StockID,UomQty,Cost,Price,Discount,UOM,UomQty,Barcode,'HOLD',GetDate()," & stQuotedStr(frmLogin.sCashier)
                        sSql &= " From AcCSD Where DocumentNo = " & stQuotedStr(dr("DocumentNo").ToString)
                        ExecSQL(sSql)

                        ' Lowers the creator's credit usage by the bill amount. IsNull makes it
                        ' subtract 0 when the header is not found.
                        If DefaultSetting.sCheckUserCredit = "Y" And DefaultSetting.iTypeCheckUserCredit = 0 Then
                            ExecSQL("Update a Set a.CreditUsage = a.CreditUsage - IsNull((Select Amount From AcCSM Where DocumentNo=" & FuncLib.stQuotedStr(dr("DocumentNo").ToString) & "),0) From AcCreditController a Where a.Code=" & FuncLib.stQuotedStr(dr("CreateBy").ToString))
                        End If

                        ' Removes the header and its four line tables in one batch, then drops the
                        ' row from the list without reloading it.
                        ExecSQL("Delete From Accsm Where documentno = " & FuncLib.stQuotedStr(dr("DocumentNo").ToString) & _
                                " Delete From Accsd Where documentno = " & FuncLib.stQuotedStr(dr("DocumentNo").ToString) & _
                                " Delete From AccsdStockRemark Where documentno = " & FuncLib.stQuotedStr(dr("DocumentNo").ToString) & _
                                " Delete From AccsdSerial Where documentno = " & FuncLib.stQuotedStr(dr("DocumentNo").ToString) & _
                                " Delete From AccsdPromotionType Where documentno = " & FuncLib.stQuotedStr(dr("DocumentNo").ToString))
                        BSOpenSales.RemoveCurrent()
                    Catch ex As Exception
                        CatchError(50055, "Error Delete Hold Sale", ex.Message)
                    End Try
                End If
            End If

            ' Once the last row is gone, the search grid's data source is cleared.
            If GridMainView1.RowCount = 0 Then
                dgSearch.DataSource = ""
            End If
        End If
    End Sub

    ''' <summary>
    ''' True only when the current open-sales row's payment-link status reads "PAID" in any letter
    ''' case. A missing row or a DBNull status, which becomes an empty string, gives False.
    ''' </summary>
    Private Function CheckIsRecordPaymentLinkPaid() As Boolean
        If BSOpenSales.Count < 1 Then Return False
        Dim targetRow As DataRow = CType(BSOpenSales.Current, DataRowView).Row
        If targetRow Is Nothing Then Return False
        If targetRow.Item(DPL_STATUS_COL_NAME) Is Nothing Then Return False

        Dim linkStatus As String = targetRow.Item(DPL_STATUS_COL_NAME).ToString()

        Return linkStatus.ToUpper() = "PAID"
    End Function

    ''' <summary>
    ''' Runs the same retrieval as btnGoToSales_Click, but with sGoToSalesType set to "PAYMENT",
    ''' which skips the other-user credit access check, and with promotion calculation off during
    ''' the load. The main form's payment screen then opens only if retrieval completed and the bill
    ''' is not a restore transaction.
    ''' </summary>
    Private Sub btnPayment_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPayment.Click
        If GridMainView1.RowCount > 0 Then
            If CheckIsVoidDeposit Then
                ShowWaitDialog("This Deposit Transaction Already Voided. Process Abort.", True)
                Return
            End If

            'New Featured - Crossterminal Send to Order
            'If previous left the cashiership on waiting order, cashier from terminal A click on table from terminal B, will automatically setting relevant terminal as selected terminal
            'To check with terminal A on leaving the cashiership
            If Not String.IsNullOrEmpty(TerminalConnectionStr) Then
                ' The same cross-terminal permission check is made before any setting changes, so
                ' a refused bill leaves sGoToSalesType and promotion calculation untouched.
                If Not bIsAllowRetrieveTerminalHoldBill(GridMainView1.GetFocusedRowCellValue("DocumentNo").ToString) Then
                    FuncLib.ShowWaitDialog("Not Allowed to Retrieve This Record with Direct Payment Link/Delivery Service.", True)
                    Exit Sub
                End If
            End If

            'Changed to Payment
            DefaultSetting.sGoToSalesType = "PAYMENT"
            frmMain.IsCalculatePromotion = False

            btnGoToSales_Click(sender, e)

            frmMain.IsCalculatePromotion = True
            ' bRetrieveCompleted is read right after the retrieval call, which set it on this
            ' pass.
            If bRetrieveCompleted AndAlso IsRestoreTransaction = False Then
                IsRestoreTransaction = False
                frmMain.btnPayment_Click(sender, e)
            End If
            
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' Finds the distinct printers used by the focused bill's lines, ordered by printer code. Exit
    ''' For sends the kitchen report only to the first one, which has the lowest code, and nothing
    ''' is printed when no line has a matching printer.
    ''' </summary>
    Private Sub btnMultiPrinter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMultiPrinter.Click
        If GridMainView1.RowCount > 0 Then
            If CheckIsVoidDeposit Then
                ShowWaitDialog("This Deposit Transaction Already Voided. Process Abort.", True)
                Return
            End If

            Dim sSQL As String
            sSQL = "select Distinct(printerName),b.Printer,a.Code from AcMultiPrinter a,AcCsd b Where a.Code = b.Printer and b.DocumentNo =" & stQuotedStr(GridMainView1.GetFocusedRowCellValue("DocumentNo").ToString) & " order by a.Code"
            Dim sdaser As New SqlClient.SqlDataAdapter(sSQL, frmLogin.ConnectionString)
            Dim dtser As New DataTable

            sdaser.Fill(dtser)
            sdaser.Dispose()

            For Each dr As DataRow In dtser.Rows
                GenerateReport("Exec pfRpPosKitchen" & stQuotedStr(GridMainView1.GetFocusedRowCellValue("DocumentNo").ToString) & " , 0", "Kitchen", "Kitchen.mrt", 1, dr("Printername").ToString)
                Exit For
            Next
        End If
    End Sub

    Private Sub btnKeyboard_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnKeyboard.Click
        ShowKeyboard("Retrive Sales - Table No")
    End Sub

    ''' <summary>
    ''' The search-by selection picks the column, and the text is a prefix match: index 0 with "12"
    ''' gives "TableNO like '12%'". Any other index leaves the filter unchanged. The position
    ''' handler is called by hand so the display follows the filtered current row.
    ''' </summary>
    Private Sub txtTableNo_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Select Case cboSearchBy.SelectedIndex
            Case 0
                BSOpenSales.Filter = "TableNO like '" & txtTableNo.Text & "%'"
            Case 1
                BSOpenSales.Filter = "CardId like '" & txtTableNo.Text & "%'"
            Case 2
                BSOpenSales.Filter = "CreateBy like '" & txtTableNo.Text & "%'"
            Case 3
                BSOpenSales.Filter = "SalesPerson like '" & txtTableNo.Text & "%'"
            Case 4
                BSOpenSales.Filter = "DocumentNO like '" & txtTableNo.Text & "%'"
        End Select
        BSOpenSales_PositionChanged(Nothing, Nothing)
    End Sub

    Private Sub txtTableNo_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtTableNo.KeyDown
        If e.KeyCode = Keys.Enter Then
            SearchandFilterRetrieveList()
        End If
    End Sub

    ''' <summary>
    ''' Empty text reloads the whole list. Any other text is an exact document-number lookup, taken
    ''' from the other terminal's database when TerminalConnectionStr is set, and it replaces the
    ''' local result.
    ''' </summary>
    Public Sub SearchandFilterRetrieveList()
        If txtTableNo.Text = "" Then
            btnRefresh.PerformClick()
        Else
            Dim dtAccsm As DataTable = FuncLib.OpenSql("Select * from Accsm where Documentno = " & FuncLib.stQuotedStr(txtTableNo.Text))

            If Not String.IsNullOrEmpty(TerminalConnectionStr) Then
                dtAccsm = FuncLib.OpenSql(TerminalConnectionStr, "Select * from Accsm where Documentno = " & FuncLib.stQuotedStr(txtTableNo.Text))
            End If

            If dtAccsm.Rows.Count > 0 Then
                Dim dr As DataRow = dtAccsm.Rows(0)

                ' Open ("O") bills go to the hold, deposit or quotation list by deposit amount and
                ' quotation flag; for example, Status "O", Deposit 50 and IsQuotation "N" gives
                ' the deposit list. The radio button, and the record type where set, change before
                ' the refresh so the right list is reloaded, and the filter is set after it so it
                ' applies to the new rows.
                If dr("Status").ToString = "O" And CDec(dr("Deposit")) = 0 And dr("IsQuotation").ToString <> "Y" Then
                    rbHoldSales.Checked = True
                    btnRefresh.PerformClick()
                    BSOpenSales.Filter = "Documentno = " & FuncLib.stQuotedStr(txtTableNo.Text)

                ElseIf dr("Status").ToString = "O" And CDec(dr("Deposit")) <> 0 And dr("IsQuotation").ToString <> "Y" Then
                    rbDeposit.Checked = True
                    btnRefresh.PerformClick()
                    BSOpenSales.Filter = "Documentno = " & FuncLib.stQuotedStr(txtTableNo.Text)

                ElseIf dr("Status").ToString = "O" And dr("IsQuotation").ToString = "Y" Then
                    rbQuotation.Checked = True
                    btnRefresh.PerformClick()
                    BSOpenSales.Filter = "Documentno = " & FuncLib.stQuotedStr(txtTableNo.Text)

                ElseIf dr("Status").ToString = "C" And dr("IsDepositRefund").ToString = "Y" Then
                    rbDeposit.Checked = True
                    cboRecordType.SelectedIndex = 2
                    btnRefresh.PerformClick()
                    BSOpenSales.Filter = "Documentno = " & FuncLib.stQuotedStr(txtTableNo.Text)

                ElseIf dr("Status").ToString = "C" And dr("IsDepositVoid").ToString = "Y" Then
                    rbDeposit.Checked = True
                    cboRecordType.SelectedIndex = 1
                    btnRefresh.PerformClick()
                    BSOpenSales.Filter = "Documentno = " & FuncLib.stQuotedStr(txtTableNo.Text)

                Else
                    ShowWaitDialog("No Records Found.", True)
                End If

            Else
                ShowWaitDialog("No Records Found.", True)

            End If
            
        End If
    End Sub

    ''' <summary>
    ''' The Ctrl shortcuts compare ModifierKeys for equality, so they fire only with Ctrl alone
    ''' held: Ctrl+G retrieves, Ctrl+D deletes, Ctrl+M prints to the kitchen printer, and Ctrl+B
    ''' opens the keyboard. Shift+V only reveals the design button.
    ''' </summary>
    Private Sub frmRetrieve_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode
            Case Keys.B
                If ModifierKeys = Keys.Control Then
                    btnKeyboard_Click(sender, e)
                End If
            Case Keys.Escape
                btnClose_Click(sender, e)
            Case Keys.F5
                btnRefresh_Click(sender, e)
            Case Keys.M
                If ModifierKeys = Keys.Control Then
                    btnMultiPrinter_Click(sender, e)
                End If
            Case Keys.F7
                btnDesign_Click(sender, e)
            Case Keys.F6
                btnPrint_Click(sender, e)
            Case Keys.F8
                btnPreview_Click(sender, e)
            Case Keys.D
                If ModifierKeys = Keys.Control Then
                    btnDelete_Click(sender, e)
                End If
            Case Keys.F10
                btnViewBill_Click(sender, e)
            Case Keys.G
                If ModifierKeys = Keys.Control Then
                    btnGoToSales_Click(sender, e)
                End If
            Case Keys.F9
                btnPayment_Click(sender, e)
            Case Keys.V
                If ModifierKeys = Keys.Shift Then
                    btnDesign.Visible = True
                End If
        End Select
    End Sub

    ''' <summary>
    ''' Closes and then disposes the form, so this instance cannot be shown again.
    ''' </summary>
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
        Me.Dispose()
    End Sub
End Class
