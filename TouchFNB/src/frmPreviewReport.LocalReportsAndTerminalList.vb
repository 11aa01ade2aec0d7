' GenReport turns the checked pair of report and category radio buttons into one stored-procedure
' call. It fills a DataSet table named for the chosen .mrt template, then adds a company-profile
' table and a one-row Parameter table that echoes the filter selections. It registers all of that
' with rptCashSales, renders it and, depending on PrintType, previews, designs or prints it.
' LoadTerminalList reads the POS server list, leaving out the row for the current location and
' terminal, and test-opens a SqlConnection to each. It keeps the reachable rows in
' drConnectionSuccessList and appends their terminal IDs to lblTerminalOnline.
Imports System.Data.OleDb
Imports System.Data.SqlClient
Imports DevExpress.XtraBars
Partial Public Class frmPreviewReport
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' PrintType 0 opens the preview, 1 opens the designer and 2 sends the report to the printer
    ''' with Print(False, 1). Any other value still renders the report but shows nothing.
    ''' </summary>
    Private Sub GenReport(ByVal sDocNo As String, ByVal PrintType As Integer)
        Dim sSQL As String
        Dim sCondition As String
        Dim adp As SqlDataAdapter
        Dim adpParam As SqlDataAdapter
        Dim dsTemp As New DataSet
        Dim sDocI As String
        Try
            ' Clears data left registered by an earlier run, so RegData at the end only supplies
            ' the tables filled on this call.
            rptCashSales.Dictionary.DataStore.Clear()
            ' A branch runs only when both its report radio and its category radio are checked.
            ' The table name given to Fill is the data source name the loaded template binds to,
            ' so the two have to stay in step. If no branch matches, no template is loaded here,
            ' but the company profile and Parameter tables are still added.
            If rbDailySum.Checked = True And rdSummary.Checked = True Then
                ' This uses the configured current terminal from DefaultSetting, not the terminal
                ' range combos.
                sSQL = "exec PfRpPosDailySummary " & stQuotedStr(DefaultSetting.sTerminal) & "," & stSqlDateTime(dtpStaTime.DateTime) & "," & stSqlDateTime(dtpEndTime.DateTime)
                adp = New SqlDataAdapter(sSQL, frmLogin.ConnectionString)
                dsTemp.Clear()
                adp.Fill(dsTemp, "DailySummary")
                adp.Dispose()
                rptCashSales.Load(Application.StartupPath & "\Report\DailySummary.mrt")
            ElseIf rbDailyTotal.Checked = True And rdSummary.Checked = True Then
                sSQL = "exec PfRpPosDailyTotal " & stSqlDateTime(dtpStaTime.DateTime) & "," & stSqlDateTime(dtpEndTime.DateTime)
                adp = New SqlDataAdapter(sSQL, frmLogin.ConnectionString)
                dsTemp.Clear()
                adp.Fill(dsTemp, "DailyTotal")
                adp.Dispose()
                rptCashSales.Load(Application.StartupPath & "\Report\DailyTotal.mrt")
            ElseIf rbCollectionSum.Checked = True And rdSummary.Checked = True Then
                sSQL = "exec PfRpPosDailyCollection " & stSqlDateTime(dtpStaTime.DateTime) & "," & stSqlDateTime(dtpEndTime.DateTime)
                adp = New SqlDataAdapter(sSQL, frmLogin.ConnectionString)
                dsTemp.Clear()
                adp.Fill(dsTemp, "DailyCollection")
                adp.Dispose()
                rptCashSales.Load(Application.StartupPath & "\Report\DailyCollection.mrt")
            ElseIf rbSalesHourSum.Checked = True And rdSummary.Checked = True Then
                sSQL = "exec pfrpposSalesByHour " & stSqlDateTime(dtpStaTime.DateTime) & "," & stSqlDateTime(dtpEndTime.DateTime)
                adp = New SqlDataAdapter(sSQL, frmLogin.ConnectionString)
                dsTemp.Clear()
                adp.Fill(dsTemp, "SalesByHour")
                adp.Dispose()
                rptCashSales.Load(Application.StartupPath & "\Report\SalesByHour.mrt")
            ElseIf rbSalesOrderHourSum.Checked = True And rdSummary.Checked = True Then
                sSQL = "exec pfrpposSalesByOrderHour " & stSqlDateTime(dtpStaTime.DateTime) & "," & stSqlDateTime(dtpEndTime.DateTime)
                adp = New SqlDataAdapter(sSQL, frmLogin.ConnectionString)
                dsTemp.Clear()
                ' Fills a table named "SalesByHour", the same name the hourly summary uses, so the
                ' SalesByOrderHour template reads that table name.
                adp.Fill(dsTemp, "SalesByHour")
                adp.Dispose()
                rptCashSales.Load(Application.StartupPath & "\Report\SalesByOrderHour.mrt")
            ElseIf rbDepositCollection.Checked = True And rdSummary.Checked = True Then
                sSQL = "exec pfRpPOSDepositCollection " & stSqlDateTime(dtpStaTime.DateTime) & "," & stSqlDateTime(dtpEndTime.DateTime)
                adp = New SqlDataAdapter(sSQL, frmLogin.ConnectionString)
                dsTemp.Clear()
                adp.Fill(dsTemp, "Deposit")
                adp.Dispose()
                rptCashSales.Load(Application.StartupPath & "\Report\DepositCollection.mrt")
            ElseIf rbDepositVoidSales.Checked = True And rdSummary.Checked = True Then
                sSQL = "exec pfRpPOSDepositVoidSales " & stSqlDateTime(dtpStaTime.DateTime) & "," & stSqlDateTime(dtpEndTime.DateTime)
                adp = New SqlDataAdapter(sSQL, frmLogin.ConnectionString)
                dsTemp.Clear()
                adp.Fill(dsTemp, "DepositVoidSales")
                adp.Dispose()
                rptCashSales.Load(Application.StartupPath & "\Report\DepositVoidSales.mrt")
            ElseIf rbRefund.Checked = True And rdDetail.Checked = True Then
                sSQL = "exec pfrpposRefund " & stSqlDateTime(dtpStaTime.DateTime) & "," & stSqlDateTime(dtpEndTime.DateTime)
                adp = New SqlDataAdapter(sSQL, frmLogin.ConnectionString)
                dsTemp.Clear()
                adp.Fill(dsTemp, "Refund")
                adp.Dispose()
                rptCashSales.Load(Application.StartupPath & "\Report\Refund.mrt")
            ElseIf rbDailySummryOnlineSales.Checked = True And rdSummary.Checked = True Then
                sSQL = "exec PfRpPosDailySummaryOnlineSales " & stQuotedStr(DefaultSetting.sTerminal) & "," & stSqlDateTime(dtpStaTime.DateTime) & "," & stSqlDateTime(dtpEndTime.DateTime)
                adp = New SqlDataAdapter(sSQL, frmLogin.ConnectionString)
                dsTemp.Clear()
                adp.Fill(dsTemp, "OnlineSalesSummary")
                adp.Dispose()
                rptCashSales.Load(Application.StartupPath & "\Report\OnlineSalesSummary.mrt")
            End If

            ' This positional argument list is shared by the detail procedures below, so its order
            ' must match their parameters: terminal, cashier, salesperson and customer ranges, the
            ' two dates, the waiter range, then column and row order. The orders are sent as
            ' 1-based indexes, so SelectedIndex 0 becomes 1 and no selection (-1) becomes 0.
            sCondition = stQuotedStr(cboStaTerminal.Text) + "," + stQuotedStr(cboEndTerminal.Text) + "," + stQuotedStr(cboStaCashier.Text) + "," + stQuotedStr(cboEndCashier.Text) + "," +
                        stQuotedStr(cboStaSalesPerson.Text) + "," + stQuotedStr(cboEndSalesPerson.Text) + "," + stQuotedStr(cboStaCustomer.Text) + "," + stQuotedStr(cboEndCustomer.Text) + "," +
                        stSqlDateTime(dtpStaTime.DateTime) + "," + stSqlDateTime(dtpEndTime.DateTime) + "," + stQuotedStr(cboStaWaiter.Text) + "," + stQuotedStr(cboEndWaiter.Text) + "," +
                        (cboColumnOrder.SelectedIndex + 1).ToString + "," + (cboRowOrder.SelectedIndex + 1).ToString


            ' This second chain is tested independently of the first one, after sCondition has
            ' been built.
            If rbDailyDetail.Checked = True And rdDetail.Checked = True Then
                sSQL = "exec PfRpPosDailyDetail " + sCondition
                adp = New SqlDataAdapter(sSQL, frmLogin.ConnectionString)
                dsTemp.Clear()
                adp.Fill(dsTemp, "DailyDetail")
                adp.Dispose()
                rptCashSales.Load(Application.StartupPath & "\Report\DailyDetail.mrt")
            ElseIf rbCollectionDetail.Checked = True And rdDetail.Checked = True Then
                sSQL = "exec pfrpposSalesByHourDetail " & sCondition
                adp = New SqlDataAdapter(sSQL, frmLogin.ConnectionString)
                dsTemp.Clear()
                adp.Fill(dsTemp, "SalesByHourDetail")
                adp.Dispose()
                rptCashSales.Load(Application.StartupPath & "\Report\SalesByHourDetail.mrt")
            ElseIf rbTopAnalQty.Checked = True And rdDetail.Checked = True Then
                ' The top-analysis procedure takes sCondition plus a flag. 'Y' here pairs with the
                ' quantity template, and the 'N' branch below pairs with the sales template. Both
                ' fill the same DailyTopAnalysisDetail table.
                sSQL = "exec pfRpPOSDailyTopAnalysisDetail " & sCondition & ",'Y'"
                adp = New SqlDataAdapter(sSQL, frmLogin.ConnectionString)
                dsTemp.Clear()
                adp.Fill(dsTemp, "DailyTopAnalysisDetail")
                adp.Dispose()
                rptCashSales.Load(Application.StartupPath & "\Report\DailyTopQtyAnalysis.mrt")
            ElseIf rbTopAnalSales.Checked = True And rdDetail.Checked = True Then
                sSQL = "exec pfRpPOSDailyTopAnalysisDetail " & sCondition & ",'N'"
                adp = New SqlDataAdapter(sSQL, frmLogin.ConnectionString)
                dsTemp.Clear()
                adp.Fill(dsTemp, "DailyTopAnalysisDetail")
                adp.Dispose()
                rptCashSales.Load(Application.StartupPath & "\Report\DailyTopSalesAnalysis.mrt")
            ElseIf rbSMMasterDailySales.Checked = True And rdDetail.Checked = True Then
                ' The salesperson reports overwrite sCondition with a four-argument list: the
                ' salesperson range and the two dates only.
                sCondition = stQuotedStr(cboStaSalesPerson.Text) + ", " + stQuotedStr(cboEndSalesPerson.Text) + ", " + stSqlDateTime(dtpStaTime.DateTime) + ", " + stSqlDateTime(dtpEndTime.DateTime)
                sSQL = "exec pfRpPOSDailyDocSalesPerson " + sCondition
                adp = New SqlDataAdapter(sSQL, frmLogin.ConnectionString)
                dsTemp.Clear()
                adp.Fill(dsTemp, "DailySalesDoc")
                adp.Dispose()
                rptCashSales.Load(Application.StartupPath & "\Report\DailySalesDoc-Salesperson.mrt")
            ElseIf rbSMItemDailySales.Checked = True And rdDetail.Checked = True Then
                sCondition = stQuotedStr(cboStaSalesPerson.Text) + ", " + stQuotedStr(cboEndSalesPerson.Text) + ", " + stSqlDateTime(dtpStaTime.DateTime) + ", " + stSqlDateTime(dtpEndTime.DateTime)
                sSQL = "exec pfRpPOSDailyItemSalesPerson " + sCondition
                adp = New SqlDataAdapter(sSQL, frmLogin.ConnectionString)
                dsTemp.Clear()
                adp.Fill(dsTemp, "DailySalesItem")
                adp.Dispose()
                rptCashSales.Load(Application.StartupPath & "\Report\DailySalesItem-Salesperson.mrt")
            ElseIf rbIncompleteSales.Checked = True And rdDetail.Checked = True Then
                sSQL = "exec pfRpPOSIncompleteSales " & stSqlDateTime(dtpStaTime.DateTime) & "," & stSqlDateTime(dtpEndTime.DateTime)
                adp = New SqlDataAdapter(sSQL, frmLogin.ConnectionString)
                dsTemp.Clear()
                adp.Fill(dsTemp, "IncompleteSales")
                adp.Dispose()
                rptCashSales.Load(Application.StartupPath & "\Report\IncompleteSales.mrt")
            ElseIf rbAuditTrail.Checked = True And rdSystem.Checked = True Then
                sSQL = "exec pfRpPOSAuditTrail " & stSqlDateTime(dtpStaTime.DateTime) & "," & stSqlDateTime(dtpEndTime.DateTime) & "," &
                        stQuotedStr(cboStaTerminal.Text) & "," & stQuotedStr(cboEndTerminal.Text) & "," &
                        stQuotedStr(cboStaCashier.Text) & "," & stQuotedStr(cboEndCashier.Text)
                adp = New SqlDataAdapter(sSQL, frmLogin.ConnectionString)
                dsTemp.Clear()
                adp.Fill(dsTemp, "AuditTrail")
                adp.Dispose()
                rptCashSales.Load(Application.StartupPath & "\Report\AuditTrail.mrt")
            ElseIf rbAuditTrailTrack.Checked = True And rdSystem.Checked = True Then
                sSQL = "exec pfRpPOSAuditTrailTrack " & stSqlDateTime(dtpStaTime.DateTime) & "," & stSqlDateTime(dtpEndTime.DateTime) & "," &
                        stQuotedStr(cboStaTerminal.Text) & "," & stQuotedStr(cboEndTerminal.Text) & "," &
                        stQuotedStr(cboStaCashier.Text) & "," & stQuotedStr(cboEndCashier.Text)
                adp = New SqlDataAdapter(sSQL, frmLogin.ConnectionString)
                dsTemp.Clear()
                adp.Fill(dsTemp, "AuditTrailTrack")
                adp.Dispose()
                rptCashSales.Load(Application.StartupPath & "\Report\AuditTrailTrack.mrt")
            ElseIf rbTimeAttend.Checked = True And rdSystem.Checked = True Then
                sSQL = "exec pfRpPOSTimeAttendance " & stSqlDateTime(dtpStaTime.DateTime) & "," & stSqlDateTime(dtpEndTime.DateTime) & "," &
                        stQuotedStr(cboStaCashier.Text) & "," & stQuotedStr(cboEndCashier.Text)
                adp = New SqlDataAdapter(sSQL, frmLogin.ConnectionString)
                dsTemp.Clear()
                adp.Fill(dsTemp, "TimeAttend")
                adp.Dispose()
                ' "N" loads the basic attendance template, and any other setting loads the
                ' advanced one. Both read the TimeAttend table.
                If DefaultSetting.sTimeAttendType = "N" Then
                    rptCashSales.Load(Application.StartupPath & "\Report\TimeAttendance.mrt")
                Else
                    rptCashSales.Load(Application.StartupPath & "\Report\TimeAttendanceAdv.mrt")
                End If
            ElseIf rbUserCredit.Checked = True And rdSystem.Checked = True Then
                sSQL = "exec pfRpPOSUserCreditlst " & stSqlDateTime(dtpStaTime.DateTime) & "," & stSqlDateTime(dtpEndTime.DateTime) & "," &
                        stQuotedStr(cboStaCashier.Text) & "," & stQuotedStr(cboEndCashier.Text)
                adp = New SqlDataAdapter(sSQL, frmLogin.ConnectionString)
                dsTemp.Clear()
                adp.Fill(dsTemp, "UserCredit")
                adp.Dispose()
                rptCashSales.Load(Application.StartupPath & "\Report\UserCreditControlLst.mrt")

            ElseIf rdKitchen.Checked = True And rdMisc.Checked = True Then
                sDocI = ""
                ' Lets the user pick a cash-sales document number from AcCSM within the date
                ' range.
                sDocI = frmLookup.ExecLookup("Select DocumentNo From AcCSM Where DocumentDate Between " & stSqlDateTime(dtpStaTime.DateTime) & " And " & stSqlDateTime(dtpEndTime.DateTime) & "", "Cash Sales Document No.", "DocumentNo", sDocI, " 200", "")
                ' If the lookup returns an empty string, the Sub leaves before any query, template
                ' load or wait dialog. Nothing is shown and nothing needs closing.
                If sDocI = "" Then Exit Sub
                sSQL = "Exec pfRpPosKitchen " + stQuotedStr(sDocI) + ",0"
                adp = New SqlDataAdapter(sSQL, frmLogin.ConnectionString)
                dsTemp.Clear()
                adp.Fill(dsTemp, "Kitchen")
                adp.Dispose()
                rptCashSales.Load(Application.StartupPath & "\Report\Kitchen.mrt")

            ElseIf rdHoldKitchen.Checked = True And rdMisc.Checked = True Then
                sDocI = ""
                sDocI = frmLookup.ExecLookup("Select DocumentNo From AcCSM Where DocumentDate Between " & stSqlDateTime(dtpStaTime.DateTime) & " And " & stSqlDateTime(dtpEndTime.DateTime) & "", "Cash Sales Document No.", "DocumentNo", sDocI, " 200", "")
                If sDocI = "" Then Exit Sub
                ' This runs the same procedure and arguments as the Kitchen branch, but fills a
                ' HoldKitchen table and loads the HoldKitchen template.
                sSQL = "Exec pfRpPosKitchen " + stQuotedStr(sDocI) + ",0"
                adp = New SqlDataAdapter(sSQL, frmLogin.ConnectionString)
                dsTemp.Clear()
                adp.Fill(dsTemp, "HoldKitchen")
                adp.Dispose()
                rptCashSales.Load(Application.StartupPath & "\Report\HoldKitchen.mrt")

            ElseIf rdTableSlip.Checked = True And rdMisc.Checked = True Then
                ' The arguments are fixed literals, so this slip does not depend on any date or
                ' range filter.
                sSQL = "Exec pfRpPOSTransferTable 'Temp-100001','Table-A','Table-B'"
                adp = New SqlDataAdapter(sSQL, frmLogin.ConnectionString)
                dsTemp.Clear()
                adp.Fill(dsTemp, "TransferTable")
                adp.Dispose()
                rptCashSales.Load(Application.StartupPath & "\Report\TransferTable.mrt")

            ElseIf rdMisc.Checked = True And rdWLPrgLst.Checked = True Then
                sDocI = ""
                sDocI = frmLookup.ExecLookup("Select DocumentNo From AcCSM Where DocumentDate Between " & stSqlDateTime(dtpStaTime.DateTime) & " And " & stSqlDateTime(dtpEndTime.DateTime) & "", "Cash Sales Document No.", "DocumentNo", sDocI, " 200", "")
                If sDocI = "" Then Exit Sub
                ' Fills WLProgressList. The done-list branch below makes the identical call and
                ' differs only in the template it loads.
                sSQL = "Exec pfRpKitchenWaitLstPrt" + stQuotedStr(sDocI) + ",'0',1,1"
                adp = New SqlDataAdapter(sSQL, frmLogin.ConnectionString)
                dsTemp.Clear()
                adp.Fill(dsTemp, "WLProgressList")
                adp.Dispose()

                rptCashSales.Load(Application.StartupPath & "\Report\KitchenWaitLst.mrt")
            ElseIf rdMisc.Checked = True And rdWLDoneLst.Checked = True Then
                sDocI = ""
                sDocI = frmLookup.ExecLookup("Select DocumentNo From AcCSM Where DocumentDate Between " & stSqlDateTime(dtpStaTime.DateTime) & " And " & stSqlDateTime(dtpEndTime.DateTime) & "", "Cash Sales Document No.", "DocumentNo", sDocI, " 200", "")
                If sDocI = "" Then Exit Sub
                sSQL = "Exec pfRpKitchenWaitLstPrt" + stQuotedStr(sDocI) + ",'0',1,1"
                adp = New SqlDataAdapter(sSQL, frmLogin.ConnectionString)
                dsTemp.Clear()
                adp.Fill(dsTemp, "WLProgressList")
                adp.Dispose()
                rptCashSales.Load(Application.StartupPath & "\Report\KitchenPrgLst.mrt")
            ElseIf rdOpenCounter.Checked = True Then

                ' Counter open and close times and the terminal come from the selected row of
                ' dgSearch. If no row is selected, or a cell holds a value that cannot convert to
                ' DateTime, the exception goes to the Catch below.
                Dim dOpen As DateTime = dgSearch.CurrentRow.Cells("CounterOpenTime").Value
                Dim dClose As DateTime = dgSearch.CurrentRow.Cells("CounterCloseTime").Value

                Dim sTerminalID As String
                sTerminalID = dgSearch.CurrentRow.Cells("Terminal").Value

                sSQL = "exec pfRpPOSEndOfDay " + stQuotedStr(sTerminalID) + "," + stSqlDateTime(dOpen) & "," & stSqlDateTime(dClose)
                adp = New SqlDataAdapter(sSQL, frmLogin.ConnectionString)
                dsTemp.Clear()
                ' The end-of-day data goes into a table named DailySummary, the name the EndOfDay
                ' template reads.
                adp.Fill(dsTemp, "DailySummary")
                adp.Dispose()
                rptCashSales.Load(Application.StartupPath & "\Report\EndOfDay.mrt")
            ElseIf rbOnlineSales.Checked = True And rdDetail.Checked = True Then

                ' The cashier range is passed twice: after the date pair and again as the last two
                ' arguments.
                sSQL = "exec pfRpPOSOnlineSales " + stQuotedStr(cboStaTerminal.Text) + "," + stQuotedStr(cboEndTerminal.Text) + "," & _
                         stSqlDateTime(dtpStaTime.DateTime) + "," + stSqlDateTime(dtpEndTime.DateTime) + "," & _
                         stQuotedStr(cboStaCashier.Text) + "," + stQuotedStr(cboEndCashier.Text) + "," & _
                         stQuotedStr(cboStaSalesPerson.Text) + "," + stQuotedStr(cboEndSalesPerson.Text) + "," & _
                         stQuotedStr(cboStaCustomer.Text) + "," + stQuotedStr(cboEndCustomer.Text) + "," & _
                         stQuotedStr(cboStaCashier.Text) + "," + stQuotedStr(cboEndCashier.Text)

                adp = New SqlDataAdapter(sSQL, frmLogin.ConnectionString)
                dsTemp.Clear()
                adp.Fill(dsTemp, "OnlineSales")
                adp.Dispose()
                rptCashSales.Load(Application.StartupPath & "\Report\OnlineSales.mrt")

            End If
            '-----------------------------Load SysCompanyProfile---------------------------------------

            adp = New SqlDataAdapter("Select top 1 * from syscompanyProfile", frmLogin.ConnectionString)
            ' Added after the report table so every template can bind company details from
            ' SysCompanyProfile.
            adp.Fill(dsTemp, "SysCompanyProfile")
            adp.Dispose()

            ' Builds a one-row select of literals with no FROM clause, so the template can print
            ' the criteria used. Dates are sent as short date strings in the current culture.
            ' Order-by values here are the combo texts, not the indexes used in sCondition.
            sSQL = "Select " + stQuotedStr(dtpStaTime.DateTime.ToShortDateString) + " as StaDate, " + stQuotedStr(dtpEndTime.DateTime.ToShortDateString) + " as EndDate, "
            sSQL = sSQL + " " + stQuotedStr(cboStaTerminal.Text) + " as StaTerminalID, " + stQuotedStr(cboEndTerminal.Text) + " as EndTerminalID, "
            sSQL = sSQL + " " + stQuotedStr(cboStaCashier.Text) + " as StaCashierID, " + stQuotedStr(cboEndCashier.Text) + " as EndCashierID, "
            sSQL = sSQL + " " + stQuotedStr(cboStaTerminal.Text) + " as StaTerminalID, " + stQuotedStr(cboEndTerminal.Text) + " as EndTerminalID, "
            sSQL = sSQL + " " + stQuotedStr(cboStaSalesPerson.Text) + " as StaSalesPerson, " + stQuotedStr(cboEndSalesPerson.Text) + " as EndSalesPerson, "
            sSQL = sSQL + " " + stQuotedStr(cboStaCustomer.Text) + " as StaCustomerID, " + stQuotedStr(cboEndCustomer.Text) + " as EndCustomerID, "
            sSQL = sSQL + " " + stQuotedStr(cboStaWaiter.Text) + " as StaWaiterID, " + stQuotedStr(cboEndWaiter.Text) + " as EndWaiterID, "
            sSQL = sSQL + " " + stQuotedStr(cboColumnOrder.Text) + " as StaOrderBy, " + stQuotedStr(cboRowOrder.Text) + " as EndOrderBy "
            adpParam = New SqlDataAdapter(sSQL, frmLogin.ConnectionString)
            adpParam.Fill(dsTemp, "Parameter")
            adpParam.Dispose()


            ' All tables in dsTemp are registered under their names, and Render builds the pages
            ' before any preview, design or print.
            rptCashSales.RegData(dsTemp)
            rptCashSales.Render(False)

            ' For cases 0 and 1 the wait dialog is closed before the viewer or designer opens. For
            ' case 2 it stays up until Print returns.
            ShowWaitDialog("Generating Report...Please Wait...", False, "")

            Select Case PrintType
                Case 0
                    CloseWaitDialog(Me)
                    rptCashSales.Show()
                Case 1
                    CloseWaitDialog(Me)
                    rptCashSales.Design()
                Case 2
                    rptCashSales.Print(False, 1)
                    CloseWaitDialog(Me)

            End Select
            dsTemp.Dispose()
            ' The open-counter choice also runs PrintCloseCounterReport with the same PrintType,
            ' after the end-of-day report has been output.
            If rdOpenCounter.Checked = True Then
                PrintCloseCounterReport(PrintType)

            End If

        Catch ex As Exception
            ' Any failure, such as a procedure error, a missing .mrt file or no selected grid row,
            ' is reported under code 50051. CloseWaitDialog is called even if the failure came
            ' before the dialog was shown.
            CatchError(50051, "Error Generating Report", ex.Message)
            CloseWaitDialog(Me)
        End Try
    End Sub

    ''' <summary>
    ''' Each reachable terminal's DataRow is kept, not its connection. Callers read connection
    ''' details back from drConnectionSuccessList.
    ''' </summary>
    Private Sub LoadTerminalList()
        ' The label starts with the current terminal, and each reachable terminal is appended with
        ' a leading comma. Two reachable terminals T2 and T3 give "T1,T2,T3".
        lblTerminalOnline.Text = DefaultSetting.sTerminal  'First added this terminal id
        ' The row is excluded only when both the location matches sUpCounter and the terminal ID
        ' matches. The same terminal under another location is still tested.
        Dim dt As DataTable = OpenSql("Select * from AcClientSocketPOSServer where Not (AcLocationID = " & stQuotedStr(DefaultSetting.sUpCounter) & " and TerminalID = " & stQuotedStr(DefaultSetting.sTerminal) & " )")
        ' Cleared first so repeated calls do not duplicate rows from a previous scan.
        drConnectionSuccessList.Clear()
        ShowWaitDialog("Connecting Terminal In Progress....", False, "")
        For Each row As DataRow In dt.Rows
            ' Each row carries its own instance, database name and credentials, and they are
            ' combined into a SQL Server connection string.
            Dim dbconString As String = String.Format("Data Source={0};Initial Catalog={1};Persist Security Info=True;User ID={2};Password={3};",
                         row("POSDatabaseInstance"), row("POSDatabaseName"), row("POSDatabaseUsername"), row("POSDatabasePassword"))
            POSServer_SQLClient = New SqlConnection(dbconString)

            Try
                POSServer_SQLClient.Close()
                ' A row counts as reachable only if Open does not throw. Any exception is
                ' swallowed, so unreachable terminals are left out without an error.
                POSServer_SQLClient.Open()
                drConnectionSuccessList.Add(row)
                lblTerminalOnline.Text &= "," & row("TerminalID").ToString
            Catch ex As Exception
            End Try
            ' The test connection is disposed on every pass, whether Open succeeded or not.
            ' POSServer_SQLClient is left holding a disposed connection after the loop.
            POSServer_SQLClient.Dispose()
        Next
        ' Runs once all rows have been tried, closing the dialog opened before the loop.
        CloseWaitDialog(frmDialog)
    End Sub

End Class
