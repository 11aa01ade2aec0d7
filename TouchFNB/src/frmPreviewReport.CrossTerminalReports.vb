' Builds cross-terminal reports by running one report query against the local database and then
' against each terminal database in drConnectionSuccessList. All the results are merged into a
' single DataSet, which is bound to rptCashSales. CrossReportGenerating drives the flow: it calls
' CrossGenReport once with the login connection, then once per remote terminal, and merges each
' result. CrossGenReport picks a stored procedure from the radio-button state, fills a named table
' and loads the matching .mrt layout, then adds the SysCompanyProfile and Parameter tables.
' CreateReportAdapter binds positional values to @p0..@pN. rptCashSales is shared state: its data
' store is cleared and its layout reloaded on every CrossGenReport call, so the layout from the
' last call is the one rendered.
Imports System.Data.SqlClient

Partial Public Class frmPreviewReport
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' PrintType selects the output: 0 previews the report, 1 opens the designer and 2 prints one
    ''' copy without a dialog.
    ''' </summary>
    Private Sub CrossReportGenerating(ByVal sDocNo As String, ByVal PrintType As Integer)
        Dim ConDT As New DataSet
        ' The upper bound is Count - 1, so three terminals give slots 0..2. An empty list gives a
        ' bound of -1, which is an empty array, and then only local data is reported.
        Dim MultiTerminalDS(drConnectionSuccessList.Count - 1) As DataSet

        Try
            Dim array As Integer = 0
            Dim ConString As String
            ' The local database is queried first, with the login connection and the local
            ' terminal ID, and ConDT becomes the base set that the remote results merge into.
            CrossGenReport(sDocNo, PrintType, ConDT, frmLogin.ConnectionString, DefaultSetting.sTerminal)
            ' No tables means CrossGenReport returned before any Fill, for example when a document
            ' lookup returned nothing. Nothing is rendered in that case.
            If ConDT.Tables.Count = 0 Then Exit Sub

            For Each drloop As DataRow In drConnectionSuccessList
                ' Each terminal row supplies its own instance, database and credentials, and the
                ' values are inserted into the connection string as they stand.
                ConString = String.Format("Data Source={0};Initial Catalog={1};Persist Security Info=True;User ID={2};Password={3};",
                                        New Object() {drloop("POSDatabaseInstance"), drloop("POSDatabaseName"), drloop("POSDatabaseUsername"), drloop("POSDatabasePassword")})

                MultiTerminalDS(array) = New DataSet
                ' The terminal's own ID is passed as sInputTerminal. Only the reports that bind it
                ' as @p0 (daily summary and online sales summary) filter by it.
                CrossGenReport(sDocNo, PrintType, MultiTerminalDS(array), ConString, drloop("TerminalID").ToString)

                ' Fill adds no primary keys here, so Merge appends rows into the same-named tables
                ' and MissingSchemaAction.Add creates any table ConDT lacks. With local plus two
                ' terminals, SysCompanyProfile and Parameter each end up with three rows.
                ConDT.Merge(MultiTerminalDS(array), True, MissingSchemaAction.Add)
                ' Marks all merged rows as Unchanged, so the set bound to the report carries no
                ' pending row states.
                ConDT.AcceptChanges()
                array += 1
            Next

            ' The merged set is registered with the layout left loaded by the last CrossGenReport
            ' call and rendered before output.
            rptCashSales.RegData(ConDT)
            rptCashSales.Render(False)

            FuncLib.ShowWaitDialog("Generating Report...Please Wait...", False, "")
            ' The dialog is closed before Show and Design, which are interactive. For printing it
            ' is closed only after Print returns.
            Select Case PrintType
                Case 0
                    FuncLib.CloseWaitDialog(Me)
                    rptCashSales.Show()
                Case 1
                    FuncLib.CloseWaitDialog(Me)
                    rptCashSales.Design()
                Case 2
                    rptCashSales.Print(False, 1)
                    FuncLib.CloseWaitDialog(Me)
            End Select
            ConDT.Dispose()

            ' An open-counter report also triggers the close-counter report, using the same
            ' PrintType.
            If rdOpenCounter.Checked = True Then
                PrintCloseCounterReport(PrintType)
            End If

        Catch ex As Exception
            ' This handler shares error code 50051 with the one in CrossGenReport, and it closes
            ' any wait dialog left open.
            FuncLib.CatchError(50051, "Error Generating Report", ex.Message)
            FuncLib.CloseWaitDialog(Me)
        End Try
    End Sub

    ''' <summary>
    ''' dt is cleared before each report Fill, and the company-profile and Parameter tables are
    ''' added after it. There are two independent If chains. If a branch matches in each, the second
    ''' chain's Clear removes the first chain's rows and its Load replaces the layout.
    ''' </summary>
    Private Sub CrossGenReport(ByVal sDocNo As String, ByVal PrintType As Integer, ByRef dt As DataSet, ByVal ConnectionString As String, ByVal sInputTerminal As String)
        Dim sSQL As String
        Dim sFilter As String
        Dim sSelectedDocNo As String
        Dim myAdapter As SqlDataAdapter
        Dim ParamAdapter As SqlDataAdapter

        Try
            ' Clears data registered by an earlier call so it cannot appear in this report.
            rptCashSales.Dictionary.DataStore.Clear()

            ''Execute all report
            If rbCrossDailySum.Checked And rdCrossTerm.Checked = True Then
                ' @p0 carries the terminal ID as a parameter, while the dates are inlined through
                ' stSqlDateTime.
                sSQL = "exec PfRpPosDailySummary @p0," & stSqlDateTime(dtpStaTime.DateTime) & "," & stSqlDateTime(dtpEndTime.DateTime)
                Dim Ada As SqlDataAdapter = CreateReportAdapter(sSQL, ConnectionString, sInputTerminal)
                ' DataSet.Clear empties the rows of every table in dt but keeps their schemas.
                dt.Clear()
                Ada.Fill(dt, "DailySummary")
                Ada.Dispose()
                rptCashSales.Load(Application.StartupPath & "\Report\DailySummary.mrt")
            ElseIf rbCrossDailyTotal.Checked And rdCrossTerm.Checked = True Then
                ' The remaining cross-terminal summaries take only the date range. Each database
                ' returns its own rows and the caller's merge combines them.
                sSQL = "exec PfRpPosDailyTotal " & stSqlDateTime(dtpStaTime.DateTime) & "," & stSqlDateTime(dtpEndTime.DateTime)
                Dim Ada As SqlDataAdapter = New SqlDataAdapter(sSQL, ConnectionString)
                dt.Clear()
                Ada.Fill(dt, "DailyTotal")
                Ada.Dispose()
                rptCashSales.Load(Application.StartupPath & "\Report\DailyTotal.mrt")
            ElseIf rbCrossCollectionSum.Checked And rdCrossTerm.Checked = True Then
                sSQL = "exec PfRpPosDailyCollection " & stSqlDateTime(dtpStaTime.DateTime) & "," & stSqlDateTime(dtpEndTime.DateTime)
                Dim Ada As SqlDataAdapter = New SqlDataAdapter(sSQL, ConnectionString)
                dt.Clear()
                Ada.Fill(dt, "DailyCollection")
                Ada.Dispose()
                rptCashSales.Load(Application.StartupPath & "\Report\DailyCollection.mrt")
            ElseIf rbCrossSalesHourSum.Checked And rdCrossTerm.Checked = True Then
                sSQL = "exec pfrpposSalesByHour " & stSqlDateTime(dtpStaTime.DateTime) & "," & stSqlDateTime(dtpEndTime.DateTime)
                Dim Ada As SqlDataAdapter = New SqlDataAdapter(sSQL, ConnectionString)
                dt.Clear()
                Ada.Fill(dt, "SalesByHour")
                Ada.Dispose()
                rptCashSales.Load(Application.StartupPath & "\Report\SalesByHour.mrt")
            ElseIf rbCrossSalesOrderHourSum.Checked And rdCrossTerm.Checked = True Then
                sSQL = "exec pfrpposSalesByOrderHour " & stSqlDateTime(dtpStaTime.DateTime) & "," & stSqlDateTime(dtpEndTime.DateTime)
                Dim Ada As SqlDataAdapter = New SqlDataAdapter(sSQL, ConnectionString)
                dt.Clear()
                ' The table name SalesByHour is shared with the hourly report. Only the layout
                ' loaded below differs.
                Ada.Fill(dt, "SalesByHour")
                Ada.Dispose()
                rptCashSales.Load(Application.StartupPath & "\Report\SalesByOrderHour.mrt")
            ElseIf rbCrossDepositCollection.Checked And rdCrossTerm.Checked = True Then
                sSQL = "exec pfRpPOSDepositCollection " & stSqlDateTime(dtpStaTime.DateTime) & "," & stSqlDateTime(dtpEndTime.DateTime)
                Dim Ada As SqlDataAdapter = New SqlDataAdapter(sSQL, ConnectionString)
                dt.Clear()
                Ada.Fill(dt, "Deposit")
                Ada.Dispose()
                rptCashSales.Load(Application.StartupPath & "\Report\DepositCollection.mrt")
            ElseIf rbCrossDepositVoidSales.Checked And rdCrossTerm.Checked = True Then
                sSQL = "exec pfRpPOSDepositVoidSales " & stSqlDateTime(dtpStaTime.DateTime) & "," & stSqlDateTime(dtpEndTime.DateTime)
                Dim Ada As SqlDataAdapter = New SqlDataAdapter(sSQL, ConnectionString)
                dt.Clear()
                Ada.Fill(dt, "DepositVoidSales")
                Ada.Dispose()
                rptCashSales.Load(Application.StartupPath & "\Report\DepositVoidSales.mrt")
            ElseIf rbRefund.Checked And rdDetail.Checked = True Then
                ' Refund sits in the first chain but is keyed on rdDetail rather than rdCrossTerm.
                sSQL = "exec pfrpposRefund " & stSqlDateTime(dtpStaTime.DateTime) & "," & stSqlDateTime(dtpEndTime.DateTime)
                Dim Ada As SqlDataAdapter = New SqlDataAdapter(sSQL, ConnectionString)
                dt.Clear()
                Ada.Fill(dt, "Refund")
                Ada.Dispose()
                rptCashSales.Load(Application.StartupPath & "\Report\Refund.mrt")
            ElseIf rbCrossDailySummryOnlineSales.Checked And rdCrossTerm.Checked = True Then
                sSQL = "exec PfRpPosDailySummaryOnlineSales @p0," & stSqlDateTime(dtpStaTime.DateTime) & "," & stSqlDateTime(dtpEndTime.DateTime)
                Dim Ada As SqlDataAdapter = CreateReportAdapter(sSQL, ConnectionString, sInputTerminal)
                dt.Clear()
                Ada.Fill(dt, "OnlineSalesSummary")
                Ada.Dispose()
                rptCashSales.Load(Application.StartupPath & "\Report\OnlineSalesSummary.mrt")
            End If

            ''Execute Paramter
            sFilter = "@p0,@p1," &
                "@p2,@p3," &
                "@p4,@p5," &
                "@p6,@p7," &
                stSqlDateTime(dtpStaTime.DateTime) & "," & stSqlDateTime(dtpEndTime.DateTime) & "," &
                "@p8,@p9," &
                cboColumnOrder.SelectedIndex + 1 & "," & cboRowOrder.SelectedIndex + 1
            ' These values bind in order to @p0..@p9 of sFilter: the terminal, cashier,
            ' salesperson, customer and waiter ranges. The dates are inlined between @p7 and @p8,
            ' and the combo indexes are shifted by one, so the first column-order item is sent as
            ' 1.
            Dim FilterValues As Object() = {cboStaTerminal.Text, cboEndTerminal.Text,
                cboStaCashier.Text, cboEndCashier.Text,
                cboStaSalesPerson.Text, cboEndSalesPerson.Text,
                cboStaCustomer.Text, cboEndCustomer.Text,
                cboStaWaiter.Text, cboEndWaiter.Text}


            ' The detail reports share sFilter and FilterValues, so all of them take the full
            ' filter set.
            If rbDailyDetail.Checked And rdDetail.Checked = True Then
                sSQL = "exec PfRpPosDailyDetail " & sFilter
                Dim Ada As SqlDataAdapter = CreateReportAdapter(sSQL, ConnectionString, FilterValues)
                dt.Clear()
                Ada.Fill(dt, "DailyDetail")
                Ada.Dispose()
                rptCashSales.Load(Application.StartupPath & "\Report\DailyDetail.mrt")
            ElseIf rbCollectionDetail.Checked And rdDetail.Checked = True Then
                sSQL = "exec pfrpposSalesByHourDetail " & sFilter
                Dim Ada As SqlDataAdapter = CreateReportAdapter(sSQL, ConnectionString, FilterValues)
                dt.Clear()
                Ada.Fill(dt, "SalesByHourDetail")
                Ada.Dispose()
                rptCashSales.Load(Application.StartupPath & "\Report\SalesByHourDetail.mrt")
            ElseIf rbTopAnalQty.Checked And rdDetail.Checked = True Then ' Top 10 analysis
                ' The same procedure serves both rankings. 'Y' is paired with the quantity layout,
                ' and 'N' below with the sales layout.
                sSQL = "exec pfRpPOSDailyTopAnalysisDetail " & sFilter & ",'Y'"
                Dim Ada As SqlDataAdapter = CreateReportAdapter(sSQL, ConnectionString, FilterValues)
                dt.Clear()
                Ada.Fill(dt, "DailyTopAnalysisDetail")
                Ada.Dispose()
                rptCashSales.Load(Application.StartupPath & "\Report\DailyTopQtyAnalysis.mrt")
            ElseIf rbTopAnalSales.Checked And rdDetail.Checked = True Then ' Top 10 analysis
                sSQL = "exec pfRpPOSDailyTopAnalysisDetail " & sFilter & ",'N'"
                Dim Ada As SqlDataAdapter = CreateReportAdapter(sSQL, ConnectionString, FilterValues)
                dt.Clear()
                Ada.Fill(dt, "DailyTopAnalysisDetail")
                Ada.Dispose()
                rptCashSales.Load(Application.StartupPath & "\Report\DailyTopSalesAnalysis.mrt")
            ElseIf rbSMMasterDailySales.Checked And rdDetail.Checked = True Then
                ' sFilter is rebuilt here with only the salesperson range as @p0 and @p1, followed
                ' by the dates.
                sFilter = "@p0, @p1, " &
                            stSqlDateTime(dtpStaTime.DateTime) & ", " & stSqlDateTime(dtpEndTime.DateTime)
                sSQL = "exec pfRpPOSDailyDocSalesPerson " & sFilter
                Dim Ada As SqlDataAdapter = CreateReportAdapter(sSQL, ConnectionString, cboStaSalesPerson.Text, cboEndSalesPerson.Text)
                dt.Clear()
                Ada.Fill(dt, "DailySalesDoc")
                Ada.Dispose()
                rptCashSales.Load(Application.StartupPath & "\Report\DailySalesDoc-Salesperson.mrt")
            ElseIf rbSMItemDailySales.Checked And rdDetail.Checked = True Then
                sFilter = "@p0, @p1, " &
                            stSqlDateTime(dtpStaTime.DateTime) & ", " & stSqlDateTime(dtpEndTime.DateTime)
                sSQL = "exec pfRpPOSDailyItemSalesPerson " & sFilter
                Dim Ada As SqlDataAdapter = CreateReportAdapter(sSQL, ConnectionString, cboStaSalesPerson.Text, cboEndSalesPerson.Text)
                dt.Clear()
                Ada.Fill(dt, "DailySalesItem")
                Ada.Dispose()
                rptCashSales.Load(Application.StartupPath & "\Report\DailySalesItem-Salesperson.mrt")
            ElseIf rbIncompleteSales.Checked And rdDetail.Checked = True Then
                ' Incomplete sales takes only the date range, with no filter parameters.
                sSQL = "exec pfRpPOSIncompleteSales " & stSqlDateTime(dtpStaTime.DateTime) & "," & stSqlDateTime(dtpEndTime.DateTime)
                Dim Ada As SqlDataAdapter = New SqlDataAdapter(sSQL, ConnectionString)
                dt.Clear()
                Ada.Fill(dt, "IncompleteSales")
                Ada.Dispose()
                rptCashSales.Load(Application.StartupPath & "\Report\IncompleteSales.mrt")
            ElseIf rbAuditTrail.Checked And rdSystem.Checked = True Then
                ' The dates come first, then @p0..@p3 bind the terminal range and the cashier
                ' range in that order.
                sSQL = "exec pfRpPOSAuditTrail " & stSqlDateTime(dtpStaTime.DateTime) & "," & stSqlDateTime(dtpEndTime.DateTime) & ",@p0,@p1,@p2,@p3"
                Dim Ada As SqlDataAdapter = CreateReportAdapter(sSQL, ConnectionString, cboStaTerminal.Text, cboEndTerminal.Text, cboStaCashier.Text, cboEndCashier.Text)
                dt.Clear()
                Ada.Fill(dt, "AuditTrail")
                Ada.Dispose()
                rptCashSales.Load(Application.StartupPath & "\Report\AuditTrail.mrt")
            ElseIf rbAuditTrailTrack.Checked And rdSystem.Checked = True Then
                sSQL = "exec pfRpPOSAuditTrailTrack " & stSqlDateTime(dtpStaTime.DateTime) & "," & stSqlDateTime(dtpEndTime.DateTime) & ",@p0,@p1,@p2,@p3"
                Dim Ada As SqlDataAdapter = CreateReportAdapter(sSQL, ConnectionString, cboStaTerminal.Text, cboEndTerminal.Text, cboStaCashier.Text, cboEndCashier.Text)
                dt.Clear()
                Ada.Fill(dt, "AuditTrailTrack")
                Ada.Dispose()
                rptCashSales.Load(Application.StartupPath & "\Report\AuditTrailTrack.mrt")
            ElseIf rbTimeAttend.Checked And rdSystem.Checked = True Then
                sSQL = "exec pfRpPOSTimeAttendance " & stSqlDateTime(dtpStaTime.DateTime) & "," & stSqlDateTime(dtpEndTime.DateTime) & ",@p0,@p1"
                Dim Ada As SqlDataAdapter = CreateReportAdapter(sSQL, ConnectionString, cboStaCashier.Text, cboEndCashier.Text)
                dt.Clear()
                Ada.Fill(dt, "TimeAttend")
                Ada.Dispose()
                ' Only "N" selects the basic layout, and any other value selects the advanced one.
                If DefaultSetting.sTimeAttendType = "N" Then
                    rptCashSales.Load(Application.StartupPath & "\Report\TimeAttendance.mrt")
                Else
                    rptCashSales.Load(Application.StartupPath & "\Report\TimeAttendanceAdv.mrt")
                End If
            ElseIf rbUserCredit.Checked And rdSystem.Checked = True Then
                sSQL = "exec pfRpPOSUserCreditlst " & stSqlDateTime(dtpStaTime.DateTime) & "," & stSqlDateTime(dtpEndTime.DateTime) & ",@p0,@p1"
                Dim Ada As SqlDataAdapter = CreateReportAdapter(sSQL, ConnectionString, cboStaCashier.Text, cboEndCashier.Text)
                dt.Clear()
                Ada.Fill(dt, "UserCredit")
                Ada.Dispose()
                rptCashSales.Load(Application.StartupPath & "\Report\UserCreditControlLst.mrt")
            ElseIf rdKitchen.Checked And rdMisc.Checked = True Then
                sSelectedDocNo = ""
                ' The user picks one document number from those dated within the range. The result
                ' is bound as @p0 below.
                sSelectedDocNo = frmLookup.ExecLookup("Select DocumentNo From AcCSM Where DocumentDate Between " & stSqlDateTime(dtpStaTime.DateTime) & " And " & stSqlDateTime(dtpEndTime.DateTime), "Cash Sales Document No.", "DocumentNo", sSelectedDocNo, " 200", "")
                ' An empty lookup result ends the method early. The company profile and Parameter
                ' tables are then never filled for this terminal. If this happens on the local
                ' terminal, the caller renders nothing.
                If sSelectedDocNo = "" Then Exit Sub
                ' The second argument is the fixed literal 0.
                sSQL = "Exec pfRpPosKitchen @p0,0"
                Dim Ada As SqlDataAdapter = CreateReportAdapter(sSQL, ConnectionString, sSelectedDocNo)
                dt.Clear()
                Ada.Fill(dt, "Kitchen")
                Ada.Dispose()
                rptCashSales.Load(Application.StartupPath & "\Report\Kitchen.mrt")
            ElseIf rdHoldKitchen.Checked And rdMisc.Checked = True Then
                sSelectedDocNo = ""
                sSelectedDocNo = frmLookup.ExecLookup("Select DocumentNo From AcCSM Where DocumentDate Between " & stSqlDateTime(dtpStaTime.DateTime) & " And " & stSqlDateTime(dtpEndTime.DateTime), "Cash Sales Document No.", "DocumentNo", sSelectedDocNo, " 200", "")
                If sSelectedDocNo = "" Then Exit Sub
                sSQL = "Exec pfRpPosKitchen @p0,0"
                Dim Ada As SqlDataAdapter = CreateReportAdapter(sSQL, ConnectionString, sSelectedDocNo)
                dt.Clear()
                ' Hold kitchen runs the same procedure as kitchen but fills a different table name
                ' and loads a different layout.
                Ada.Fill(dt, "HoldKitchen")
                Ada.Dispose()
                rptCashSales.Load(Application.StartupPath & "\Report\HoldKitchen.mrt")
            ElseIf rdTableSlip.Checked And rdMisc.Checked = True Then
                ' The arguments are fixed literals, not form inputs.
                sSQL = "Exec pfRpPOSTransferTable 'Temp-100001','Table-A','Table-B'"
                Dim Ada As SqlDataAdapter = New SqlDataAdapter(sSQL, ConnectionString)
                dt.Clear()
                Ada.Fill(dt, "TransferTable")
                Ada.Dispose()
                rptCashSales.Load(Application.StartupPath & "\Report\TransferTable.mrt")
            ElseIf rdMisc.Checked And rdWLPrgLst.Checked = True Then

                sSelectedDocNo = ""
                sSelectedDocNo = frmLookup.ExecLookup("Select DocumentNo From AcCSM Where DocumentDate Between " & stSqlDateTime(dtpStaTime.DateTime) & " And " & stSqlDateTime(dtpEndTime.DateTime), "Cash Sales Document No.", "DocumentNo", sSelectedDocNo, " 200", "")
                If sSelectedDocNo = "" Then Exit Sub

                ' Both wait-list branches run this call and fill WLProgressList. They differ only
                ' in the layout loaded.
                sSQL = "Exec pfRpKitchenWaitLstPrt @p0,'0',1,1"

                Dim Ada As SqlDataAdapter = CreateReportAdapter(sSQL, ConnectionString, sSelectedDocNo)
                dt.Clear()
                Ada.Fill(dt, "WLProgressList")
                Ada.Dispose()
                rptCashSales.Load(Application.StartupPath & "\Report\KitchenWaitLst.mrt")
            ElseIf rdMisc.Checked And rdWLDoneLst.Checked = True Then

                sSelectedDocNo = ""
                sSelectedDocNo = frmLookup.ExecLookup("Select DocumentNo From AcCSM Where DocumentDate Between " & stSqlDateTime(dtpStaTime.DateTime) & " And " & stSqlDateTime(dtpEndTime.DateTime), "Cash Sales Document No.", "DocumentNo", sSelectedDocNo, " 200", "")
                If sSelectedDocNo = "" Then Exit Sub

                sSQL = "Exec pfRpKitchenWaitLstPrt @p0,'0',1,1"

                Dim Ada As SqlDataAdapter = CreateReportAdapter(sSQL, ConnectionString, sSelectedDocNo)
                dt.Clear()
                Ada.Fill(dt, "WLProgressList")
                Ada.Dispose()
                rptCashSales.Load(Application.StartupPath & "\Report\KitchenPrgLst.mrt")
            ElseIf rdOpenCounter.Checked = True Then
                Dim sTopenTime, sTCloseTime As Date
                Dim sTerminal As String

                sTopenTime = dgSearch.CurrentRow.Cells("CounterOpenTime").Value
                sTCloseTime = dgSearch.CurrentRow.Cells("CounterCloseTime").Value
                sTerminal = dgSearch.CurrentRow.Cells("Terminal").Value

                ' The terminal comes from the grid, not sInputTerminal, so every database is
                ' queried for that same terminal.
                sSQL = "exec pfRpPOSEndOfDay @p0," & stSqlDateTime(sTopenTime) & "," & stSqlDateTime(sTCloseTime)

                Dim Ada As SqlDataAdapter = CreateReportAdapter(sSQL, ConnectionString, sTerminal)
                dt.Clear()
                Ada.Fill(dt, "DailySummary")
                Ada.Dispose()
                rptCashSales.Load(Application.StartupPath & "\Report\EndOfDay.mrt")
            ElseIf rbOnlineSales.Checked And rdDetail.Checked = True Then
                ' The final two positions reuse @p2 and @p3, so the cashier range is sent twice.
                ' Only eight values are bound, @p0..@p7.
                sSQL = "exec pfRpPOSOnlineSales @p0,@p1," & stSqlDateTime(dtpStaTime.DateTime) & "," & stSqlDateTime(dtpEndTime.DateTime) & ",@p2,@p3,@p4,@p5,@p6,@p7,@p2,@p3"
                Dim Ada As SqlDataAdapter = CreateReportAdapter(sSQL, ConnectionString, cboStaTerminal.Text, cboEndTerminal.Text, cboStaCashier.Text, cboEndCashier.Text, cboStaSalesPerson.Text, cboEndSalesPerson.Text, cboStaCustomer.Text, cboEndCustomer.Text)
                dt.Clear()
                Ada.Fill(dt, "OnlineSales")
                Ada.Dispose()
                rptCashSales.Load(Application.StartupPath & "\Report\OnlineSales.mrt")
            End If

            ' Runs once per database, so the merged set holds one profile row per terminal.
            myAdapter = New SqlDataAdapter("Select top 1 * from syscompanyProfile", ConnectionString)
            myAdapter.Fill(dt, "SysCompanyProfile")
            myAdapter.Dispose()

            ' The dates are sent as quoted short-date strings in the current culture, not as
            ' parameters.
            sSQL = "Select " & stQuotedStr(dtpStaTime.DateTime.ToShortDateString) & " as StaDate, " & stQuotedStr(dtpEndTime.DateTime.ToShortDateString) & " as EndDate, "
            sSQL = sSQL & " @p0 as StaTerminalID, @p1 as EndTerminalID, "
            sSQL = sSQL & " @p2 as StaCashierID, @p3 as EndCashierID, "
            ' The terminal range is selected a second time under the same column names.
            sSQL = sSQL & " @p0 as StaTerminalID, @p1 as EndTerminalID, "
            sSQL = sSQL & " @p4 as StaSalesPerson, @p5 as EndSalesPerson, "
            sSQL = sSQL & " @p6 as StaCustomerID, @p7 as EndCustomerID, "
            sSQL = sSQL & " @p8 as StaWaiterID, @p9 as EndWaiterID, "
            ' @p10 and @p11 receive the order combo texts, whereas sFilter passes their indexes
            ' plus one.
            sSQL = sSQL & " @p10 as StaOrderBy, @p11 as EndOrderBy "

            ParamAdapter = CreateReportAdapter(sSQL, ConnectionString, cboStaTerminal.Text, cboEndTerminal.Text, cboStaCashier.Text, cboEndCashier.Text,
                cboStaSalesPerson.Text, cboEndSalesPerson.Text, cboStaCustomer.Text, cboEndCustomer.Text,
                cboStaWaiter.Text, cboEndWaiter.Text, cboColumnOrder.Text, cboRowOrder.Text)
            ' Produces one row of the user's filter choices, which the layouts can display.
            ParamAdapter.Fill(dt, "Parameter")
            ParamAdapter.Dispose()
        Catch ex As Exception
            ' dt may be partly filled when this runs, and the caller still merges whatever it
            ' holds.
            FuncLib.CatchError(50051, "Error Generating Report", ex.Message)
            FuncLib.CloseWaitDialog(Me)
        End Try
    End Sub

    Private Function CreateReportAdapter(ByVal sSQL As String, ByVal ConnectionString As String, ByVal ParamArray Values() As Object) As SqlDataAdapter
        Dim Ada As New SqlDataAdapter(sSQL, ConnectionString)
        For i As Integer = 0 To Values.Length - 1
            ' A Nothing value is sent as DBNull, because AddWithValue cannot infer a type from
            ' Nothing.
            Ada.SelectCommand.Parameters.AddWithValue("@p" & i, If(Values(i), DBNull.Value))
        Next
        Return Ada
    End Function


End Class
