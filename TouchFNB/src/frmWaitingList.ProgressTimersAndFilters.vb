' Keeps the kitchen progress list and the waiting list current, sorted and filtered, using several
' cooperating timers. CalProgressTimeStatus and TimerCallProgressList compare the bound progress
' rows with vwSearchProgressList in the database. Rows that no longer match are marked deleted and
' grayed, and a change in the live-row count triggers a full reload. Applying a filter pauses the
' polling timers and starts a 60-tick countdown (TimerWait or TimerPrg) that refreshes and resumes
' polling at zero. The shared flag bBeginRefresh lets scrolling or selecting in the waiting grid
' hold off TimerRefreshSearch until TimerCheckStatus next ticks.
Imports System.Data.SqlClient

Partial Public Class frmWaitingList
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' First runs pfChkKitchenProgressLst for the current printer. Then, for each bound progress
    ''' row, it looks up the matching view row by StockID, Uom, DocumentNo and ItemNo. With no
    ''' match, the grid row turns gray and the row is stamped IsDelete="Y" with CheckDate; with a
    ''' match, Minutes is recomputed. Grid row iRow is assumed to show binding-source item iRow.
    ''' </summary>
    Private Sub CalProgressTimeStatus()
        Dim iRow, iKitchen As Integer
        Dim sStockID, sUom, sBatch, sStrSQL As String
        Dim dRow As DataRow
        Dim dTbl As DataSet
        Dim dAdapt As SqlDataAdapter
        ' Uses the shared frmLogin.conn, which the Finally block closes even if it was already
        ' open before this call.
        Dim cmd2 As SqlCommand = New SqlCommand("EXEC dbo.pfChkKitchenProgressLst @Printer", frmLogin.conn)
        cmd2.Parameters.AddWithValue("@Printer", If(sPrinter, ""))

        Try
            If frmLogin.conn.State = ConnectionState.Closed Then frmLogin.conn.Open()
            cmd2.ExecuteNonQuery()
        Finally
            frmLogin.conn.Close()
        End Try

        BSSearchProgressList.MoveFirst()

        For iRow = 0 To BSSearchProgressList.Count - 1

            dRow = DirectCast(BSSearchProgressList.Item(iRow), DataRowView).Row
            sStockID = dRow.Item("StockID").ToString()
            sUom = dRow.Item("Uom").ToString()
            sBatch = dRow.Item("DocumentNo").ToString()
            iKitchen = CInt(dRow.Item("ItemNo"))

            sStrSQL = "Select a.* from vwSearchProgressList a"
            sStrSQL += " Left Outer Join AcCat b On a.Category = b.Code"

            ' When sPrinter is "0" no printer condition is added; otherwise only items whose
            ' category's Printer1 (null read as empty) equals the printer count as a match.
            If sPrinter <> "0" Then
                sStrSQL += " Where IsNull(b.Printer1,'') = @Printer and "
            Else
                sStrSQL += " Where "
            End If

            sStrSQL += " StockID=@StockID " & " and a.Uom = @Uom and a.DocumentNo=@DocumentNo "
            ' ItemNo comes from CInt, so it is concatenated as a plain number rather than passed
            ' as a parameter.
            sStrSQL += " and a.ItemNo = " & iKitchen.ToString
            dAdapt = New SqlDataAdapter(sStrSQL, frmLogin.ConnectionString)
            dAdapt.SelectCommand.Parameters.AddWithValue("@Printer", If(sPrinter, ""))
            dAdapt.SelectCommand.Parameters.AddWithValue("@StockID", sStockID)
            dAdapt.SelectCommand.Parameters.AddWithValue("@Uom", sUom)
            dAdapt.SelectCommand.Parameters.AddWithValue("@DocumentNo", sBatch)
            dTbl = New DataSet
            dAdapt.Fill(dTbl, "tbPrgLst")

            If dTbl.Tables.Item("tbPrgLst").Rows.Count = 0 Then

                changeProgressListRowColor(DGViewProcess.Rows(iRow), Color.Gray)

                ' These dataset columns are kept read-only; they are unlocked only around this
                ' edit and locked again straight after, so the grid cannot change them.
                LookUpDataSet.vwSearchProgressList.Columns("IsDelete").ReadOnly = False
                LookUpDataSet.vwSearchProgressList.Columns("CheckDate").ReadOnly = False

                dRow.BeginEdit()
                dRow.Item("IsDelete") = "Y"
                dRow.Item("CheckDate") = Now
                dRow.EndEdit()

                LookUpDataSet.vwSearchProgressList.Columns("IsDelete").ReadOnly = True
                LookUpDataSet.vwSearchProgressList.Columns("CheckDate").ReadOnly = True
            Else
                LookUpDataSet.vwSearchProgressList.Columns("Minutes").ReadOnly = False
                dRow.BeginEdit()
                ' DateDiff counts minute boundaries crossed: OrderCookTime 10:05:50 with Now
                ' 10:06:10 gives 1, and 10:05 to 10:32 gives 27.
                dRow.Item("Minutes") = DateDiff(DateInterval.Minute, CDate(dRow.Item("OrderCookTime")), Now)
                dRow.EndEdit()
                LookUpDataSet.vwSearchProgressList.Columns("Minutes").ReadOnly = True
            End If

            dTbl.Dispose()
            dAdapt.Dispose()

        Next

    End Sub

    ''' <summary>
    ''' Needs access right 10056. It removes the current row only if it is already marked
    ''' IsDelete="Y", so rows that still exist in the database cannot be removed here.
    ''' </summary>
    Private Sub btnDelPrgItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnDelPrgItem.Click

        If Not FuncLib.CheckUserAccess("10056") Then Exit Sub

        Dim dRow As DataRow

        If BSSearchProgressList.Count <> 0 Then
            dRow = DirectCast(BSSearchProgressList.Current, DataRowView).Row
            If dRow.Item("IsDelete").ToString = "Y" Then BSSearchProgressList.RemoveCurrent()
        End If

        ' Runs the main form's user-lock handler when CheckOnlyUserAccess passes for 10067.
        If FuncLib.CheckOnlyUserAccess("10067") Then frmMain.btnUserLock_Click(Nothing, Nothing)

    End Sub

    ''' <summary>
    ''' While bBeginRefresh is set, user interaction stops TimerRefreshSearch and arms
    ''' TimerCheckStatus, whose next tick turns the refresh back on.
    ''' </summary>
    Private Sub DGViewWaiting_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles DGViewWaiting.Scroll
        If bBeginRefresh Then
            TimerRefreshSearch.Enabled = False
            TimerCheckStatus.Enabled = True
        End If
    End Sub

    Private Sub DGViewWaiting_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DGViewWaiting.SelectionChanged
        If bBeginRefresh Then
            TimerRefreshSearch.Enabled = False
            TimerCheckStatus.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Restores automatic refreshing after a scroll or selection pause and turns itself off, so it
    ''' acts once per pause.
    ''' </summary>
    Private Sub TimerCheckStatus_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerCheckStatus.Tick
        TimerRefreshSearch.Enabled = True
        TimerCheckStatus.Enabled = False
        bBeginRefresh = True
    End Sub
    ''' <summary>
    ''' Needs access right 10054. "Minutes" sorts longest-waiting first, "CookTime" sorts by
    ''' OrderCookTime ascending, and any other text is used as the sort expression unchanged.
    ''' CheckProgressStatus then runs against the resorted view.
    ''' </summary>
    Private Sub btnPrgSort_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrgSort.Click
        Dim sSort As String

        If Not FuncLib.CheckUserAccess("10054") Then Exit Sub

        If cboPrgOrderBy.Text = "Minutes" Then
            sSort = "Minutes Desc"
        ElseIf cboPrgOrderBy.Text = "CookTime" Then
            sSort = "OrderCookTime"
        Else
            sSort = cboPrgOrderBy.Text
        End If

        BSSearchProgressList.Sort = sSort
        CheckProgressStatus()

    End Sub

    ''' <summary>
    ''' Needs access right 10057. If a filter countdown (TimerPrg) was running, polling is resumed
    ''' here, and the countdown is cancelled either way.
    ''' </summary>
    Private Sub btnPrgRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrgRefresh.Click
        Dim i, iRowCount, iCurrentRow As Integer

        If Not FuncLib.CheckUserAccess("10057") Then Exit Sub

        If TimerPrg.Enabled Then
            TimerCallProgressList.Enabled = True
            TimerChkProgressStatus.Enabled = True
        End If
        TimerPrg.Enabled = False
        btnPrgRefresh.Text = "Refresh"

        ' The LIKE '%' pattern matches any non-null TableNo, which replaces any filter the user
        ' applied.
        BSSearchProgressList.Filter = "TableNo like '%'"

        ' Position is saved by index, not by row identity, so after the reload the same index may
        ' point to a different order.
        If BSSearchProgressList.Count = 0 Then iCurrentRow = 0 Else iCurrentRow = Me.DGViewProcess.CurrentRow.Index
        DelDeletedItem()
        Me.LookUpDataSet.vwSearchProgressList.Clear()
        CallProgressList()
        CheckProgressStatus()

        BSSearchProgressList.MoveFirst()
        ' Restores the position by stepping forward from the first row. For saved index 3,
        ' iRowCount is 2 and the loop moves three times, landing on 3. For index 0, iRowCount is
        ' -1 and the loop does not run.
        iRowCount = iCurrentRow - 1

        For i = 0 To iRowCount
            BSSearchProgressList.MoveNext()
        Next
    End Sub

    ''' <summary>
    ''' Polls the database for live (non-deleted) progress items for this printer and counts the
    ''' local rows not marked IsDelete="Y". A difference means orders were added or dropped, which
    ''' triggers a full reload and re-sort. The current position is then restored the same way
    ''' btnPrgRefresh_Click does it.
    ''' </summary>
    Private Sub TimerCallProgressList_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerCallProgressList.Tick
        Dim dtbl As DataTable = New DataTable
        Dim iCurrentRow, iRow, iCount, iPrgCount As Integer
        Dim sStrSQL As String
        Dim dRow As DataRow

        If BSSearchProgressList.Count = 0 Then iCurrentRow = 0 Else iCurrentRow = Me.DGViewProcess.CurrentRow.Index
        sStrSQL = "Select a.* from vwSearchProgressList a"
        sStrSQL += " Left Outer Join AcCat b On a.Category = b.Code"

        If sPrinter <> "0" Then
            ' Single quotes in the printer name are doubled so the value stays inside the SQL
            ' literal.
            sStrSQL += " Where IsNull(Printer1,'') = '" & Replace(sPrinter, "'", "''") & "' and"
        Else
            sStrSQL += " Where "
        End If

        sStrSQL += " IsNull(IsDelete,'N')<>'Y'"
        sStrSQL += " Order By a.OrderCookTime"
        dtbl = OpenSql(sStrSQL)
        iPrgCount = 0

        For iRow = 0 To BSSearchProgressList.Count - 1
            dRow = DirectCast(BSSearchProgressList.Item(iRow), DataRowView).Row
            If dRow.Item("IsDelete").ToString <> "Y" Then iPrgCount = iPrgCount + 1
        Next

        ' For example, 5 database rows against 6 local rows with one marked "Y" gives 5 = 5, so no
        ' reload. A new order makes it 6 against 5 and forces one.
        If dtbl.Rows.Count <> iPrgCount Then
            ' Both handlers begin with a CheckUserAccess gate, so the reload happens only when
            ' those checks pass for the current user.
            btnPrgRefresh_Click(sender, e)
            btnPrgSort_Click(sender, e)
        End If

        CheckProgressStatus()

        BSSearchProgressList.MoveFirst()
        iCount = iCurrentRow - 1

        For iRow = 0 To iCount
            BSSearchProgressList.MoveNext()
        Next

    End Sub

    Private Sub DelDeletedItem()
    End Sub

    ''' <summary>
    ''' Marks the selected waiting item as both in progress and done in AcCSD, using its Minutes
    ''' value as both KitchenWaitTime and KitchenProgressTime. The line is identified by DocumentNo,
    ''' StockID and ItemNo.
    ''' </summary>
    Private Sub btnDelivered_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelivered.Click
        Dim dRow As DataRow
        Dim sSQL As String
        If BSSearchWaitList.Count = 0 Then Exit Sub
        dRow = DirectCast(BSSearchWaitList.Current, DataRowView).Row

        ' Minutes and ItemNo are concatenated unquoted as numbers; the text keys have single
        ' quotes doubled.
        sSQL = "Update AcCSD Set IsCookProgress='Y',KitchenWaitTime = " & dRow.Item("Minutes").ToString
        sSQL += " ,  IsCookDone='Y', KitchenProgressTime =" & dRow.Item("Minutes").ToString
        sSQL += " Where DocumentNo= '" & Replace(dRow.Item("DocumentNo").ToString, "'", "''") & "' "
        sSQL += "and StockID='" & Replace(dRow.Item("StockID").ToString, "'", "''") & "' and ItemNo = " & dRow.Item("ItemNo").ToString
        ExecSQL(sSQL)

        If IsPrintWait = "Y" Then

            ' A report failure is logged through CatchError and does not undo the update, so the
            ' waiting list still refreshes afterwards.
            Try
                GenerateReport("Exec pfRpKitchenWaitLstPrt" & stQuotedStr(dRow.Item("DocumentNo").ToString) & " , 1," & dRow.Item("ItemNo").ToString, "Kitchen", "KitchenWaitLst.mrt", 2, "")
            Catch ex As Exception
                CatchError(50096, "Error Generate Waiting List Report", ex.Message)
            End Try

        End If

        btnWaitRefresh_Click(Nothing, Nothing)
        If CheckOnlyUserAccess("10065") Then frmMain.btnUserLock_Click(Nothing, Nothing)

    End Sub

    ''' <summary>
    ''' Each shortcut compares ModifierKeys for equality, so a combination with extra modifiers (for
    ''' example Alt+Shift+C) does not fire. Escape closes the form.
    ''' </summary>
    Private Sub frmWaitingList_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode
            Case Keys.Escape
                btnClose_Click(sender, e)
            Case Keys.C
                If Control.ModifierKeys = Keys.Alt Then btnProcess_Click_1(sender, e)
            Case Keys.G
                If Control.ModifierKeys = Keys.Alt Then btnProcessAll_Click_1(sender, e)
            Case Keys.S
                If Control.ModifierKeys = Keys.Alt Then btnWaitSort_Click_1(sender, e)
            Case Keys.U
                If Control.ModifierKeys = Keys.Alt Then btnWaitGroup_Click_1(sender, e)
            Case Keys.D
                If Control.ModifierKeys = Keys.Alt Then btnDelivered_Click(sender, e)
            Case Keys.W
                If Control.ModifierKeys = Keys.Alt Then btnWaitRefresh_Click(sender, e)
            Case Keys.F
                If Control.ModifierKeys = Keys.Control Then btnFilterWait_Click(sender, e)
            Case Keys.O
                If Control.ModifierKeys = Keys.Alt Then btnDone_Click(sender, e)
            Case Keys.P
                If Control.ModifierKeys = Keys.Alt Then btnPrgSort_Click(sender, e)
            Case Keys.Z
                If Control.ModifierKeys = Keys.Control Then btnProgressUndo_Click(sender, e)
            Case Keys.R
                If Control.ModifierKeys = Keys.Alt Then btnPrgRefresh_Click(sender, e)
            Case Keys.T
                If Control.ModifierKeys = Keys.Control Then btnFilterProgress_Click(sender, e)
        End Select
    End Sub

    Private Sub btnUserLock_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUserLock.Click
        frmMain.btnUserLock_Click(Nothing, Nothing)
    End Sub

    ''' <summary>
    ''' Changing the waiting order reruns the search and then the status check on the new result.
    ''' </summary>
    Private Sub cboWaitOrderBy_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboWaitOrderBy.SelectedIndexChanged
        SearchWaitingList()
        CheckWaitStatus()
    End Sub

    ''' <summary>
    ''' Uses the same sort mapping as btnPrgSort_Click, but with no access check.
    ''' </summary>
    Private Sub cboPrgOrderBy_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cboPrgOrderBy.SelectedIndexChanged
        Dim sSort As String

        If cboPrgOrderBy.Text = "Minutes" Then
            sSort = "Minutes Desc"
        ElseIf cboPrgOrderBy.Text = "CookTime" Then
            sSort = "OrderCookTime"
        Else
            sSort = cboPrgOrderBy.Text
        End If

        BSSearchProgressList.Sort = sSort
        CheckProgressStatus()

    End Sub

    ''' <summary>
    ''' The combo index selects both the prompt title and the column to filter. An empty answer
    ''' cancels and leaves the filter unchanged. Index 0 clears the filter and ignores the value
    ''' entered.
    ''' </summary>
    Private Sub btnFilterWait_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFilterWait.Click
        Dim sVal As String = ""
        Dim sTitle As String = ""

        If cboFilterWait.SelectedIndex = 0 Then
            sTitle = "-"
        ElseIf cboFilterWait.SelectedIndex = 1 Then
            sTitle = "Member ID"
        ElseIf cboFilterWait.SelectedIndex = 2 Then
            sTitle = "Table No"
        ElseIf cboFilterWait.SelectedIndex = 3 Then
            sTitle = "Document No"
        ElseIf cboFilterWait.SelectedIndex = 4 Then
            sTitle = "Code"
        End If

        sVal = frmAccessRight.ExecAccessRight(sTitle, "Waiting", "N")

        If sVal = "" Then Exit Sub

        If cboFilterWait.SelectedIndex = 0 Then
            BSSearchWaitList.Filter = "TableNo like '%'"
        ElseIf cboFilterWait.SelectedIndex = 1 Then
            BSSearchWaitList.Filter = "CardID=" & stQuotedStr(sVal)
        ElseIf cboFilterWait.SelectedIndex = 2 Then
            BSSearchWaitList.Filter = "TableNo=" & stQuotedStr(sVal)
        ElseIf cboFilterWait.SelectedIndex = 3 Then
            BSSearchWaitList.Filter = "DocumentNo=" & stQuotedStr(sVal)
        ElseIf cboFilterWait.SelectedIndex = 4 Then
            BSSearchWaitList.Filter = "StockID=" & stQuotedStr(sVal)
        End If

        ' Pauses automatic refreshing and starts a 60-tick countdown. TimerWait_Tick shows 59 down
        ' to 0 and refreshes on the tick after reaching 0, which is the 61st tick.
        iWait = 60
        TimerRefreshSearch.Enabled = False
        TimerCheckStatus.Enabled = False
        TimerWait.Enabled = True

    End Sub

    ''' <summary>
    ''' Saves the filter choices to My.Settings under ItemFilterWait and ItemFilterProgress.
    ''' </summary>
    Private Sub frmWaitingList_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        My.Settings.ItemFilterWait = cboFilterWait.SelectedIndex
        My.Settings.ItemFilterProgress = cboFilterProgress.SelectedIndex
    End Sub

    ''' <summary>
    ''' Works like btnFilterWait_Click but on the progress list. It pauses TimerCallProgressList and
    ''' TimerChkProgressStatus and starts the TimerPrg countdown.
    ''' </summary>
    Private Sub btnFilterProgress_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFilterProgress.Click
        Dim sVal As String = ""
        Dim sTitle As String = ""

        If cboFilterProgress.SelectedIndex = 0 Then
            sTitle = "-"
        ElseIf cboFilterProgress.SelectedIndex = 1 Then
            sTitle = "Member ID"
        ElseIf cboFilterProgress.SelectedIndex = 2 Then
            sTitle = "Table No"
        ElseIf cboFilterProgress.SelectedIndex = 3 Then
            sTitle = "Document No"
        ElseIf cboFilterProgress.SelectedIndex = 4 Then
            sTitle = "Code"
        End If

        sVal = frmAccessRight.ExecAccessRight(sTitle, "Progress", "N")

        If sVal = "" Then Exit Sub

        If cboFilterProgress.SelectedIndex = 0 Then
            Me.BSSearchProgressList.Filter = "TableNo like '%'"
        ElseIf cboFilterProgress.SelectedIndex = 1 Then
            BSSearchProgressList.Filter = "CardID=" & stQuotedStr(sVal)
        ElseIf cboFilterProgress.SelectedIndex = 2 Then
            BSSearchProgressList.Filter = "TableNo=" & stQuotedStr(sVal)
        ElseIf cboFilterProgress.SelectedIndex = 3 Then
            BSSearchProgressList.Filter = "DocumentNo=" & stQuotedStr(sVal)
        ElseIf cboFilterProgress.SelectedIndex = 4 Then
            BSSearchProgressList.Filter = "StockID=" & stQuotedStr(sVal)
        End If

        TimerCallProgressList.Enabled = False
        TimerChkProgressStatus.Enabled = False
        iPrg = 60
        TimerPrg.Enabled = True

    End Sub

    ''' <summary>
    ''' At zero it stops itself, refreshes the waiting list, rearms the counter to 60 for the next
    ''' filter and resumes polling. Otherwise it counts down on the button caption.
    ''' </summary>
    Private Sub TimerWait_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerWait.Tick
        If iWait = 0 Then
            TimerWait.Enabled = False
            btnWaitRefresh.Text = "Refresh"
            btnWaitRefresh_Click(Nothing, Nothing)
            iWait = 60
            TimerRefreshSearch.Enabled = True
            TimerCheckStatus.Enabled = True
        Else
            iWait = iWait - 1
            btnWaitRefresh.Text = "Refresh(" & iWait.ToString & ")"
        End If

    End Sub

    ''' <summary>
    ''' TimerPrg is disabled before btnPrgRefresh_Click runs, so that handler's own timer-restoring
    ''' branch is skipped; polling is therefore resumed here. The refresh also clears the progress
    ''' filter.
    ''' </summary>
    Private Sub TimerPrg_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerPrg.Tick
        If iPrg = 0 Then
            TimerPrg.Enabled = False
            btnPrgRefresh.Text = "Refresh"
            btnPrgRefresh_Click(Nothing, Nothing)
            iPrg = 60
            TimerCallProgressList.Enabled = True
            TimerChkProgressStatus.Enabled = True
        Else
            iPrg = iPrg - 1
            btnPrgRefresh.Text = "Refresh(" & iPrg.ToString & ")"
        End If
    End Sub

    ''' <summary>
    ''' Updates the clock label on each tick.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        lblDateTime.Text = DateTime.Now.ToString()
    End Sub
End Class
