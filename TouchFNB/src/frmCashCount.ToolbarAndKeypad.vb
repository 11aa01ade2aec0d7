' Handles the toolbar, keyboard shortcuts and on-screen keypad for cash count documents: creating,
' saving, cancelling, confirming, browsing, printing and designing them, and loading count and
' shift lists from the local database and from every POS database in drConnectionSuccessList.
' Header rows live in FNBDataSet.AcCshCnt behind BSAcCshCnt and detail lines in AcCshCntD behind
' BSAcCshCntD. Moving BSAcCshCnt raises PositionChanged, which reloads the details and recomputes
' the deposit. OnNewEdit and OnSaveCancel switch the form between edit mode and view mode, and the
' keypad buttons build a number in txtInput that btnOK writes into the current detail line.
Imports System.Data.SqlClient
Imports DevComponents.DotNetBar


Partial Public Class frmCashCount
    Inherits System.Windows.Forms.Form

#Region "Toolbar Generic Button Event And Method"

#Region "Document Navigation"

    ''' <summary>
    ''' Switches to edit mode first. Unless bAutoClose is set, it rebuilds the shift lookup from
    ''' every reachable POS database. It then adds a new AcCshCnt header row and generates its count
    ''' lines. It is Public and is also reached through the F2 shortcut.
    ''' </summary>
    Public Sub btnNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNew.Click

        OnNewEdit()

        ' With bAutoClose True the shift lookup is not rebuilt, and cboSysTerminalSetting keeps
        ' whatever data source it already had.
        If bAutoClose = False Then
            LoadTerminalList()
            LoadTerminalCashCountShiftList()
            ' The array has one slot per connection. An empty connection list gives a zero-length
            ' array, and the loop below does not run.
            Dim dataTableList(drConnectionSuccessList.Count - 1) As DataTable
            Dim iCount As Integer = 0
            Dim sConnStr As String
            For Each dr As DataRow In drConnectionSuccessList
                ' Each POS database row supplies the instance, database name, user name and
                ' password for its own connection string.
                sConnStr = String.Format("Data Source={0};Initial Catalog={1};Persist Security Info=True;User ID={2};Password={3};", dr.Item("POSDatabaseInstance"), dr.Item("POSDatabaseName"), dr.Item("POSDatabaseUsername"), dr.Item("POSDatabasePassword"))
                dataTableList(iCount) = New DataTable
                dataTableList(iCount) = GetCrossShiftList(sConnStr)

                ' Each database's shift history is merged into one lookup table. AcceptChanges
                ' marks the merged rows as Unchanged, which the delete pass below relies on.
                LookUpDataSet.SysTerminalCounterShiftHist.Merge(dataTableList(iCount))
                LookUpDataSet.SysTerminalCounterShiftHist.AcceptChanges()
                iCount = iCount + 1
            Next

            ' Drops shifts already listed in aTerminalCashCountShiftList, so only the remaining
            ' shifts can be picked. Delete on an Unchanged row only marks it as Deleted, so
            ' deleting inside this For Each does not disturb the enumeration, and the
            ' AcceptChanges that follows removes the rows.
            For Each dr As DataRow In LookUpDataSet.SysTerminalCounterShiftHist.Rows
                If aTerminalCashCountShiftList.Contains(CStr(dr.Item("ShiftNO"))) Then
                    dr.BeginEdit()
                    dr.Delete()
                    dr.EndEdit()
                End If
            Next
            LookUpDataSet.SysTerminalCounterShiftHist.AcceptChanges()
            Me.cboSysTerminalSetting.Properties.DataSource = LookUpDataSet.SysTerminalCounterShiftHist
        End If

        Dim sSQL As String
        ' The new count starts where the latest closed count for this terminal ended, so
        ' consecutive counts cover adjacent periods.
        sSQL = " Select Max(EndDateTime) As EndDateTime from AcCshCnt Where isClosed='Y'" & " and Terminal = @Terminal"
        Dim sda As New SqlClient.SqlDataAdapter(sSQL, frmLogin.ConnectionString)
        ' Appending "" turns a Nothing terminal into an empty string, so the parameter always has
        ' a value.
        sda.SelectCommand.Parameters.AddWithValue("@Terminal", DefaultSetting.sTerminal & "")
        Dim dt As DataTable
        dt = New DataTable
        Try
            sda.Fill(dt)
            sda.Dispose()
            Dim dr As DataRow
            dr = FNBDataSet.AcCshCnt.NewRow
            dr.BeginEdit()
            ' Max without GROUP BY always returns one row, holding NULL when there is no closed
            ' count. The empty-string test therefore handles the no-history case. For example, if
            ' the last closed count ended yesterday at 18:30, the new count starts then; with no
            ' closed count it starts at today's midnight.
            If dt.Rows.Count > 0 Then
                If dt.Rows(0).Item("EndDateTime").ToString <> "" Then
                    dr("StartDateTime") = CDate(dt.Rows(0).Item("EndDateTime"))
                Else
                    dr("StartDateTime") = Today
                End If
            Else
                dr("StartDateTime") = Today
            End If
            ' The end time is stamped as now, both on the picker and on the row.
            dtpEndTime.DateTime = Now
            dr("EndDateTime") = Me.dtpEndTime.DateTime
            dr("Terminal") = DefaultSetting.sTerminal
            dr("CashierId") = frmLogin.sCashier
            ' The document number comes from GetLastDocNo for this terminal.
            dr("DocumentNo") = GetLastDocNo(DefaultSetting.sTerminal, "CBCNT")
            dr("DocumentTime") = Now
            dr("DocumentDate") = Today
            ' New counts always start as type "Session", which PositionChanged and
            ' CalCulateDepositDocumentPaid map to rbTerminal and to a terminal filter.
            dr("Type") = "Session"
            dr("Counter") = DefaultSetting.sUpCounter

            ' The row must be in the table before the binding source is moved to it. Setting
            ' Position to the last index makes the new row current and raises PositionChanged
            ' whenever the position actually moves.
            FNBDataSet.AcCshCnt.Rows.Add(dr)
            Me.BSAcCshCnt.Position = Me.BSAcCshCnt.Count - 1

            '20110426 Extra add drawer cash count record
            If DefaultSetting.sDrawerCashCount = "Y" Then
                ' When the drawer cash count setting is "Y", KickDrawer is called before the count
                ' lines are generated.
                KickDrawer(False)
            End If
            '20110426

            GenCountRecord()

            ' Focus goes to the count grid so the keypad entry can start on the first line.
            Me.gdCount.Focus()


        Catch Ex As Exception
            ' Any failure while reading the last closed count or building the row is reported
            ' through CatchError. If the failure comes after Rows.Add, the row stays in the table
            ' until it is cancelled.
            CatchError(50024, "Error Add New Record", Ex.Message)
        End Try
        ' This runs on both paths, because the Catch does not rethrow.
        dt.Dispose()
    End Sub

    ''' <summary>
    ''' Saving requires a shift number. After Save and the return to view mode, the form closes
    ''' itself when it was opened from the counter-close or shift-close flows.
    ''' </summary>
    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click

        If Me.txtShiftNo.Text = "" Then
            ShowWaitDialog("Please Select Session Record!", True, "")
            Exit Sub
        End If

        Save()

        OnSaveCancel()

        ' The block below has a condition that also holds whenever this one does. This block must
        ' therefore come first, so the report prints before the form closes.
        If DefaultSetting.sIsUseOpenCounter = "Y" And DefaultSetting.sCounterStatus = "C" And frmCloseCounter.Created And DefaultSetting.sIsPrintCashCount = "Y" Then
            btnPrint.PerformClick()
            Me.Close()
            Me.Dispose()
        End If

        If DefaultSetting.sIsUseOpenCounter = "Y" And DefaultSetting.sCounterStatus = "C" And frmCloseCounter.Created Then
            Me.Close()
            Me.Dispose()
        End If

        ' Closes the form when the shift status is "C" and frmCloseShift has been created.
        If DefaultSetting.sShiftStatus = "C" And frmCloseShift.Created Then
            Me.Close()
            Me.Dispose()
        End If


    End Sub

    ''' <summary>
    ''' Pending binding edits are ended first. RejectChanges on both tables then drops the header
    ''' row added by New and any quantity edits made since the last AcceptChanges.
    ''' </summary>
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click

        Me.BSAcCshCnt.CancelEdit()
        Me.BSAcCshCntD.CancelEdit()
        Me.FNBDataSet.AcCshCnt.RejectChanges()
        Me.FNBDataSet.AcCshCntD.RejectChanges()

        OnSaveCancel()

    End Sub

    ''' <summary>
    ''' Needs a selected browse row. If the shift is not found in the local
    ''' SysTerminalCounterShiftHist, GetShiftDeposit computes the deposit over that shift's
    ''' connection, and the amount is passed to pfRpPosCashCount as a second argument. Otherwise
    ''' only the document number is passed.
    ''' </summary>
    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        If Me.dgBrowse.RowCount = 0 Then
            ShowWaitDialog("Please Choose The Document.", True, "")
            Exit Sub
        End If
        Try
            If Not OpenSql("Select 1 from SysTerminalCounterShiftHist where ShiftNO = " & stQuotedStr(Me.dgBrowse.CurrentRow.Cells("ShiftNo").Value.ToString)).Rows.Count() > 0 Then
                Dim sShiftDeposit As String = CStr(GetShiftDeposit(Me.dgBrowse.CurrentRow.Cells("ShiftNo").Value.ToString, Me.dgBrowse.CurrentRow.Cells("Terminal").Value.ToString, Me.dgBrowse.CurrentRow.Cells("StartDateTime").Value.ToString, Me.dgBrowse.CurrentRow.Cells("EndDateTime").Value.ToString))
                ' The deposit is appended unquoted as a numeric argument. It is never empty,
                ' because the query wraps the sum in IsNull and yields "0" when there are no
                ' deposits.
                GenerateReport("Exec pfRpPosCashCount " & stQuotedStr(Me.dgBrowse.CurrentRow.Cells("DocumentNo").Value.ToString) & "," & sShiftDeposit, "CashCount", "CashCount.mrt", CataPrintOutMode.Print, "")
            Else
                GenerateReport("Exec pfRpPosCashCount " & stQuotedStr(Me.dgBrowse.CurrentRow.Cells("DocumentNo").Value.ToString), "CashCount", "CashCount.mrt", CataPrintOutMode.Print, "")
            End If
        Catch ex As Exception
            CatchError(50030, "Error Generate Cash Count Report", ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Sums the deposit payments for one terminal and time window, using the connection that
    ''' GetConnectoinStringForshiftNO returns for the shift. The result is returned as a string. For
    ''' example, cash deposits of 50 and 30 inside the window give "80", and no deposits give "0".
    ''' </summary>
    Public Function GetShiftDeposit(ByVal ShiftNo As String, ByVal Terminal As String, ByVal StartDateTime As String, ByVal EndDateTime As String)

        Dim sConnStr As String
        sConnStr = GetConnectoinStringForshiftNO(ShiftNo)

        Dim sSql As String = ""

        ' Counts only completed, unvoided deposit transactions whose payment lines carry a deposit
        ' number.
        sSql = "Select IsNull(Sum(b.Amount),0) as DepositCollected from AcCSM a , AcCSMPayment b Where a.Documentno = b.Documentno and a.Status = 'C' and a.IsDepositVoid ='N' and b.DepositNo <> ''"

        sSql = sSql & "and a.IsDepositTransaction = 'Y' and a.Terminal = " & stQuotedStr(Terminal) & " and b.PaymentType in ('CASH','CARD','Other')"

        ' The window comes from grid cell strings parsed with CDate under the current culture.
        ' BETWEEN includes both ends, so a deposit stamped exactly at the start or end time is
        ' counted.
        sSql = sSql & "and b.DepositTime between " & stSqlDateTime(CDate(StartDateTime)) & " and " & stSqlDateTime(CDate(EndDateTime)) & " and a.IsDepositRefund = 'N'"

        Dim sda As New SqlClient.SqlDataAdapter(sSql, GetConnectoinStringForshiftNO(ShiftNo))
        Dim dt As DataTable
        dt = New DataTable
        sda.Fill(dt)
        sda.Dispose()
        ' Rows(0) always exists, because an aggregate without GROUP BY returns exactly one row.
        Return dt.Rows(0).Item("DepositCollected").ToString
    End Function

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click

        Me.Close()
        Me.Dispose()

    End Sub

#End Region

#Region "Form Process Mode"

    ''' <summary>
    ''' View mode: Save, Cancel and Keyboard are disabled and the detail tab panel is locked against
    ''' input.
    ''' </summary>
    Private Sub OnShow()

        Me.tcpView.Visible = False
        Me.btnSave.Enabled = False
        Me.btnCancel.Enabled = False
        Me.btnKeyBoard.Enabled = False

        Me.tcpView.Enabled = False
        Me.tcpView.Visible = True

    End Sub

    ''' <summary>
    ''' Edit mode: disables navigation, print, confirm and close, so the user has to finish with
    ''' Save or Cancel. Enabling tcpView also makes tcBrowse_SelectedTabChanged skip its end-time
    ''' refresh while editing.
    ''' </summary>
    Private Sub OnNewEdit()

        Me.tcpView.Enabled = True
        Me.btnNew.Enabled = False
        Me.btnEdit.Enabled = False
        Me.btnConfirm.Enabled = False
        Me.btnPrint.Enabled = False
        Me.btnSave.Enabled = True
        Me.btnCancel.Enabled = True
        Me.btnClose.Enabled = False

        Me.btnFirst.Enabled = False
        Me.btnPrevious.Enabled = False
        Me.btnLast.Enabled = False
        Me.btnNext.Enabled = False
        Me.btnKeyBoard.Enabled = True

        Me.pnlTabButtons.Visible = False
        Me.tcBrowse.SelectedTabIndex = 0

        Me.btnOpen.PerformClick()

    End Sub

    ''' <summary>
    ''' Reverses OnNewEdit's toolbar changes, then calls OnShow to relock the panel and disable Save
    ''' and Cancel again.
    ''' </summary>
    Private Sub OnSaveCancel()

        Me.btnCloseSide.PerformClick()

        Me.pnlTabButtons.Visible = True
        Me.btnNew.Enabled = True
        Me.btnEdit.Enabled = True
        Me.btnConfirm.Enabled = True
        Me.btnPrint.Enabled = True
        Me.btnClose.Enabled = True
        Me.btnFirst.Enabled = True
        Me.btnPrevious.Enabled = True
        Me.btnLast.Enabled = True
        Me.btnNext.Enabled = True

        OnShow()

    End Sub

#End Region

#Region "Data Navigation"

    ''' <summary>
    ''' Edit uses the same mode as New but adds no row, so changes apply to the current header.
    ''' </summary>
    Private Sub btnEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEdit.Click
        OnNewEdit()
    End Sub

    Private Sub btnPrevious_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrevious.Click
        ' Each move on BSAcCshCnt raises PositionChanged, which reloads that document's detail
        ' lines.
        Me.BSAcCshCnt.MovePrevious()
    End Sub

    Private Sub btnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNext.Click
        Me.BSAcCshCnt.MoveNext()
    End Sub

    Private Sub btnFirst_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFirst.Click
        Me.BSAcCshCnt.MoveFirst()
    End Sub

    Private Sub btnLast_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLast.Click
        Me.BSAcCshCnt.MoveLast()
    End Sub

#End Region

    Private Sub btnKeyBoard_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnKeyBoard.Click
        ShowKeyboard("Cash Count", False)
    End Sub

    ''' <summary>
    ''' Some shortcuts check the matching button's Enabled state first (F2, Ctrl+Enter, Ctrl+PageUp,
    ''' Ctrl+PageDown). The others call their handlers directly.
    ''' </summary>
    Private Sub frmCashCount_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown

        Select Case e.KeyCode
            Case Keys.F2
                If Me.btnNew.Enabled Then btnNew_Click(sender, e)
            Case Keys.Enter
                If Control.ModifierKeys = Keys.Control AndAlso btnSave.Enabled Then
                    btnSave_Click(sender, e)
                End If
                ' Comparing type names matches only exact TextBox and ComboBox instances, not
                ' subclasses. Enter moves focus forward only from those controls.
                If ActiveControl.GetType.ToString = GetType(TextBox).ToString Or ActiveControl.GetType.ToString = GetType(ComboBox).ToString Then
                    Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
                    e.Handled = True
                End If
            Case Keys.C
                If Control.ModifierKeys = Keys.Control Then
                    btnCancel_Click(sender, e)
                End If
            Case Keys.F9
                btnConfirm_Click(sender, e)
            Case Keys.B
                If Control.ModifierKeys = Keys.Control Then
                    btnKeyBoard_Click(sender, e)
                End If
            Case Keys.F7
                btnDesign_Click(sender, e)
            Case Keys.F6
                btnPrint_Click(sender, e)
            Case Keys.Escape
                btnClose_Click(sender, e)
            Case Keys.F10
                btnGenerate_Click(sender, e)
            Case Keys.PageUp
                If Control.ModifierKeys = Keys.Control AndAlso btnFirst.Enabled Then
                    btnFirst_Click(sender, e)
                End If
            Case Keys.PageDown
                If Control.ModifierKeys = Keys.Control AndAlso btnLast.Enabled Then
                    btnLast_Click(sender, e)
                End If
            Case Keys.F4
                If Control.ModifierKeys = Keys.Alt Then
                    e.Handled = True
                End If
        End Select

    End Sub

#End Region

#Region "Other"

    ''' <summary>
    ''' For the current header, this sets the radio buttons from Type, loads the detail lines by
    ''' DocumentNo, and shows the net deposit. The net deposit is DepositCash plus DepositCard plus
    ''' DepositOther, minus what CalCulateDepositDocumentPaid finds already paid. For example, 100 +
    ''' 50 + 0 − 30 shows 120.00.
    ''' </summary>
    Private Sub BSAcCshCnt_PositionChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BSAcCshCnt.PositionChanged

        Dim decdeposit As Decimal = 0

        If Me.BSAcCshCnt.Count > 0 Then

            Dim dr As DataRow

            dr = CType(BSAcCshCnt.Current, DataRowView).Row

            If dr.Item("Type").ToString = "Session" Then
                rbTerminal.Checked = True
            Else
                rbCashier.Checked = True
            End If

            TAAcCshCntD.FillByDocNo(Me.FNBDataSet.AcCshCntD, dr.Item("Documentno").ToString)

            decdeposit = CalCulateDepositDocumentPaid()

            ' Only the cash deposit box is tested for empty. The card and other boxes go straight
            ' into CDbl.
            If Me.txtDepositCash.Text = "" Then
                Me.txtDeposit.Text = "0"
            Else
                Me.txtDeposit.Text = FormatNumber(CDbl((Me.txtDepositCash.Text)) + CDbl((Me.txtDepositCard.Text)) + CDbl((Me.txtDepositOther.Text)) - Convert.ToDouble(decdeposit), 2)
            End If

        End If

    End Sub

    ''' <summary>
    ''' Uses the same deposit filter as GetShiftDeposit, but runs it on the local database over the
    ''' current header's own start and end times. The times are written as yyyy-MM-dd HH:mm:ss.fff
    ''' strings, so the comparison does not depend on the culture. It also sets the radio buttons,
    ''' and it returns 0 when there is no header row.
    ''' </summary>
    Private Function CalCulateDepositDocumentPaid() As Decimal

        Dim dDepositPaid As Decimal
        If Me.BSAcCshCnt.Count > 0 Then

            Dim dr As DataRow = CType(BSAcCshCnt.Current, DataRowView).Row

            Dim dt As DataTable

            dDepositPaid = 0.0

            Dim sSql As String = "Select IsNull(Sum(b.Amount),0) as DepositTotalPaidAmount from AcCSM a , AcCSMPayment b " & vbCrLf &
            "Where a.Documentno = b.Documentno and a.Status = 'C' " & vbCrLf &
            "and a.IsDepositVoid ='N' " & vbCrLf &
            "and b.DepositNo <> '' " & vbCrLf &
            "and a.IsDepositTransaction = 'Y' " & vbCrLf &
            "and b.PaymentType in ('CASH','CARD','Other') " & vbCrLf &
            "and b.DepositTime between " & stQuotedStr(Convert.ToDateTime(dr.Item("StartDateTime")).ToString("yyyy-MM-dd HH:mm:ss.fff")) & " and " & stQuotedStr(Convert.ToDateTime(dr.Item("EndDateTime")).ToString("yyyy-MM-dd HH:mm:ss.fff")) & vbCrLf &
            "and a.IsDepositRefund = 'N'"
            ' "Session" counts are matched by terminal; every other type is matched by the
            ' counting cashier.
            If dr.Item("Type").ToString = "Session" Then
                rbTerminal.Checked = True
                sSql = sSql + vbCrLf + "and a.Terminal=" + stQuotedStr(CStr(dr.Item("Terminal")))
            Else
                rbCashier.Checked = True
                sSql = sSql + vbCrLf + "and a.Cashier=" + stQuotedStr(CStr(dr.Item("CashierId")))
            End If


            dt = OpenSql(sSql)

            ' The aggregate returns one row, holding 0 when nothing matches because of IsNull.
            If dt.Rows.Count > 0 Then
                dDepositPaid = CDec(dt.Rows(0).Item("DepositTotalPaidAmount"))
            End If
            Return dDepositPaid
        Else
            Return dDepositPaid
        End If

    End Function

    ''' <summary>
    ''' Needs the access check, a current row and a Yes answer. It marks the count as closed, which
    ''' makes its EndDateTime the start point for the terminal's next New count. IsSync is reset to
    ''' "N". Update writes every pending change in AcCshCnt, not only this row.
    ''' </summary>
    Private Sub btnConfirm_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnConfirm.Click
        If CheckUserAccess("10040") = False Then
            Exit Sub
        End If
        If Me.BSAcCshCnt.Count > 0 Then
            If ShowConfirmDialog("Are You Sure to Confirm and Close this Cash Count?") = Windows.Forms.DialogResult.Yes Then

                Dim dr As DataRow = CType(BSAcCshCnt.Current, DataRowView).Row

                dr.BeginEdit()

                dr.Item("IsClosed") = "Y"
                dr.Item("IsSync") = "N"

                dr.EndEdit()

                Try
                    Me.AcCshCntTableAdapter.Update(Me.FNBDataSet.AcCshCnt)
                    ShowWaitDialog("Record Updated Successfully", True, "")
                Catch ex As Exception
                    CatchError(50090, "Error Update Error", ex.Message)
                End Try

            End If
        End If

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ShowNumPad()
    End Sub

    ''' <summary>
    ''' One handler serves every digit button and the dot. It appends the button's caption, so
    ''' pressing 1, 2 and . gives "12.". The input is not checked until btnOK converts it.
    ''' </summary>
    Private Sub btn0_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn0.Click, btn1.Click, _
    btn2.Click, btn3.Click, btn4.Click, btn5.Click, btn6.Click, btn7.Click, btn8.Click, btn9.Click, btnDot.Click
        Dim btn As DevExpress.XtraEditors.SimpleButton = CType(sender, DevExpress.XtraEditors.SimpleButton)
        txtInput.Text = txtInput.Text + btn.Text
    End Sub

    Private Sub txtQty100_Leave(ByVal sender As Object, ByVal e As System.EventArgs)
        ctrCurr = CType(sender, Control)
    End Sub

    ''' <summary>
    ''' Writes the keypad value into the current detail line and sets QtyValue to Qty times Value,
    ''' or to Qty alone when Value is 0. For example, 3 at 50 gives 150. It then clears the input
    ''' and moves to the next line, so repeated entries fill the lines in order. Any exception, such
    ''' as non-numeric input, is swallowed with no message.
    ''' </summary>
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Try
            Dim dr As DataRow
            dr = CType(BSAcCshCntD.Current, DataRowView).Row
            dr.BeginEdit()
            dr("Qty") = txtInput.Text

            If dr("Value") = 0 Then
                dr("QtyValue") = FormatNumber(CDbl(dr("Qty")), -1).ToString
            Else
                dr("QtyValue") = FormatNumber(CDbl(dr("Qty") * dr("Value")), -1).ToString
            End If

            txtInput.Text = ""


            dr.EndEdit()
            BSAcCshCntD.MoveNext()

            ' The total is read from dr, the row just edited, and not from the row that MoveNext
            ' made current.
            txtCountTotal.Text = dr("SumQtyValue").ToString

        Catch
        End Try
    End Sub

    Private Sub btnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClear.Click
        txtInput.Text = ""
    End Sub

    Private Sub btnBackSpace_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBackSpace.Click
        ' The length check keeps Mid from getting a negative length on empty input.
        If Len(txtInput.Text) > 0 Then
            txtInput.Text = Mid(txtInput.Text, 1, Len(txtInput.Text) - 1)
        End If
    End Sub

    ''' <summary>
    ''' Works like print, but opens the report designer, and it has its own access check.
    ''' </summary>
    Private Sub btnDesign_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDesign.Click
        If CheckUserAccess("10259") = False Then Exit Sub
        If Me.dgBrowse.RowCount = 0 Then
            ShowWaitDialog("Please Choose The Document.", True, "")
            Exit Sub
        End If
        Try
            If Not OpenSql("Select 1 from SysTerminalCounterShiftHist where ShiftNO = " & stQuotedStr(Me.dgBrowse.CurrentRow.Cells("ShiftNo").Value.ToString)).Rows.Count() > 0 Then
                Dim sShiftDeposit As String = CStr(GetShiftDeposit(Me.dgBrowse.CurrentRow.Cells("ShiftNo").Value.ToString, Me.dgBrowse.CurrentRow.Cells("Terminal").Value.ToString, Me.dgBrowse.CurrentRow.Cells("StartDateTime").Value.ToString, Me.dgBrowse.CurrentRow.Cells("EndDateTime").Value.ToString))
                GenerateReport("Exec pfRpPosCashCount " & stQuotedStr(Me.dgBrowse.CurrentRow.Cells("DocumentNo").Value.ToString) & "," & sShiftDeposit, "CashCount", "CashCount.mrt", CataPrintOutMode.Design, "")
            Else
                GenerateReport("Exec pfRpPosCashCount " & stQuotedStr(Me.dgBrowse.CurrentRow.Cells("DocumentNo").Value.ToString), "CashCount", "CashCount.mrt", CataPrintOutMode.Design, "")
            End If
        Catch ex As Exception
            CatchError(50030, "Error Generate Cash Count Report", ex.Message)
        End Try
    End Sub

    Private Sub dgBrowse_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgBrowse.DoubleClick
        rdView.PerformClick()
    End Sub

    ''' <summary>
    ''' Index 0 loads only the current month, both locally (FillByMonth) and from each POS database
    ''' (type 1). Any other index loads all records. AcceptChanges after each merge keeps the merged
    ''' rows from being treated as changes by a later AcCshCntTableAdapter.Update.
    ''' </summary>
    Private Sub btnGenerate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGenerate.Click

        If Me.cboRecord.SelectedIndex = 0 Then
            Me.AcCshCntTableAdapter.FillByMonth(Me.FNBDataSet.AcCshCnt)
            Dim dataTableList(drConnectionSuccessList.Count - 1) As DataTable
            Dim iCount As Integer = 0
            Dim sConnStr As String
            For Each dr As DataRow In drConnectionSuccessList
                sConnStr = String.Format("Data Source={0};Initial Catalog={1};Persist Security Info=True;User ID={2};Password={3};", dr.Item("POSDatabaseInstance"), dr.Item("POSDatabaseName"), dr.Item("POSDatabaseUsername"), dr.Item("POSDatabasePassword"))
                dataTableList(iCount) = New DataTable
                dataTableList(iCount) = CType(GetCrossCashCount(sConnStr, 1), DataTable)

                Me.FNBDataSet.AcCshCnt.Merge(dataTableList(iCount))
                Me.FNBDataSet.AcCshCnt.AcceptChanges()
                iCount = iCount + 1
            Next
        Else
            Me.AcCshCntTableAdapter.Fill(Me.FNBDataSet.AcCshCnt)
            Dim dataTableList(drConnectionSuccessList.Count - 1) As DataTable
            Dim iCount As Integer = 0
            Dim sConnStr As String
            For Each dr As DataRow In drConnectionSuccessList
                sConnStr = String.Format("Data Source={0};Initial Catalog={1};Persist Security Info=True;User ID={2};Password={3};", dr.Item("POSDatabaseInstance"), dr.Item("POSDatabaseName"), dr.Item("POSDatabaseUsername"), dr.Item("POSDatabasePassword"))
                dataTableList(iCount) = New DataTable
                dataTableList(iCount) = CType(GetCrossCashCount(sConnStr, 0), DataTable)

                Me.FNBDataSet.AcCshCnt.Merge(dataTableList(iCount))
                Me.FNBDataSet.AcCshCnt.AcceptChanges()
                iCount = iCount + 1
            Next
        End If
    End Sub

    ''' <summary>
    ''' Reads cash count headers from one POS database, newest first. Type 0 selects every row. Type
    ''' 1 keeps rows whose DocumentDate falls in the month and year of that server's own GETDATE.
    ''' </summary>
    Public Function GetCrossCashCount(ByVal sConnStr As String, ByVal type As Integer)
        Dim sSql As String = ""
        If type = 0 Then
            sSql = "SELECT        DocumentNo, DocumentTime, CashierId, Terminal, DocumentDate, Qty100, Qty50, Qty10, Qty5, Qty2, Qty1, Qty05, Qty02, Qty01, Qty005, Qty001, Amt100, Amt50, Amt10, Amt5, Amt2, Amt1, Amt05, Amt02, Amt01, Amt005, Amt001, "
            sSql = sSql & "CountTotal, OpeningAmt, CashIn, CashOut, TotalSales, Balance, Amt20, Qty20, CashDeposit, CardDeposit, CardReceived, OtherDeposit, OtherReceived, SumCash, SumOther, CashReceived, StartDateTime, EndDateTime, "
            sSql = sSql & "BankChargesCash, Counter, IsSync, AmtVoucher, AmtCoupon, AmtCardMaster, AmtCardVisa, AmtCardOther, TotalVoucher, TotalCoupon, TotalCardVisa, TotalCardMaster, TotalCardOther, NetTotal, TotalCashCollect, Type, "
            sSql = sSql & "IsClosed, DefaultType, CentBalance, BankChargesCard, TotalCardCollect, TotalOtherCollect, DepositCash, DepositCard, DepositOther, PreviousDeposit, ShiftNo "
            sSql = sSql & "FROM AcCshCnt ORDER BY DocumentTime DESC"
        ElseIf type = 1 Then
            sSql = "SELECT        DocumentNo, DocumentTime, CashierId, Terminal, DocumentDate, Qty100, Qty50, Qty10, Qty5, Qty2, Qty1, Qty05, Qty02, Qty01, Qty005, Qty001, Amt100, Amt50, Amt10, Amt5, Amt2, Amt1, Amt05, Amt02, Amt01, Amt005, Amt001, "
            sSql = sSql & "CountTotal, OpeningAmt, CashIn, CashOut, TotalSales, Balance, Amt20, Qty20, CashDeposit, CardDeposit, CardReceived, OtherDeposit, OtherReceived, SumCash, SumOther, CashReceived, StartDateTime, EndDateTime, "
            sSql = sSql & "BankChargesCash, Counter, IsSync, AmtVoucher, AmtCoupon, AmtCardMaster, AmtCardVisa, AmtCardOther, TotalVoucher, TotalCoupon, TotalCardVisa, TotalCardMaster, TotalCardOther, NetTotal, TotalCashCollect, Type, "
            sSql = sSql & "IsClosed, DefaultType, CentBalance, BankChargesCard, TotalCardCollect, TotalOtherCollect, DepositCash, DepositCard, DepositOther, PreviousDeposit, ShiftNo "
            sSql = sSql & "FROM AcCshCnt WHERE (MONTH(DocumentDate) = MONTH(GETDATE())) AND (YEAR(DocumentDate) = YEAR(GETDATE())) ORDER BY DocumentTime DESC"
        End If

        Dim sda As New SqlClient.SqlDataAdapter(sSql, sConnStr)
        Dim dt As New DataTable
        dt.Clear()
        sda.Fill(dt)
        sda.Dispose()

        Return dt
    End Function

    Private Sub rbTerminal_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Highlights whichever radio button is checked and resets the other to white.
        If rbTerminal.Checked Then
            rbTerminal.BackColor = Color.OrangeRed
            rbCashier.BackColor = Color.White
        Else
            rbCashier.BackColor = Color.OrangeRed
            rbTerminal.BackColor = Color.White
        End If
    End Sub

    ''' <summary>
    ''' Outside edit mode, a tab change resyncs the end-time picker to the current header's
    ''' EndDateTime. The tcpView.Enabled check keeps this from overwriting an end time being edited.
    ''' </summary>
    Private Sub tcBrowse_SelectedTabChanged(sender As Object, e As TabStripTabChangedEventArgs) Handles tcBrowse.SelectedTabChanged
        If tcpView.Enabled Then Return
        If Me.BSAcCshCnt.Count = 0 Then Return
        Dim dr As DataRow = CType(BSAcCshCnt.Current, DataRowView).Row
        Me.dtpEndTime.EditValue = CDate(dr.Item("EndDatetime"))
    End Sub


    ''' <summary>
    ''' The end time must be strictly after the start, so equal times also raise the warning. This
    ''' method only warns and returns nothing.
    ''' </summary>
    Private Sub CheckDateTime()
        If dtpEndTime.DateTime <= dtpStaTime.DateTime Then
            ShowWaitDialog("Please Correct your Date and Time, End Date and Time must greater than Start Date and Time ", True, "")
        End If
    End Sub

    ''' <summary>
    ''' Uses the same strict rule as a Boolean for callers. For example, a start and end of 10:00
    ''' both return False, while an end of 10:01 returns True.
    ''' </summary>
    Private Function CheckIsCorrectDateTime() As Boolean
        If dtpEndTime.DateTime <= dtpStaTime.DateTime Then
            Return False
        End If
        Return True
    End Function

#End Region

End Class
