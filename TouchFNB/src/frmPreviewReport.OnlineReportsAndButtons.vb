' Builds and outputs the reports behind the preview form's Preview, Design and Print buttons,
' which pass PrintType 0, 1 or 2 into one of three generators picked by rdCrossTerm and
' rdbOnlineReport. The online path logs into the remote server through the socket library and runs
' the one stored procedure chosen by a radio button. It then names the returned tables to match
' the loaded template and adds a company profile table and a parameter table from the local
' database. Finally it registers everything with rptCashSales and shows, designs or prints it. The
' radio handlers switch tabs, recolour the category buttons and preselect a report.
' PrintCloseCounterReport runs the ticked closing reports for the selected counter history row.
Imports DevComponents.DotNetBar
Partial Public Class frmPreviewReport
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs the whole online pipeline in one pass: connect, query, rename tables, load template,
    ''' add local tables, render, then output according to PrintType. Any failure along the way ends
    ''' in the Catch block, so nothing after the failing step runs.
    ''' </summary>
    Private Sub OnlineReportGenerating(ByVal sDocNo As String, ByVal PrintType As Integer)
        Try
            ' The socket must be initialised with the host:port/bin address before the login on
            ' the next line. Both steps repeat on every call, so each report run starts a fresh
            ' session with the stored download credentials.
            SmartIMSConnectionLib.SmartIMSSocket.Instance().InitSocketInstance(String.Format("{0}:{1}/bin", DefaultSetting.sDownHost, DefaultSetting.sDownPort))
            SmartIMSConnectionLib.SmartIMSSocket.Instance().LoginWithEncryptPassword(DefaultSetting.sDownUserName, DefaultSetting.sDownPassword, DefaultSetting.sDownDBName)

            Dim list As New SmartIMSConnectionLib.SmartAccErrMsgList
            Dim DS As New DataSet
            Dim sSQL As String
            Dim iCount As Integer = 0

            ' Clears data left in the report's store by an earlier run before this run's dataset
            ' is registered further down.
            Me.rptCashSales.Dictionary.DataStore.Clear()
            ' At most one branch runs. If no online report radio is checked, DS stays an empty
            ' dataset and no template is loaded, so the report keeps whatever template it already
            ' had and receives only the two local tables.
            If rdbOnlineDailyCollection.Checked = True Then
                ' Every branch calls its procedure with the same three arguments: the quoted
                ' upload counter, then the start and end times from the date pickers. Each
                ' argument is formatted by a FuncLib helper and joined into the exec text.
                sSQL = "exec pfRpPosDailyCollection " & FuncLib.stQuotedStr(DefaultSetting.sUpCounter) & "," & _
                        FuncLib.stSqlDateTime(dtpStaTime.DateTime) & "," & FuncLib.stSqlDateTime(dtpEndTime.DateTime)
                DS = SmartIMSConnectionLib.SmartConnectionLib.Instance().DBGetDatasetFromSQL("DailyCollection", sSQL, list)
                ' A procedure can return several result sets. The first table takes the base name
                ' and later ones get the running index appended, so three sets become
                ' DailyCollection, DailyCollection1 and DailyCollection2. These names have to
                ' match the data sources the .mrt template expects. iCount starts at 0 and only
                ' one branch runs, so it never needs resetting.
                For Each dt As DataTable In DS.Tables
                    If iCount <> 0 Then
                        dt.TableName = "DailyCollection" & iCount
                    Else
                        dt.TableName = "DailyCollection"
                    End If
                    iCount += 1
                Next
                ' Templates are read from the Report folder under the application's startup path;
                ' a missing file raises an exception that the Catch block reports.
                rptCashSales.Load(Application.StartupPath & "\Report\OnlinePosDailyCollection.mrt")
            ElseIf rdbOnlineDailyTotal.Checked = True Then
                ' From here on every branch repeats the same pattern and differs only in the
                ' procedure, the base table name and the template file.
                sSQL = "exec pfRpPosDailyTotal " & FuncLib.stQuotedStr(DefaultSetting.sUpCounter) & "," & _
                            FuncLib.stSqlDateTime(dtpStaTime.DateTime) & "," & FuncLib.stSqlDateTime(dtpEndTime.DateTime)
                DS = SmartIMSConnectionLib.SmartConnectionLib.Instance().DBGetDatasetFromSQL("DailyTotal", sSQL, list)
                For Each dt As DataTable In DS.Tables
                    If iCount <> 0 Then
                        dt.TableName = "DailyTotal" & iCount
                    Else
                        dt.TableName = "DailyTotal"
                    End If
                    iCount += 1
                Next
                Me.rptCashSales.Load(Application.StartupPath & "\Report\OnlinePosDailyTotal.mrt")
            ElseIf rdbOnlineDepositCollection.Checked = True Then
                sSQL = "exec pfRpPosDepositCollection " & FuncLib.stQuotedStr(DefaultSetting.sUpCounter) & "," & _
                            FuncLib.stSqlDateTime(dtpStaTime.DateTime) & "," & FuncLib.stSqlDateTime(dtpEndTime.DateTime)
                DS = SmartIMSConnectionLib.SmartConnectionLib.Instance().DBGetDatasetFromSQL("DepositCollection", sSQL, list)
                For Each dt As DataTable In DS.Tables
                    If iCount <> 0 Then
                        dt.TableName = "DepositCollection" & iCount
                    Else
                        dt.TableName = "DepositCollection"
                    End If
                    iCount += 1
                Next
                Me.rptCashSales.Load(Application.StartupPath & "\Report\OnlinePosDepositCollection.mrt")
            ElseIf rdbOnlineCashierSession.Checked = True Then
                sSQL = "exec pfRpPosCashierSession " & FuncLib.stQuotedStr(DefaultSetting.sUpCounter) & "," & _
                            FuncLib.stSqlDateTime(dtpStaTime.DateTime) & "," & FuncLib.stSqlDateTime(dtpEndTime.DateTime)
                DS = SmartIMSConnectionLib.SmartConnectionLib.Instance().DBGetDatasetFromSQL("CashierSession", sSQL, list)
                For Each dt As DataTable In DS.Tables
                    If iCount <> 0 Then
                        dt.TableName = "CashierSession" & iCount
                    Else
                        dt.TableName = "CashierSession"
                    End If
                    iCount += 1
                Next
                Me.rptCashSales.Load(Application.StartupPath & "\Report\OnlinePosCashierSession.mrt")
            ElseIf rdbOnlineOutGoing.Checked = True Then
                sSQL = "exec pfRpPosOutGoing " & FuncLib.stQuotedStr(DefaultSetting.sUpCounter) & "," & _
                         FuncLib.stSqlDateTime(dtpStaTime.DateTime) & "," & FuncLib.stSqlDateTime(dtpEndTime.DateTime)
                DS = SmartIMSConnectionLib.SmartConnectionLib.Instance().DBGetDatasetFromSQL("OutGoing", sSQL, list)
                For Each dt As DataTable In DS.Tables
                    If iCount <> 0 Then
                        dt.TableName = "OutGoing" & iCount
                    Else
                        dt.TableName = "OutGoing"
                    End If
                    iCount += 1
                Next
                Me.rptCashSales.Load(Application.StartupPath & "\Report\OnlinePosOutGoing.mrt")
            ElseIf rdbOnlinePOSBill.Checked = True Then
                ' The POS bill option maps to pfRpPosBillDetail and the tables are named
                ' BillDetail, not after the radio button.
                sSQL = "exec pfRpPosBillDetail " & FuncLib.stQuotedStr(DefaultSetting.sUpCounter) & "," & _
                         FuncLib.stSqlDateTime(dtpStaTime.DateTime) & "," & FuncLib.stSqlDateTime(dtpEndTime.DateTime)
                DS = SmartIMSConnectionLib.SmartConnectionLib.Instance().DBGetDatasetFromSQL("BillDetail", sSQL, list)
                For Each dt As DataTable In DS.Tables
                    If iCount <> 0 Then
                        dt.TableName = "BillDetail" & iCount
                    Else
                        dt.TableName = "BillDetail"
                    End If
                    iCount += 1
                Next
                Me.rptCashSales.Load(Application.StartupPath & "\Report\OnlinePosBillDetail.mrt")
            ElseIf rdbOnlineVoucherCoupon.Checked = True Then
                ' The voucher/coupon option uses the VoucherListing procedure, table names and
                ' template.
                sSQL = "exec pfRpPosVoucherListing " & FuncLib.stQuotedStr(DefaultSetting.sUpCounter) & "," & _
                         FuncLib.stSqlDateTime(dtpStaTime.DateTime) & "," & FuncLib.stSqlDateTime(dtpEndTime.DateTime)
                DS = SmartIMSConnectionLib.SmartConnectionLib.Instance().DBGetDatasetFromSQL("VoucherListing", sSQL, list)
                For Each dt As DataTable In DS.Tables
                    If iCount <> 0 Then
                        dt.TableName = "VoucherListing" & iCount
                    Else
                        dt.TableName = "VoucherListing"
                    End If
                    iCount += 1
                Next
                Me.rptCashSales.Load(Application.StartupPath & "\Report\OnlinePosVoucherListing.mrt")
            ElseIf rdbOnlineCreditCard.Checked = True Then
                sSQL = "exec pfRpPosCreditCardListing " & FuncLib.stQuotedStr(DefaultSetting.sUpCounter) & "," & _
                         FuncLib.stSqlDateTime(dtpStaTime.DateTime) & "," & FuncLib.stSqlDateTime(dtpEndTime.DateTime)
                DS = SmartIMSConnectionLib.SmartConnectionLib.Instance().DBGetDatasetFromSQL("CreditCardListing", sSQL, list)
                For Each dt As DataTable In DS.Tables
                    If iCount <> 0 Then
                        dt.TableName = "CreditCardListing" & iCount
                    Else
                        dt.TableName = "CreditCardListing"
                    End If
                    iCount += 1
                Next
                Me.rptCashSales.Load(Application.StartupPath & "\Report\OnlinePosCreditCardListing.mrt")
            ElseIf rdbOnlineFullTaxInvoice.Checked = True Then
                sSQL = "exec pfRpPosFullTaxInvoice " & FuncLib.stQuotedStr(DefaultSetting.sUpCounter) & "," & _
                            FuncLib.stSqlDateTime(dtpStaTime.DateTime) & "," & FuncLib.stSqlDateTime(dtpEndTime.DateTime)
                DS = SmartIMSConnectionLib.SmartConnectionLib.Instance().DBGetDatasetFromSQL("FullTaxInvoice", sSQL, list)
                For Each dt As DataTable In DS.Tables
                    If iCount <> 0 Then
                        dt.TableName = "FullTaxInvoice" & iCount
                    Else
                        dt.TableName = "FullTaxInvoice"
                    End If
                    iCount += 1
                Next
                Me.rptCashSales.Load(Application.StartupPath & "\Report\OnlinePosFullTaxInvoice.mrt")
            ElseIf rdbOnlineDropOut.Checked = True Then
                sSQL = "exec pfRpPosDropOut " & FuncLib.stQuotedStr(DefaultSetting.sUpCounter) & "," & _
                         FuncLib.stSqlDateTime(dtpStaTime.DateTime) & "," & FuncLib.stSqlDateTime(dtpEndTime.DateTime)
                DS = SmartIMSConnectionLib.SmartConnectionLib.Instance().DBGetDatasetFromSQL("DropOut", sSQL, list)
                For Each dt As DataTable In DS.Tables
                    If iCount <> 0 Then
                        dt.TableName = "DropOut" & iCount
                    Else
                        dt.TableName = "DropOut"
                    End If
                    iCount += 1
                Next
                Me.rptCashSales.Load(Application.StartupPath & "\Report\OnlinePosDropOut.mrt")
            ElseIf rdbOnlineExchangeRefund.Checked = True Then
                sSQL = "exec pfRpPosExchangeRefund " & FuncLib.stQuotedStr(DefaultSetting.sUpCounter) & "," & _
              FuncLib.stSqlDateTime(dtpStaTime.DateTime) & "," & FuncLib.stSqlDateTime(dtpEndTime.DateTime)
                DS = SmartIMSConnectionLib.SmartConnectionLib.Instance().DBGetDatasetFromSQL("ExchangeRefund", sSQL, list)
                For Each dt As DataTable In DS.Tables
                    If iCount <> 0 Then
                        dt.TableName = "ExchangeRefund" & iCount
                    Else
                        dt.TableName = "ExchangeRefund"
                    End If
                    iCount += 1
                Next
                Me.rptCashSales.Load(Application.StartupPath & "\Report\OnlinePosExchangeRefund.mrt")
            End If

            'SysCompanyProfile
            Dim YAdapter As New SqlClient.SqlDataAdapter("Select top 1 * from syscompanyProfile", frmLogin.ConnectionString)
            ' Fill opens and closes the connection itself, because the adapter was given only a
            ' connection string.
            YAdapter.Fill(DS, "SysCompanyProfile")
            YAdapter.Dispose()

            'Parameter
            sSQL = "Select @StaDate as StaDate, @EndDate as EndDate, "
            sSQL &= " @StaTerminalID as StaTerminalID, @EndTerminalID as EndTerminalID, "
            sSQL &= " @StaCashierID as StaCashierID, @EndCashierID as EndCashierID, "
            sSQL &= " @StaTerminalID as StaTerminalID, @EndTerminalID as EndTerminalID, "
            sSQL &= " @StaSalesPerson as StaSalesPerson, @EndSalesPerson as EndSalesPerson, "
            sSQL &= " @StaCustomerID as StaCustomerID, @EndCustomerID as EndCustomerID, "
            sSQL &= " @StaWaiterID as StaWaiterID, @EndWaiterID as EndWaiterID, "
            sSQL &= " @StaOrderBy as StaOrderBy, @EndOrderBy as EndOrderBy, "
            sSQL &= " @LocationID as LocationID "

            Dim ParamConn As New SqlClient.SqlConnection(frmLogin.ConnectionString)
            Dim ParamCmd As New SqlClient.SqlCommand(sSQL, ParamConn)
            ' The dates are sent as short date strings in the current culture, so the time of day
            ' is dropped here, while the procedures above received full date-times.
            ParamCmd.Parameters.AddWithValue("@StaDate", dtpStaTime.DateTime.ToShortDateString)
            ParamCmd.Parameters.AddWithValue("@EndDate", dtpEndTime.DateTime.ToShortDateString)
            ParamCmd.Parameters.AddWithValue("@StaTerminalID", cboStaTerminal.Text)
            ParamCmd.Parameters.AddWithValue("@EndTerminalID", cboEndTerminal.Text)
            ParamCmd.Parameters.AddWithValue("@StaCashierID", cboStaCashier.Text)
            ParamCmd.Parameters.AddWithValue("@EndCashierID", cboEndCashier.Text)
            ParamCmd.Parameters.AddWithValue("@StaSalesPerson", cboStaSalesPerson.Text)
            ParamCmd.Parameters.AddWithValue("@EndSalesPerson", cboEndSalesPerson.Text)
            ParamCmd.Parameters.AddWithValue("@StaCustomerID", cboStaCustomer.Text)
            ParamCmd.Parameters.AddWithValue("@EndCustomerID", cboEndCustomer.Text)
            ParamCmd.Parameters.AddWithValue("@StaWaiterID", cboStaWaiter.Text)
            ParamCmd.Parameters.AddWithValue("@EndWaiterID", cboEndWaiter.Text)
            ' StaOrderBy and EndOrderBy come from the column order and row order combos, not from
            ' start and end values.
            ParamCmd.Parameters.AddWithValue("@StaOrderBy", cboColumnOrder.Text)
            ParamCmd.Parameters.AddWithValue("@EndOrderBy", cboRowOrder.Text)
            ' LocationID is the same upload counter that was passed to the stored procedure.
            ParamCmd.Parameters.AddWithValue("@LocationID", DefaultSetting.sUpCounter)

            ' The adapter runs ParamCmd on the still-closed ParamConn; Fill opens it for the query
            ' and closes it again before the dispose calls below.
            YAdapter = New SqlClient.SqlDataAdapter(ParamCmd)
            YAdapter.Fill(DS, "Parameter")
            YAdapter.Dispose()
            ParamCmd.Dispose()
            ParamConn.Dispose()

            ' Registers every table in DS under the names set above, including SysCompanyProfile
            ' and Parameter, so the template can bind to them.
            Me.rptCashSales.RegData(DS)
            Me.rptCashSales.Render(False)
            ' The wait dialog appears only after rendering. Each case closes it: before opening
            ' the viewer or designer, and after sending the job for printing. Callers in this file
            ' pass only 0, 1 or 2.
            FuncLib.ShowWaitDialog("Generating Report...Please Wait...", False, "")
            Select Case PrintType
                Case 0
                    FuncLib.CloseWaitDialog(Me)
                    Me.rptCashSales.Show()
                Case 1
                    FuncLib.CloseWaitDialog(Me)
                    Me.rptCashSales.Design()
                Case 2
                    Me.rptCashSales.Print(False, 1)
                    FuncLib.CloseWaitDialog(Me)
            End Select
            ' The dataset is disposed only after the viewer, designer or printer has been handed
            ' the report.
            DS.Dispose()
        Catch ex As Exception
            ' Failures in login, the query, the template load or output all land here under error
            ' code 50051. The wait dialog is closed even if the failure happened before it was
            ' shown.
            FuncLib.CatchError(50051, "Error Generating Online Report", ex.Message)
            FuncLib.CloseWaitDialog(Me)
        End Try
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Cross-terminal takes precedence over online, and every other choice goes to GenReport.
    ''' PrintType 0 means preview, and the document number is always passed as empty.
    ''' </summary>
    Private Sub btnPreview_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPreview.Click
        Me.cboStaTerminal.Focus()
        If Me.rdCrossTerm.Checked = True Then
            CrossReportGenerating("", 0)
        Else
            If rdbOnlineReport.Checked = True Then
                OnlineReportGenerating("", 0)
            Else
                GenReport("", 0)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Design is gated by access code 10259; when CheckUserAccess returns False nothing is
    ''' generated. The remaining routing matches Preview, with PrintType 1.
    ''' </summary>
    Private Sub btnDesign_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDesign.Click
        If CheckUserAccess("10259") = False Then Exit Sub

        Me.cboStaTerminal.Focus()
        If Me.rdCrossTerm.Checked = True Then
            CrossReportGenerating("", 1)
        Else
            If rdbOnlineReport.Checked = True Then
                OnlineReportGenerating("", 1)
            Else
                GenReport("", 1)
            End If
        End If
    End Sub

    ''' <summary>
    ''' A hidden button is treated as a lack of rights: F7, F8 and F6 show a denial message instead
    ''' of calling the handler.
    ''' </summary>
    Private Sub frmPreviewReport_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode
            Case Keys.Escape
                btnClose_Click(sender, e)
            Case Keys.F7
                If Me.btnDesign.Visible = False Then
                    ShowWaitDialog("Permission Denied. You have No Access Right", True)
                    Exit Sub
                End If
                ' Even after Shift+V has revealed the Design button, F7 still goes through
                ' btnDesign_Click and its access check.
                btnDesign_Click(sender, e)
            Case Keys.F8
                If Me.btnPreview.Visible = False Then
                    ShowWaitDialog("Permission Denied. You have No Access Right", True)
                    Exit Sub
                End If
                btnPreview_Click(sender, e)
            Case Keys.F6
                If Me.btnPrint.Visible = False Then
                    ShowWaitDialog("Permission Denied. You have No Access Right", True)
                    Exit Sub
                End If
                btnPrint_Click(sender, e)
            Case Keys.V
                ' ModifierKeys is compared for equality, so only Shift on its own counts;
                ' Ctrl+Shift+V does not reveal the button.
                If Control.ModifierKeys = Keys.Shift Then ' Check that the SHIFT key was pressed.
                    Me.btnDesign.Visible = True
                End If
        End Select
    End Sub

    ''' <summary>
    ''' Same routing as Preview, with PrintType 2 for printing.
    ''' </summary>
    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        Me.cboStaTerminal.Focus()
        If Me.rdCrossTerm.Checked = True Then
            CrossReportGenerating("", 2)
        Else
            If rdbOnlineReport.Checked = True Then
                OnlineReportGenerating("", 2)
            Else
                GenReport("", 2)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Loads customer codes lazily on the first click of either customer combo. The row-count guard
    ''' makes later clicks return at once, so items are not added twice. If the fill returns no
    ''' rows, the guard lets the next click try again.
    ''' </summary>
    Private Sub cboStaCustomer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboEndCustomer.Click, cboStaCustomer.Click
        If LookUpDataSet.AcCard.Rows.Count <> 0 Then
            Exit Sub
        End If

        AcCardTableAdapter.Fill(LookUpDataSet.AcCard)
        ' Both combos get every code in the same order, so the start combo can select the first
        ' code and the end combo the last. By default the range covers all customers.
        For Each dr As DataRow In LookUpDataSet.AcCard
            cboStaCustomer.Properties.Items.Add(dr("Code").ToString)
            cboEndCustomer.Properties.Items.Add(dr("Code").ToString)
        Next
        cboStaCustomer.SelectedIndex = 0
        cboEndCustomer.SelectedIndex = Me.cboEndCustomer.Properties.Items.Count - 1
    End Sub

    Private Sub ToolStripButton23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Opens FuncLib's on-screen keyboard, titled "Preview Report".
        FuncLib.ShowKeyboard("Preview Report", False)
    End Sub

    Private Sub CalendarReport_DateSelected(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DateRangeEventArgs)

    End Sub

    ''' <summary>
    ''' Resets every category colour, then runs the first branch whose radio is checked. That branch
    ''' selects the matching tab, sets the calendar and condition panels, preselects a report in the
    ''' panel and marks its own radio black.
    ''' </summary>
    Private Sub rdSummary_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdOpenCounter.CheckedChanged, rdMisc.CheckedChanged, rdSystem.CheckedChanged, rdDetail.CheckedChanged, rdSummary.CheckedChanged, rdCrossTerm.CheckedChanged
        Me.ResetRBFontColor()
        If Me.rdSummary.Checked Then
            Me.TCReport.SelectedTabIndex = 0
            Me.ExpCalendar.Visible = True
            Me.ExpCondition.Visible = False
            Me.HighlightReport(Me.TabControlPanel1)
            Me.rdSummary.ForeColor = Color.Black
        ElseIf Me.rdDetail.Checked Then
            Me.TCReport.SelectedTabIndex = 1
            Me.ExpCalendar.Visible = True
            Me.ExpCondition.Visible = True
            Me.HighlightReport(Me.TabControlPanel2)
            Me.rdDetail.ForeColor = Color.Black
        ElseIf Me.rdSystem.Checked Then
            Me.TCReport.SelectedTabIndex = 2
            Me.ExpCalendar.Visible = True
            Me.ExpCondition.Visible = True
            Me.HighlightReport(Me.TabControlPanel3)
            Me.rdSystem.ForeColor = Color.Black
        ElseIf Me.rdMisc.Checked Then
            Me.TCReport.SelectedTabIndex = 3
            Me.ExpCondition.Visible = True
            Me.ExpCalendar.Visible = True
            Me.HighlightReport(Me.TabControlPanel4)
            Me.rdMisc.ForeColor = Color.Black
        ElseIf Me.rdOpenCounter.Checked Then
            Me.TCReport.SelectedTabIndex = 4
            Me.ExpCondition.Visible = False
            Me.ExpCalendar.Visible = False
            ' The open counter tab does no highlighting; instead it loads the top-ten counter
            ' history rows for this terminal into the grid's table.
            Me.SysTerminalCounterHistTableAdapter.FillByTopTen(Me.LookUpDataSet.SysTerminalCounterHist, DefaultSetting.sTerminal)
            Me.rdOpenCounter.ForeColor = Color.Black
        ElseIf Me.rdCrossTerm.Checked Then
            Me.TCReport.SelectedTabIndex = 5
            Me.ExpCondition.Visible = False
            Me.ExpCalendar.Visible = True
            Me.HighlightReport(Me.TabControlPanel6)
            Me.rdCrossTerm.ForeColor = Color.Black
            ' Cross-terminal also reloads the terminal list each time this branch runs.
            LoadTerminalList()
        ElseIf Me.rdbOnlineReport.Checked Then
            Me.TCReport.SelectedTabIndex = 6
            Me.ExpCondition.Visible = False
            Me.ExpCalendar.Visible = True
            Me.HighlightReport(Me.TabControlPanel7)
            Me.rdbOnlineReport.ForeColor = Color.Black
        End If
    End Sub

    ''' <summary>
    ''' Walks the panel's controls in collection order and compares the exact type name, so only
    ''' plain RadioButton instances are handled. Hidden radios are unchecked, and the first visible
    ''' one is checked before the loop stops. With controls [hidden A, visible B, visible C], A is
    ''' unchecked, B is checked and C is left alone.
    ''' </summary>
    Private Sub HighlightReport(ByRef TContainer As TabControlPanel)
        For Each myC As Control In TContainer.Controls
            If myC.GetType.ToString = "System.Windows.Forms.RadioButton" Then
                Dim myRB As RadioButton = myC
                If myRB.Visible = False Then
                    myRB.Checked = False
                Else
                    myRB.Checked = True
                    Exit For
                End If
            End If
        Next
    End Sub

    ''' <summary>
    ''' Paints every category radio in the shared inactive colour (RGB 188, 195, 213). The caller
    ''' then marks the selected one black, so this must run first.
    ''' </summary>
    Private Sub ResetRBFontColor()
        Me.rdSummary.ForeColor = Color.FromArgb(188, 195, 213)
        Me.rdDetail.ForeColor = Color.FromArgb(188, 195, 213)
        Me.rdSystem.ForeColor = Color.FromArgb(188, 195, 213)
        Me.rdMisc.ForeColor = Color.FromArgb(188, 195, 213)
        Me.rdOpenCounter.ForeColor = Color.FromArgb(188, 195, 213)
        Me.rdCrossTerm.ForeColor = Color.FromArgb(188, 195, 213)
        Me.rdbOnlineReport.ForeColor = Color.FromArgb(188, 195, 213)
    End Sub

    Private Sub btnShowAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnShowAll.Click
        ' Refills the counter history table through Fillbyterminal for the same terminal,
        ' replacing the rows FillByTopTen loaded when the tab opened.
        SysTerminalCounterHistTableAdapter.Fillbyterminal(LookUpDataSet.SysTerminalCounterHist, DefaultSetting.sTerminal)
    End Sub

    ''' <summary>
    ''' Uses the open and close times of the row selected in dgSearch as the period for every ticked
    ''' report. With no current row, or an empty time cell, the CDate calls throw before any report
    ''' runs. The ticked reports run independently in a fixed order: summary, detail, collection,
    ''' deposit, refund.
    ''' </summary>
    Private Sub PrintCloseCounterReport(ByVal PrintType As Integer)
        Dim OpenTime As DateTime = CDate(dgSearch.CurrentRow.Cells("CounterOpenTime").Value)
        Dim CloseTime As DateTime = CDate(dgSearch.CurrentRow.Cells("CounterCloseTime").Value)

        If Me.chkDailySummary.Checked = True Then
            GenDailySummaryReport(PrintType, OpenTime, CloseTime)
        End If

        If Me.chkDailyDetail.Checked = True Then
            ' The detail report gets every key range from GetFirstKey to GetLastKey, so it is not
            ' filtered by terminal, AcPersonal, AcSM or AcCard. Its ordering comes from the stored
            ' DefaultSetting values.
            GenDailyDetailReport(PrintType, GetFirstKey("SysTerminalSetting", "Terminal"), GetLastKey("SysTerminalSetting", "Terminal"), _
                                GetFirstKey("AcPersonal", "Code"), GetLastKey("AcPersonal", "Code"), GetFirstKey("AcSM", "Code"), _
                                GetLastKey("ACSM", "Code"), GetFirstKey("AcCard", "Code"), GetLastKey("AcCard", "Code"), _
                                OpenTime, CloseTime, GetFirstKey("AcPersonal", "Code"), GetLastKey("AcPersonal", "Code"), DefaultSetting.iDailyDetailOrderBy, DefaultSetting.iDailyDetailThenBy)
        End If

        If Me.chkDailyCollection.Checked = True Then
            GenDailyCollectionReport(PrintType, OpenTime, CloseTime)
        End If

        If Me.chkPrintDeposit.Checked = True Then
            GenDepositCollectionReport(PrintType, OpenTime, CloseTime)
        End If

        If Me.chkPrintRefund.Checked = True Then
            GenRefundReport(PrintType, OpenTime, CloseTime)
        End If
    End Sub

End Class
