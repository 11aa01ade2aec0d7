' Holds the cash-count logic of the form: it builds one blank count line per active cash-count
' type, prices each line as quantities are typed, and compares the counted total with the cash the
' shift should hold. A shift is picked either on Shown or from the terminal combo. Either way the
' header fields are filled, bGetOpeningAmt is set, and then GenCountRecord must run before
' CalculateTotalCashReceived, because the latter reads SumQtyValue from the current detail row.
' The rest toggles panels and radio-button colours and probes the other terminals' POS databases.
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraEditors
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors.Controls

Partial Public Class frmCashCount
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' On Shown, when counters are in use, the counter is closed and the close-counter form exists,
    ''' a new record is started and filled from the current shift's history row, then recounted.
    ''' When the shift is closed and the close-shift form exists, only the counter open and close
    ''' times are copied in.
    ''' </summary>
    Private Sub frmCashCount_Shown(sender As Object, e As EventArgs) Handles Me.Shown

        If DefaultSetting.sIsUseOpenCounter = "Y" And DefaultSetting.sCounterStatus = "C" And frmCloseCounter.Created Then

            btnNew.PerformClick()

            Dim drShift As DataRow
            drShift = LookUpDataSet.SysTerminalCounterShiftHist.Rows.Find(DefaultSetting.sCurrentShiftNo)

            dtpStaTime.EditValue = drShift("ShiftOpenTime")
            dtpEndTime.EditValue = drShift("ShiftCloseTime")
            ' A DBNull opening amount is shown as "0.00" instead of being left blank.
            txtOpeningAmt.Text = If(IsDBNull(drShift("ShiftOpenAmount")), "0.00", drShift("ShiftOpenAmount"))
            txtTerminal.Text = drShift("Terminal")
            txtCashier.Text = drShift("ShiftOpenBy")
            txtShiftNo.Text = drShift("ShiftNo")

            ' Setting this flag keeps CalculateTotalCashReceived from replacing the shift's
            ' opening amount with DefaultSetting.fOpeningAmt.
            bGetOpeningAmt = True

            GenCountRecord()
            CalculateTotalCashReceived()
        End If

        If DefaultSetting.sShiftStatus = "C" And frmCloseShift.Created Then
            btnNew.PerformClick()

            dtpStaTime.EditValue = DefaultSetting.dCounterOpenTime
            dtpEndTime.EditValue = DefaultSetting.dCounterCloseTime

        End If

    End Sub

    ''' <summary>
    ''' Discards any existing count lines and adds one row per active AcCashCountType in DisplaySeq
    ''' order. Rows are numbered 1, 2, 3 and so on, carry the current master's document number, and
    ''' start with Qty and QtyValue at zero, so regenerating wipes quantities already entered.
    ''' </summary>
    Private Sub GenCountRecord()
        FNBDataSet.AcCshCntD.Rows.Clear()

        Dim drView As DataRowView = BSAcCshCnt.Current
        Dim drMaster As DataRow = drView.Row
        Dim drType As DataRow
        Dim drDetail As DataRow
        Dim iCount As Integer = 0

        For Each drType In OpenSql("Select AcCashCountTypeCode as code,  AcCashCountTypeDesc as Description, CashCountValue as Value  from AcCashCountType Where Active = 'Y' Order by DisplaySeq ").Rows
            iCount += 1
            drDetail = FNBDataSet.AcCshCntD.NewRow
            drDetail("DocumentNo") = drMaster("Documentno")
            drDetail("ItemNo") = iCount
            drDetail("Code") = drType("Code")
            drDetail("Description") = drType("Description")
            drDetail("Value") = drType("Value")
            drDetail("Qty") = 0
            drDetail("QtyValue") = 0
            FNBDataSet.AcCshCntD.Rows.Add(drDetail)
        Next

        ' The total is read from the first detail row, so at least one active count type is needed
        ' here.
        txtCountTotal.Text = FNBDataSet.AcCshCntD.Rows(0)("SumQtyValue").ToString
    End Sub

    ''' <summary>
    ''' Recomputes the edited line. A line whose Value is 0 takes Qty as the amount itself, so Qty
    ''' 12.5 gives 12.5. Otherwise the amount is Qty times Value, so Qty 3 at Value 50 gives 150.
    ''' </summary>
    Private Sub gvCashCount_CellValueChanged(sender As Object, e As CellValueChangedEventArgs) Handles gvCashCount.CellValueChanged
        Dim drView As DataRowView = BSAcCshCntD.Current
        Dim drCount As DataRow = drView.Row

        drCount.BeginEdit()
        Try
            ' A non-numeric quantity is reset to 0 before it is multiplied.
            If Not IsNumeric(drCount("Qty")) Then drCount("Qty") = 0
            If drCount("Value") = 0 Then
                drCount("QtyValue") = FormatNumber(CDbl(drCount("Qty")), -1).ToString
            Else
                drCount("QtyValue") = FormatNumber(CDbl(drCount("Qty") * drCount("Value")), -1).ToString
            End If
            btnSave.Enabled = True
        Catch ex As Exception
            ' If the calculation fails, saving stays disabled until a later edit succeeds.
            ShowWaitDialog("Please Fill in the Empty field.", True, "")
            btnSave.Enabled = False
        End Try
        drCount.EndEdit()
        txtCountTotal.Text = drCount("SumQtyValue").ToString

        ' The difference is expected minus counted. With 500 expected and 520 counted it is
        ' -20.00, which is labelled "Excess:". A positive difference means cash is short, and
        ' exactly zero means it tallies.
        Dim dcDiff As Decimal = Decimal.Subtract(txtTotalCashReceived.Text, drCount("SumQtyValue").ToString)
        txtCashTotal.Text = dcDiff.ToString("N2")

        If dcDiff < 0 Then
            lblCashTotal.Text = "Excess:"
        ElseIf dcDiff > 0 Then
            lblCashTotal.Text = "Short:"
        ElseIf dcDiff = 0 Then
            lblCashTotal.Text = "Tally:"
        End If

        ' The balance uses the opposite sign, counted minus expected, so the same example shows
        ' 20.
        txtBalance.Text = FormatNumber(txtCountTotal.Text - txtTotalCashReceived.Text, -1).ToString

    End Sub

    ''' <summary>
    ''' Runs one query of four scalar subqueries, each filtered by terminal over the inclusive time
    ''' window: cash in, cash out, cash sale payments, and change given. It then derives the
    ''' expected cash and compares it with the counted total. CheckDateTime runs before the window
    ''' is read.
    ''' </summary>
    Private Sub CalculateTotalCashReceived()
        CheckDateTime()

        Dim sSql As String = ""

        sSql = " Select (Select IsNull(Sum(Amount),0) from AcCshInOut where Terminal = " & stQuotedStr(txtTerminal.Text) _
                   & " and CshInOut='I' and DocumentTime between " & stSqlDateTime(dtpStaTime.DateTime) & " and " & stSqlDateTime(dtpEndTime.DateTime) & ") as TotCashIn,"
        sSql += "(Select IsNull(Sum(Amount),0) from AcCshInOut where Terminal = " & stQuotedStr(txtTerminal.Text) _
                   & " and CshInOut='O' and DocumentTime between " & stSqlDateTime(dtpStaTime.DateTime) & " and " & stSqlDateTime(dtpEndTime.DateTime) & ") as TotCashOut,"
        sSql += "(Select  IsNull(Sum(Amount),0) from accsmpayment where PaymentType = 'CASH' and Terminal = " & stQuotedStr(txtTerminal.Text) _
                   & "  and DepositTime  between " & stSqlDateTime(dtpStaTime.DateTime) & " and " & stSqlDateTime(dtpEndTime.DateTime) & " ) as CashCollected,"
        ' Change is summed only for sales whose RetrieveByTerminal is empty.
        sSql += "(Select IsNull(Sum(Change),0) from Accsm " & vbTab & "where Terminal = " & stQuotedStr(txtTerminal.Text) & " and IsNull(RetrieveByTerminal,'') = '' and DocumentTime between " & stSqlDateTime(dtpStaTime.DateTime) & " and " & stSqlDateTime(dtpEndTime.DateTime) & " ) As ChangeTotal"

        ' When the shift exists in the local history table, the query runs on the login
        ' connection. Otherwise it runs on the connection that GetConnectoinStringForshiftNO
        ' resolves for that shift number.
        Dim tbcr As DataTable = OpenSql("Select ShiftNo From SysTerminalCounterShiftHist Where ShiftNo = " & stQuotedStr(txtShiftNo.Text))
        Dim daCurrActiveShift As SqlDataAdapter

        If tbcr.Rows.Count > 0 Then
            daCurrActiveShift = New SqlDataAdapter(sSql, frmLogin.ConnectionString)
        Else
            daCurrActiveShift = New SqlDataAdapter(sSql, GetConnectoinStringForshiftNO(txtShiftNo.Text))
        End If

        Dim dtStart As New DataTable
        Try
            daCurrActiveShift.Fill(dtStart)
            daCurrActiveShift.Dispose()

            ' Without a shift-supplied opening amount, the default setting's opening amount is
            ' shown.
            If Not bGetOpeningAmt Then
                txtOpeningAmt.Text = FormatNumber(DefaultSetting.fOpeningAmt.ToString(), 2)
            End If
            If dtStart.Rows(0)("TotCashIn").ToString = "" Then
                txtCashIn.Text = "0.00"
            Else
                txtCashIn.Text = FormatNumber(dtStart.Rows(0)("TotCashIn"), -1).ToString
            End If
            If dtStart.Rows(0)("TotCashOut").ToString = "" Then
                txtCashOut.Text = "0.00"
            Else
                txtCashOut.Text = FormatNumber(dtStart.Rows(0)("TotCashOut"), -1).ToString
            End If

            ' The cashier's takings are cash collected less change given. For example, 1000
            ' collected with 80 change gives 920.
            Dim dcCashierReceived As Decimal = FormatNumber(CDec(dtStart.Rows(0)("CashCollected")) - CDec(dtStart.Rows(0)("ChangeTotal")), -1).ToString

            If dcCashierReceived = 0 Then
                txtCashReceived.Text = "0.00"
            Else
                txtCashReceived.Text = dcCashierReceived.ToString("N2")
            End If

            ' Expected cash is opening plus cash in, minus cash out, plus cashier takings. For
            ' example, 200 + 50 - 30 + 920 = 1140.
            txtTotalCashReceived.Text = FormatNumber(CDbl(txtOpeningAmt.Text) + CDbl(txtCashIn.Text) _
                        - CDbl(txtCashOut.Text) + CDbl(txtCashReceived.Text), -1)

            Dim drSum As DataRowView = BSAcCshCntD.Current
            Dim drTotal As DataRow = drSum.Row

            txtCountTotal.Text = drTotal("SumQtyValue").ToString

            ' An empty sum is turned into "0" so that the Decimal.Subtract below can convert it.
            If String.IsNullOrEmpty(txtCountTotal.Text) Then
                txtCountTotal.Text = "0"
            End If

            Dim decDiff As Decimal = Decimal.Subtract(txtTotalCashReceived.Text, txtCountTotal.Text)
            txtCashTotal.Text = decDiff.ToString("N2")

            If decDiff < 0 Then
                lblCashTotal.Text = "Excess:"
            ElseIf decDiff > 0 Then
                lblCashTotal.Text = "Short:"
            ElseIf decDiff = 0 Then
                lblCashTotal.Text = "Tally:"
            End If

            txtBalance.Text = FormatNumber(txtCountTotal.Text - txtTotalCashReceived.Text, -1).ToString

        Catch ex As Exception
            ' Any failure in filling or calculating is reported with code 50026, and the fields
            ' already set keep their values.
            CatchError(50026, "Error Check Balance", ex.Message)
        End Try

        dtStart.Dispose()
    End Sub

    ''' <summary>
    ''' Resets the time window to the counter's open and close times, but only when counters are in
    ''' use and the counter is closed.
    ''' </summary>
    Private Sub btnLastCloseTime_Click(sender As Object, e As EventArgs)
        If DefaultSetting.sIsUseOpenCounter = "Y" And DefaultSetting.sCounterStatus = "C" Then
            dtpStaTime.EditValue = DefaultSetting.dCounterOpenTime
            dtpEndTime.EditValue = DefaultSetting.dCounterCloseTime
        End If
    End Sub

    ''' <summary>
    ''' Loads the chosen shift's header values and recounts, the same way as the Shown path. Setting
    ''' AcceptValue to False leaves the combo's own value unchanged.
    ''' </summary>
    Private Sub cboSysTerminalSetting_CloseUp(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.CloseUpEventArgs) Handles cboSysTerminalSetting.CloseUp
        If e.Value Is Nothing Then Exit Sub
        Dim drSthist As DataRow
        drSthist = LookUpDataSet.SysTerminalCounterShiftHist.Rows.Find(e.Value)

        dtpStaTime.EditValue = drSthist("ShiftOpenTime")
        dtpEndTime.EditValue = drSthist("ShiftCloseTime")
        txtOpeningAmt.Text = If(IsDBNull(drSthist("ShiftOpenAmount")), "0.00", drSthist("ShiftOpenAmount"))
        txtTerminal.Text = drSthist("Terminal")
        txtCashier.Text = drSthist("ShiftOpenBy")
        txtShiftNo.Text = drSthist("ShiftNo")
        e.AcceptValue = False

        bGetOpeningAmt = True

        GenCountRecord()
        CalculateTotalCashReceived()
    End Sub

    ''' <summary>
    ''' Rebuilds the count lines, which resets every entered quantity to zero, then re-reads the
    ''' totals.
    ''' </summary>
    Private Sub btnRefresh_Click(sender As Object, e As EventArgs) Handles btnRefresh.Click
        GenCountRecord()
        CalculateTotalCashReceived()
    End Sub

    ''' <summary>
    ''' The checked option is drawn white and the unchecked one in a muted colour.
    ''' </summary>
    Private Sub rbTerminal_CheckedChanged_1(sender As Object, e As EventArgs) Handles rbTerminal.CheckedChanged
        If rbTerminal.Checked Then
            rbTerminal.ForeColor = Color.FromName("White")
        Else
            rbTerminal.ForeColor = Color.FromArgb(144, 156, 182)
        End If
    End Sub

    Private Sub rbCashier_CheckedChanged(sender As Object, e As EventArgs) Handles rbCashier.CheckedChanged
        If rbCashier.Checked Then
            rbCashier.ForeColor = Color.FromName("White")
        Else
            rbCashier.ForeColor = Color.FromArgb(144, 156, 182)
        End If
    End Sub

    Private Sub btnOpen_Click(sender As Object, e As EventArgs) Handles btnOpen.Click
        pnlRIghtBar.Visible = True
        btnCloseSide.Visible = True
    End Sub

    Private Sub btnCloseSide_Click(sender As Object, e As EventArgs) Handles btnCloseSide.Click
        pnlRIghtBar.Visible = False
        btnCloseSide.Visible = False
    End Sub

    ''' <summary>
    ''' Shared by both radio buttons. Both are first reset to the muted colour, then the checked one
    ''' is drawn black and its tab is selected: tab 0 for the view, tab 1 for history.
    ''' </summary>
    Private Sub rdView_CheckedChanged(sender As Object, e As EventArgs) Handles rdHistory.CheckedChanged, rdView.CheckedChanged

        Call ResetRBFontColor()

        If rdView.Checked = True Then
            tcBrowse.SelectedTabIndex = 0
            rdView.ForeColor = Color.Black
        ElseIf rdHistory.Checked = True Then
            tcBrowse.SelectedTabIndex = 1
            rdHistory.ForeColor = Color.Black
        End If

    End Sub

    Private Sub ResetRBFontColor()
        rdHistory.ForeColor = Color.FromArgb(188, 195, 213)
        rdView.ForeColor = Color.FromArgb(188, 195, 213)
    End Sub
    ''' <summary>
    ''' Shows this terminal first, then tries to open each POS server database listed for any
    ''' location and terminal pair other than this one. Each server that connects is added to
    ''' drConnectionSuccessList and appended to the label. Failures are ignored, and every
    ''' connection is disposed after the test.
    ''' </summary>
    Private Sub LoadTerminalList()
        lblTerminalOnline.Text = ""
        lblTerminalOnline.Text = lblTerminalOnline.Text & DefaultSetting.sTerminal

        Dim dtConnect As DataTable = OpenSql("Select * from AcClientSocketPOSServer where Not (AcLocationID = " & stQuotedStr(DefaultSetting.sUpCounter) & " and TerminalID = " & stQuotedStr(DefaultSetting.sTerminal) & " )")
        drConnectionSuccessList.Clear()
        ShowWaitDialog("Connecting Terminal In Progress....", False, "")
        For Each drConnect As DataRow In dtConnect.Rows
            ' The connection string is built from the instance, database, user name and password
            ' columns of the server row.
            Dim myConnectionString As String = String.Format("Data Source={0};Initial Catalog={1};Persist Security Info=True;User ID={2};Password={3};", drConnect("POSDatabaseInstance"), drConnect("POSDatabaseName"),
                                                             drConnect("POSDatabaseUsername"), drConnect("POSDatabasePassword"))
            POSServer_SQLClient = New SqlConnection(myConnectionString)
            Try
                POSServer_SQLClient.Close()
                POSServer_SQLClient.Open()
                drConnectionSuccessList.Add(drConnect)
                lblTerminalOnline.Text = lblTerminalOnline.Text & " ," & drConnect("TerminalID").ToString
            Catch ex As Exception
            End Try
            POSServer_SQLClient.Dispose()
        Next
        CloseWaitDialog(frmDialog)
    End Sub
End Class
