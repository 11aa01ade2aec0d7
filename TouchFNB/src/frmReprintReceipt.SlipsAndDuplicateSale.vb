' Drives the reprint-receipt form: listing recent receipts, reprinting slips, opening a full tax
' invoice, saving or resetting the grid layout, and duplicating a past sale into a new one.
' Changing the receipt group reloads the ten newest completed documents for this terminal into
' dsSearchItem, and each button then acts on the current row of bsSearchItem. Duplicate Sale
' copies the chosen document into FnbDataSet.AcCSM/AcCSD. It reads from the cash-sales terminal
' database when CashSalesTerminalConnectionStr is set, otherwise locally, and credit sales are
' converted column by column. SaveRecord then runs a fixed sequence on frmMain that produces the
' new sale header.
Imports System.Data.SqlClient

Partial Public Class frmReprintReceipt
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs on every receipt-group change: it first sets which actions apply, then reloads the
    ''' grid. Credit Sales and StaffMeal disable Refund and Full Tax Invoice, and Exchange stays
    ''' disabled in both branches.
    ''' </summary>
    Private Sub DDReceiptGroup_SelectedIndexChanged(sender As Object, e As EventArgs) Handles DDReceiptGroup.SelectedIndexChanged
        If DDReceiptGroup.Text = "Credit Sales" Or DDReceiptGroup.Text = "StaffMeal" Then
            btnRefund.Enabled = False
            btnExchange.Enabled = False
            btnFullTaxInvoice.Enabled = False
        Else
            btnRefund.Enabled = True
            btnExchange.Enabled = False
            btnFullTaxInvoice.Enabled = True
        End If

        Dim sQuery As String
        ' The three queries alias the same core columns (ReceiptNo, Date, Total, HoldReceipt), so
        ' the grid binds the same way for every group. Total is NetAmount plus CentBalance; for
        ' example 10.00 + 0.05 shows 10.05. Only status 'C' rows for this terminal are listed,
        ' newest DocumentTime first, capped at ten.
        sQuery = "Select Top 10 DocumentNo as ReceiptNo, DocumentDate as Date,DocumentTime,CardId,(NetAmount+CentBalance)as Total, Deposit, Remark,ReceiptNo as HoldReceipt,RefundReceiptNo,TableNo,CreateBy,SalesPerson,IsNull(InCardNo,'') as InCardNo,IsNull(InCardSaleApprovalNo,'') as InCardSaleApprovalNo,IsNull(InCardNo,'') as InCardNo,IsNull(InCardSaleApprovalNo,'') as InCardSaleApprovalNo, IncardRemark1,IncardRemark2, CustomerName, ShipTel1  from AcCSM Where Status = 'C' and IsDepositVoid = 'N' and Terminal = " & FuncLib.stQuotedStr(DefaultSetting.sTerminal) & " order by documentTime Desc"
        Dim sQueryStaffMeal As String
        ' The StaffMeal query returns none of the InCard or customer columns, so rows from this
        ' group lack those fields.
        sQueryStaffMeal = "Select Top 10 DocumentNo as ReceiptNo, DocumentDate as Date,DocumentTime,CardId,(NetAmount+CentBalance)as Total, Deposit, Remark,ReceiptNo as HoldReceipt,RefundReceiptNo,TableNo,CreateBy,SalesPerson from AcCSMStaffMeal Where Status = 'C' and Terminal = " & FuncLib.stQuotedStr(DefaultSetting.sTerminal) & " order by documentTime Desc"
        Dim sQueryCredit As String
        sQueryCredit = "Select Top 10 DocumentNo as ReceiptNo, DocumentDate as Date,DocumentTime,CardId,(NetAmount+CentBalance)as Total, Deposit, Remark,ReceiptNo as HoldReceipt,RefundReceiptNo,TableNo,CreateBy,SalesPerson,IsNull(InCardNo,'') as InCardNo,IsNull(InCardSaleApprovalNo,'') as InCardSaleApprovalNo,IsNull(InCardNo,'') as InCardNo,IsNull(InCardSaleApprovalNo,'') as InCardSaleApprovalNo, CustomerName  from AcCIM Where Status = 'C' and IsDepositVoid = 'N' and Terminal = " & FuncLib.stQuotedStr(DefaultSetting.sTerminal) & " order by documentTime Desc"

        ' The adapter starts with the receipt query, and its command text is replaced below
        ' according to the group. Any group text not matched there keeps the receipt query.
        Dim dtCmd As SqlDataAdapter = New SqlDataAdapter(sQuery, frmLogin.ConnectionString)
        If DDReceiptGroup.Text = " " Or DDReceiptGroup.Text = Nothing Or DDReceiptGroup.Text = "Receipt" Then
            dtCmd.SelectCommand.CommandText = sQuery
        ElseIf DDReceiptGroup.Text = "StaffMeal" Then
            dtCmd.SelectCommand.CommandText = sQueryStaffMeal
        ElseIf DDReceiptGroup.Text = "Credit Sales" Then
            dtCmd.SelectCommand.CommandText = sQueryCredit
        End If
        ' Clearing first keeps rows from the previously selected group from staying in SearchItem
        ' after the Fill.
        dsSearchItem.Clear()
        dtCmd.Fill(dsSearchItem, "SearchItem")
        dtCmd.Dispose()
        dgSearch.Refresh()
    End Sub


    ''' <summary>
    ''' Opens the full tax invoice for the selected non-credit receipt, and does nothing when the
    ''' grid has no rows.
    ''' </summary>
    Private Sub btnFullTaxInvoice_Click(sender As Object, e As EventArgs) Handles btnFullTaxInvoice.Click
        If gvSearch.DataRowCount > 0 Then
            ' When bDMCashSales is set, only receipts that bIsOwnOutletCashSales accepts may
            ' continue, and the check runs before any row is read.
            If bDMCashSales Then
                If Not bIsOwnOutletCashSales() Then
                    FuncLib.ShowWaitDialog("This function is not allowed for Cross Outlet Receipt.", True, "")
                    Return
                End If

            End If

            ' The current row of bsSearchItem is the one highlighted in gvSearch, and every button
            ' in this form acts on it.
            Dim oRow As DataRow = CType(bsSearchItem.Current, DataRowView).Row

            If DDReceiptGroup.Text <> "Credit Sales" Then
                If oRow("ReceiptNo").ToString <> "" Then
                    Dim sDocNo As String
                    sDocNo = oRow("ReceiptNo").ToString
                    Dim sDocumentDate As String
                    ' The date is passed as a short-date string formatted by the current culture,
                    ' not as a Date.
                    sDocumentDate = CDate(oRow("Date")).ToShortDateString
                    Dim iTotal As Decimal
                    iTotal = CDec(oRow("Total"))
                    ' The invoice form receives the same terminal connection string that Duplicate
                    ' Sale uses, so both read from the same source when it is set.
                    Dim frmView As New frmFullTaxInvoice(sDocNo, sDocumentDate, iTotal, CashSalesTerminalConnectionStr)
                    frmView.ShowDialog()
                End If

            Else
                FuncLib.ShowWaitDialog("This function only applied for Cash Sales. Please press Print button to print for Credit Sales.", True, "")
            End If

        End If
    End Sub

    Private Sub SaveLayoutToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles btnSaveMasterLayout.Click
        If FuncLib.ShowConfirmDialog("Are You Sure Want to Save Current Grid Layout?") = DialogResult.Yes Then
            ' The layout is stored in AcFormSetting under the key Me.Name & "." & gvSearch.Name,
            ' and restoring the default deletes that same key.
            FuncLib.SaveGridSetting(gvSearch, FnbDataSet.AcFormSetting, Me.Name & "." & gvSearch.Name)
        End If
    End Sub

    Private Sub RestoreDefaultLayoutToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles btnRestoreMasterDefault.Click
        If FuncLib.ShowConfirmDialog("Are You Sure to Restore Default Grid Layout?") = DialogResult.Yes Then
            ' Deleting the saved row only affects the next login, as the message says; RefreshData
            ' reloads the data but leaves the grid's current layout unchanged.
            FuncLib.ExecSQL("Delete From AcFormSetting Where AcObjectId = " & FuncLib.stQuotedStr(Me.Name & "." & gvSearch.Name))
            FuncLib.ShowWaitDialog("Please Logout and Login the System to Reflect the Default Grid Layout", True, "")
            gvSearch.RefreshData()
        End If
    End Sub

    ''' <summary>
    ''' Reprints the e-wallet slip, but only for cash-sales receipts that have at least one payment
    ''' row with one of the listed e-wallet payment types.
    ''' </summary>
    Private Sub btnPrinteWallet_Click(sender As Object, e As EventArgs) Handles btnPrinteWalletSlip.Click
        If gvSearch.DataRowCount > 0 Then
            Dim oRow As DataRow = CType(bsSearchItem.Current, DataRowView).Row
            If DDReceiptGroup.Text <> "Credit Sales" Then
                Dim dt As DataTable
                ' The query returns a single count row; a count of zero means no matching payment,
                ' so a message is shown instead of the report.
                dt = FuncLib.OpenSql("Select count(documentno) as iCount from Accsmpayment where documentno = " & FuncLib.stQuotedStr(oRow("ReceiptNO").ToString) & " and (paymenttype LIKE '88%' OR paymenttype = 'WECHATPAY' or Paymenttype = 'BOOST' or Paymenttype = 'SARAWAKPAY')")
                If CInt(dt.Rows(0)("icount")) = 0 Then
                    FuncLib.ShowWaitDialog("This Receipt Not Paid by e-Wallet.", True, "")
                Else
                    ' The report runs the pfRpPosCashSales procedure for this document number and
                    ' renders it with the EwalletSlip.mrt template.
                    FuncLib.GenerateReport("Exec pfRpPosCashSales" & FuncLib.stQuotedStr(oRow("ReceiptNO").ToString), "CashSales", "EwalletSlip.mrt", 0, "")
                End If
            Else
                FuncLib.ShowWaitDialog("This function only applied for Cash Sales. Please press Print button to print for Credit Sales.", True, "")
            End If

        End If
    End Sub

    ''' <summary>
    ''' Same flow as the e-wallet slip, but it matches only the FASSPAY payment type and prints the
    ''' FassPayMerchantSlip.mrt template.
    ''' </summary>
    Private Sub btnPrintFassPay_Click(sender As Object, e As EventArgs) Handles btnPrintFassPay.Click
        If gvSearch.DataRowCount > 0 Then
            Dim oRow As DataRow = CType(bsSearchItem.Current, DataRowView).Row
            If DDReceiptGroup.Text <> "Credit Sales" Then

                Dim dt As DataTable
                dt = FuncLib.OpenSql("Select count(documentno) as iCount from Accsmpayment where documentno = " & FuncLib.stQuotedStr(oRow("ReceiptNO").ToString) & " and PaymentType='FASSPAY'")
                If CInt(dt.Rows(0)("icount")) = 0 Then
                    FuncLib.ShowWaitDialog("This Receipt Not Paid by FassPay Credit Card.", True, "")
                Else
                    FuncLib.GenerateReport("Exec pfRpPosCashSales" & FuncLib.stQuotedStr(oRow("ReceiptNO").ToString), "CashSales", "FassPayMerchantSlip.mrt", 0, "")
                End If
            Else
                FuncLib.ShowWaitDialog("This function only applied for Cash Sales. Please press Print button to print for Credit Sales.", True, "")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Copies the selected document's lines into a new sale on frmMain and closes this form
    ''' afterwards; any check that fails returns before the data is touched.
    ''' </summary>
    Private Sub btnDuplicate_Click(sender As Object, e As EventArgs) Handles btnDuplicate.Click
        If gvSearch.DataRowCount = 0 Then Return

        If bDMCashSales Then
            If Not bIsOwnOutletCashSales() Then
                FuncLib.ShowWaitDialog("This function is not allowed for Cross Outlet Receipt.", True, "")
                Return
            End If

        End If


        Dim oRow As DataRow = CType(bsSearchItem.Current, DataRowView).Row
        Dim dt As DataTable


        ' frmMain must have no open sale lines, because SaveRecord starts with
        ' frmMain.UndoNewSales and would otherwise discard or mix with an open transaction.
        If frmMain.FNBDataSet.AcCSD.Count > 0 Then
            FuncLib.ShowWaitDialog("Please Hold or Undo the Current Transaction before Duplicate Sale.", True, "")
            Return
        End If

        If oRow("ReceiptNo").ToString <> "" Then


            If DDReceiptGroup.Text = " " Or DDReceiptGroup.Text = Nothing Or DDReceiptGroup.Text = "Receipt" Then
                ' A RefundReceiptNo that is empty or "0" marks an ordinary sale; any other value
                ' is a refund and is rejected. If the document is not found locally, the check is
                ' skipped.
                dt = FuncLib.OpenSql("Select RefundReceiptNo from ACCSm Where DocumentNo = " & FuncLib.stQuotedStr(oRow("ReceiptNo").ToString))
                If dt.Rows.Count > 0 Then
                    If dt.Rows(0)("RefundReceiptNo").ToString = "" Or dt.Rows(0)("RefundReceiptNo").ToString = "0" Then
                    Else
                        FuncLib.ShowWaitDialog("This is a REFUND Bill, You cannot Duplicate this Bill", True, "")
                        Return
                    End If
                End If


                If FuncLib.ShowConfirmDialog("Items in " & oRow("ReceiptNo").ToString & " will Duplicated for new sales , Continue?") = DialogResult.Yes Then
                    ' With a terminal connection string, the header, lines and item remarks come
                    ' from that terminal database. Without one, the local adapters and commands
                    ' are used.
                    If Not String.IsNullOrEmpty(CashSalesTerminalConnectionStr) Then
                        Dim receiptSQL As String = "Select * from AcCSM where Status = 'C' and IsDepositVoid = 'N' and DocumentNo=" & FuncLib.stQuotedStr(CStr(oRow("ReceiptNo")))
                        Dim receiptDetailSQL As String = "Select * from AcCSD where DocumentNo=" & FuncLib.stQuotedStr(CStr(oRow("ReceiptNo")))
                        Dim receiptItemRemarkSQL As String = "Select * from AcCSDStockRemark where DocumentNo=" & FuncLib.stQuotedStr(CStr(oRow("ReceiptNo")))

                        ' The local OpenSql result is used only as a table with the right columns.
                        ' It is cleared and then filled from the terminal connection, so its rows
                        ' come from the terminal.
                        Dim dtReceipt As DataTable = FuncLib.OpenSql(receiptSQL)
                        Dim dcmdReceipt = New SqlDataAdapter(receiptSQL, CashSalesTerminalConnectionStr)
                        If dtReceipt IsNot Nothing Then
                            dtReceipt.Clear()
                        End If
                        Me.Cursor = Cursors.WaitCursor
                        dcmdReceipt.Fill(dtReceipt)
                        dcmdReceipt.Dispose()
                        Me.Cursor = Cursors.Default
                        ' No header row means the terminal has no completed, non-deposit-void
                        ' document with this number. The method aborts before FnbDataSet is
                        ' changed.
                        If dtReceipt.Rows.Count > 0 Then
                            Dim dtReceiptDetail As DataTable = FuncLib.OpenSql(receiptDetailSQL)
                            Dim dcmdReceiptDetail = New SqlDataAdapter(receiptDetailSQL, CashSalesTerminalConnectionStr)
                            If dtReceiptDetail IsNot Nothing Then
                                dtReceiptDetail.Clear()
                            End If
                            Me.Cursor = Cursors.WaitCursor
                            dcmdReceiptDetail.Fill(dtReceiptDetail)
                            dcmdReceiptDetail.Dispose()
                            Me.Cursor = Cursors.Default

                            Dim dcmdReceiptItemRemark = New SqlDataAdapter(receiptItemRemarkSQL, CashSalesTerminalConnectionStr)
                            Dim dtReceiptItemRemark As DataTable = FuncLib.OpenSql(receiptItemRemarkSQL)
                            If dtReceiptItemRemark IsNot Nothing Then
                                dtReceiptItemRemark.Clear()
                            End If
                            Me.Cursor = Cursors.WaitCursor
                            dcmdReceiptItemRemark.Fill(dtReceiptItemRemark)
                            dcmdReceiptItemRemark.Dispose()
                            Me.Cursor = Cursors.Default

                            ' ImportRow copies each row with its values and row state; only the
                            ' first header row is taken, while every detail row is copied.
                            FnbDataSet.AcCSM.Clear()
                            FnbDataSet.AcCSD.Clear()
                            FnbDataSet.AcCSM.ImportRow(dtReceipt.Rows(0))
                            For Each Receipt_Detail As DataRow In dtReceiptDetail.Rows
                                FnbDataSet.AcCSD.ImportRow(Receipt_Detail)
                            Next
                            ' Item remarks are kept in dtRemark instead of being imported into
                            ' FnbDataSet.
                            dtRemark = dtReceiptItemRemark
                        Else
                            FuncLib.ShowWaitDialog("Failed to get terminal receipt. This function is currently not available.", True, "")
                            Return
                        End If
                    Else
                        ' The local path fills header and lines through frmBillViewer's table
                        ' adapters, and reads the remarks with a parameterised SmartPOSCommand.
                        frmBillViewer.TAAcCSM.Fill(FnbDataSet.AcCSM, oRow("ReceiptNo").ToString)
                        frmBillViewer.TAAcCSD.Fill(FnbDataSet.AcCSD, oRow("ReceiptNo").ToString)
                        Dim stMessage As String = String.Empty
                        Dim cmd As New SmartPOSCommand("Select * From AcCSDStockRemark Where DocumentNo=@DocumentNo#s")
                        cmd.SetParameter("DocumentNo", oRow("ReceiptNo").ToString, True)
                        dtRemark = cmd.ExecuteDataTable(stMessage)
                    End If
                    ' SaveRecord follows both paths, once FnbDataSet.AcCSM/AcCSD hold the copied
                    ' document.
                    SaveRecord()

                Else
                    Return
                End If


            ElseIf DDReceiptGroup.Text = "Credit Sales" Then
                ' A credit sale is turned into cash-sales rows: AcCIM becomes one AcCSM row and
                ' AcCID becomes AcCSD, copying columns by name.
                If FuncLib.ShowConfirmDialog("Items in " & oRow("ReceiptNo").ToString & " will Duplicated for new sales , Continue?") = DialogResult.Yes Then
                    Dim stMessage As String = String.Empty
                    Dim cmd As New SmartPOSCommand("Select * from AcCIM where DocumentNo=@DocumentNo#s")
                    cmd.SetParameter("DocumentNo", oRow("ReceiptNo").ToString, True)
                    Dim dtCIM As DataTable = cmd.ExecuteDataTable(stMessage)

                    ' Columns listed here are skipped, so the new row keeps its default values for
                    ' them. Every other AcCIM column must also exist in AcCSM, or the assignment
                    ' throws.
                    Dim arlCIM As ArrayList = New ArrayList
                    arlCIM.Add("UploadDate")
                    arlCIM.Add("DepositCollectionDate")
                    arlCIM.Add("Type")
                    arlCIM.Add("IsPrinted")
                    arlCIM.Add("PrintCount")
                    arlCIM.Add("HoldPrintCount")
                    arlCIM.Add("TableSection")
                    arlCIM.Add("TerminalHold")
                    arlCIM.Add("OrderSeq")
                    arlCIM.Add("IsExportCSV")
                    arlCIM.Add("DepositNo")
                    arlCIM.Add("ReSync")
                    arlCIM.Add("IsPDASync")
                    arlCIM.Add("IsGSTFullTaxInv")
                    arlCIM.Add("OrderStatus")
                    arlCIM.Add("SolvaDexOrderID")
                    arlCIM.Add("SolvaDexPaymentStatus")
                    arlCIM.Add("Email")
                    arlCIM.Add("AcDocumentChannelID")
                    arlCIM.Add("AcDocumentChannelOrderID")
                    arlCIM.Add("InCardIsUploadFailed")
                    arlCIM.Add("InCardUploadFailedLog")

                    FnbDataSet.AcCSM.Clear()
                    Dim drFNBCSM As DataRow = FnbDataSet.AcCSM.NewRow()
                    drFNBCSM.BeginEdit()

                    ' Values are copied from the first AcCIM row as strings through ToString, so
                    ' DBNull becomes an empty string before it is assigned to the AcCSM column.
                    For i As Integer = 0 To dtCIM.Columns.Count - 1
                        If Not arlCIM.Contains(dtCIM.Columns(i).ColumnName) Then
                            drFNBCSM(dtCIM.Columns(i).ColumnName) = dtCIM.Rows(0)(dtCIM.Columns(i).ColumnName).ToString
                        End If
                    Next
                    drFNBCSM.EndEdit()
                    FnbDataSet.AcCSM.Rows.Add(drFNBCSM)


                    Dim cmdCID As New SmartPOSCommand("Select * from AcCID where DocumentNo=@DocumentNo#s")
                    cmdCID.SetParameter("DocumentNo", oRow("ReceiptNo").ToString, True)
                    Dim dtCID As DataTable = cmdCID.ExecuteDataTable(stMessage)

                    ' Qty and the kitchen, printer and progress-tracking columns are excluded from
                    ' the line copy, along with the other listed names.
                    Dim arlCID As ArrayList = New ArrayList
                    arlCID.Add("Qty")
                    arlCID.Add("StkPoint1")
                    arlCID.Add("StkPoint2")
                    arlCID.Add("StkPoint3")
                    arlCID.Add("KitchenItemPrintCount")
                    arlCID.Add("IsCookProgress")
                    arlCID.Add("KitchenWaitTime")
                    arlCID.Add("KitchenProgressTime")
                    arlCID.Add("PrintLineNo")
                    arlCID.Add("ItemProgressBy")
                    arlCID.Add("ItemProgressDate")
                    arlCID.Add("ItemDoneBy")
                    arlCID.Add("ItemDoneDate")
                    arlCID.Add("ItemUndoBy")
                    arlCID.Add("ItemUndoDate")
                    arlCID.Add("IsModifier")
                    arlCID.Add("AcDocumentChannelID")
                    arlCID.Add("PrinterGroup")
                    arlCID.Add("Printer")

                    FnbDataSet.AcCSD.Clear()
                    Dim dr1 As DataRow = FnbDataSet.AcCSD.NewRow()
                    dr1.BeginEdit()

                    ' Only dtCID.Rows(0) is copied, so the new sale receives exactly one AcCSD
                    ' line.
                    For i As Integer = 0 To dtCID.Columns.Count - 1
                        If Not arlCID.Contains(dtCID.Columns(i).ColumnName) Then
                            dr1(dtCID.Columns(i).ColumnName) = dtCID.Rows(0)(dtCID.Columns(i).ColumnName).ToString
                        End If
                    Next
                    dr1.EndEdit()
                    FnbDataSet.AcCSD.Rows.Add(dr1)

                    cmd = New SmartPOSCommand("Select * From AcCIDSerial Where DocumentNo=@DocumentNo#s")
                    cmd.SetParameter("DocumentNo", oRow("ReceiptNo").ToString, True)
                    ' dtSerial holds the source document's serial rows, and dtSerialMatch starts
                    ' as an empty table with the same columns.
                    dtSerial = cmd.ExecuteDataTable(stMessage)
                    dtSerialMatch = dtSerial.Clone
                    SaveRecord()

                Else
                    Return
                End If
            End If

            ' When the receipt carried an InCard number, the InCard customer form is opened, its
            ' search is triggered programmatically, and the form is closed again.
            If oRow("InCardNo").ToString <> "" Then
                frmIncardCustomer.Show()
                frmIncardCustomer.btnSearch2.PerformClick()
                frmIncardCustomer.Close()

            End If

            ' Clearing the connection string makes the next duplicate or tax invoice read locally
            ' unless the string is set again.
            CashSalesTerminalConnectionStr = ""
            Me.Close()
        End If


    End Sub
    ''' <summary>
    ''' The order matters: the current sale is undone first and items are generated from BSAcCSD. A
    ''' serial mismatch then stops the run before totals, the header, bonus points and promotions
    ''' are applied.
    ''' </summary>
    Private Sub SaveRecord()
        frmMain.UndoNewSales()
        CheckSaveItem()

        If Not DoSerialNumberValidation() Then
            Return
        End If

        frmMain.CalDetail()
        AddNew()
        frmMain.GetItemBonusPoint(True, "", "")
        frmMain.POSPromotion(False, True)
    End Sub

    ''' <summary>
    ''' For each serial-tracked line in frmMain's AcCSD, it counts AcCSDSerial rows with the same
    ''' DocumentNo and ItemNo. The count must equal UomQty negated; for example, UomQty -2 needs
    ''' exactly 2 serial rows. The first mismatch shows a message and returns False.
    ''' </summary>
    Private Function DoSerialNumberValidation() As Boolean
        Using dvView As New DataView(frmMain.FNBDataSet.AcCSD)
            dvView.RowFilter = "StockIsSerialNumber='Y'"
            For Each drView As DataRowView In dvView
                Dim strExpression As New SmartPOSCommand("DocumentNo=@DocumentNo#s And ItemNo=@ItemNo#s")
                strExpression.SetParameter("DocumentNo", drView("Documentno").ToString(), True)
                strExpression.SetParameter("ItemNo", drView("ItemNo"))
                ' SmartPOSCommand only builds the filter text here; the matching runs in memory
                ' through DataTable.Select.
                Dim dtrMatched As DataRow() = frmMain.FNBDataSet.AcCSDSerial.Select(strExpression.GenerateScript(strExpression.SQL))

                If CDec(drView("UomQty")) * -1 <> dtrMatched.Length Then
                    FuncLib.ShowWaitDialog("Serial number quantity for " & drView("StockId").ToString & " does not match with the matched quantity.", True, "")
                    Return False
                End If

            Next
        End Using
        Return True
    End Function

    ''' <summary>
    ''' Turns frmMain's current header into a new sale based on this form's current AcCSM row. It
    ''' takes a fresh document number, the current cashier, the business cut-off date and the
    ''' current times. It does nothing when frmMain has no lines.
    ''' </summary>
    Private Sub AddNew()

        Dim drAC As DataRow
        Dim drCIM As DataRow

        If frmMain.BSAccsD.Count = 0 Then


            Return
        End If

        Try
            drAC = CType(frmMain.BSAccsm.Current, DataRowView).Row
            drCIM = CType(BSAcCSM.Current, DataRowView).Row

            drAC.BeginEdit()
            ' The document number comes from FuncLib.GetLastDocNo for this terminal, so the new
            ' sale never reuses the source receipt's number.
            drAC("DocumentNo") = FuncLib.GetLastDocNo(DefaultSetting.sTerminal, "ARCSH")

            drAC("CardId") = drCIM("cardId")
            drAC("SalesPerson") = drCIM("SalesPerson")
            drAC("CreateBy") = frmLogin.sCashier
            drAC("EditBy") = frmLogin.sCashier
            drAC("Counter") = drCIM("Counter")
            drAC("TableNo") = drCIM("TableNo")
            drAC("DocumentDate") = DefaultSetting.sBusinessCutOffDate.Date
            drAC("DocumentTime") = Date.Now
            drAC("CreateDate") = Date.Now
            drAC("EditDate") = Date.Now
            drAC("Amount") = drCIM("Amount")

            ' The sync and void flags are reset so the duplicate is treated as a new, live sale.
            drAC("IsSync") = "N"
            drAC("Void") = "N"
            drAC("Terminal") = DefaultSetting.sTerminal
            drAC("JobNo") = drCIM("JobNo")
            drAC("Cashier") = frmLogin.sCashier
            drAC("Cash") = drCIM("Cash")
            drAC("Tax") = 0

            drAC("Tax1") = 0

            drAC("BankCharges") = CDec(drCIM("BankCharges"))
            drAC("BankChargesType") = drCIM("BankChargesType").ToString()
            drAC("Discount") = CDec(drCIM("Discount"))
            ' Point settings come from DefaultSetting rather than the source document, except
            ' PointMethod, which is copied.
            drAC("Points") = DefaultSetting.fPoints
            drAC("PointAmount") = DefaultSetting.fPointAmount
            drAC("AllowPoint") = DefaultSetting.sAllowPoint
            drAC("PointMethod") = CInt(drCIM("PointMethod"))
            drAC("PointExcludeDiscount") = DefaultSetting.sPointExcludeDiscount
            drAC("fGstRate") = drCIM("fGstRate")
            drAC("InCardNo") = drCIM("InCardNo")
            drAC("InCardName") = drCIM("InCardName")
            ' Cash, Card, Other and Change end at zero, so the new sale starts unpaid whatever the
            ' source document held.
            drAC("Cash") = 0
            drAC("Card") = 0
            drAC("Other") = 0
            drAC("Change") = 0


            drAC("ShipVia") = drCIM("ShipVia")
            drAC("ShipAttention") = drCIM("ShipAttention")
            drAC("ShipAddress1") = drCIM("ShipAddress1")
            drAC("ShipAddress2") = drCIM("ShipAddress2")
            drAC("ShipAddress3") = drCIM("ShipAddress3")
            drAC("ShipAddress4") = drCIM("ShipAddress4")
            drAC("ShipTel1") = drCIM("ShipTel1")
            drAC("ShipTel2") = drCIM("ShipTel2")
            drAC("CustomerName") = drCIM("CustomerName")

            drAC.EndEdit()
            ' Totals are recalculated after the header edit so that they reflect the copied lines
            ' and the zeroed payments.
            frmMain.CalDetail()


        Catch ex As Exception
            ' Failures are reported through CatchError and not rethrown, so SaveRecord still goes
            ' on to bonus points and promotions.
            FuncLib.CatchError(50007, "Error Adding New Record", ex.Message)
        End Try

    End Sub
    ''' <summary>
    ''' Walks every BSAcCSD row from the first one and calls GenItem with a 1-based counter; three
    ''' lines give GenItem(1), GenItem(2) and GenItem(3).
    ''' </summary>
    Private Sub CheckSaveItem()
        Dim itemCount As Integer
        Dim lastSeq As Integer
        Dim cSequence As Object

        Dim sPrintStatus As String
        sPrintStatus = "N"

        ' MoveFirst resets the binding position, so the loop, which advances with MoveNext, covers
        ' every line wherever the cursor was before.
        BSAcCSD.MoveFirst()


        cSequence = 0
        Dim drFNBCID As DataRow
        For itemCount = 0 To BSAcCSD.Count - 1
            drFNBCID = CType(BSAcCSD.Current, DataRowView).Row
            lastSeq = CInt(drFNBCID("PositionNo"))
            cSequence = cSequence + 1
            GenItem(CInt(cSequence))
            BSAcCSD.MoveNext()
        Next
    End Sub


End Class
