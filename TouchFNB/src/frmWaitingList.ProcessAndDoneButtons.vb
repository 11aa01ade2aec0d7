Imports System.Data.SqlClient

Partial Public Class frmWaitingList
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Sends the current waiting-list row, whole or in part, to AcWaitLstProgress. It works on
    ''' BSSearchWaitList.Current, so callers position the list first. It leaves the form-level
    ''' sSendAll set to "Y" only when the whole quantity went, and btnProcess_Click_1 reads that
    ''' afterwards to decide between removing the row and reloading.
    ''' </summary>
    Private Sub InsertIntoProgressList()
        Dim cmd As SqlCommand
        Dim SQL As String
        Dim drv As DataRowView
        Dim dr As DataRow
        Dim dtCount As DataTable
        Dim ID As Integer
        Dim dUomQty As Decimal
        Dim dNewQty As Decimal
        Dim sNewQty As String
        Dim sSplitText() As String

        If BSSearchWaitList.Count = 0 Then Exit Sub
        drv = BSSearchWaitList.Current
        dr = drv.Row

        ' This is reset on each call so a previous send's answer cannot carry over.
        sSendAll = "N"
        ' For example, with UomQty 3, if the user declines send-all and enters 2, then dNewQty is
        ' 2 and sSendAll stays "N". Entering 3 sets "Y". Entering 4 shows the message and leaves
        ' before anything is written.
        If CDec(dr("UomQty")) > 1 Then
            dUomQty = dr("UomQty")
            If FuncLib.ShowConfirmDialog("Do u want to Send All to Progress") = Windows.Forms.DialogResult.Yes Then
                dNewQty = dUomQty
                sSendAll = "Y"
            Else
                sNewQty = frmLookUpQtyPrice.ExecLookUpPrice("Quantity")
                If sNewQty <> "" Then
                    If CDec(sNewQty) > dUomQty Then
                        FuncLib.ShowWaitDialog("Enter Qty Cannot Exceed UomQty.", True)
                        Exit Sub
                    ElseIf CDec(sNewQty) = dUomQty Then
                        sSendAll = "Y"
                    End If
                    ' The text from the lookup is converted to Decimal by assignment.
                    dNewQty = sNewQty
                Else
                    ' An empty entry sends a single unit.
                    dNewQty = 1
                End If
            End If
        ElseIf CDec(dr("UomQty")) > 0 Then
            dNewQty = CDec(dr("UomQty"))
            sSendAll = "Y"
        End If

        ' Only a full send sets IsCookProgress and the wait minutes on the AcCSD line. A partial
        ' send leaves that flag as it was.
        If sSendAll = "Y" Then
            SQL = "Update AcCSD Set IsCookProgress='Y',KitchenWaitTime = " & dr("Minutes").ToString
            SQL = SQL & " Where DocumentNo= @DocumentNo "
            SQL = SQL & "and StockID=@StockID and ItemNo = " & dr("ItemNo").ToString
            cmd = New SqlCommand(SQL, frmLogin.conn)
            cmd.Parameters.AddWithValue("@DocumentNo", dr("DocumentNo").ToString)
            cmd.Parameters.AddWithValue("@StockID", dr("StockID").ToString)
            ' The shared connection is opened only if closed and is closed again right after.
            If frmLogin.conn.State = ConnectionState.Closed Then frmLogin.conn.Open()
            cmd.ExecuteNonQuery()
            frmLogin.conn.Close()
        End If

        ' The progress user and time are stamped on every send that passes the quantity check,
        ' partial or full.
        SQL = "Update AcCSD Set ItemProgressBy=" & stQuotedStr(frmLogin.sCashier) & ", ItemProgressDate=(Select GetDate())"
        SQL = SQL & " Where DocumentNo= " & FuncLib.stQuotedStr(dr("DocumentNo").ToString) & " "
        SQL = SQL & "and StockID=" & FuncLib.stQuotedStr(dr("StockID").ToString) & " and ItemNo = " & dr("ItemNo").ToString
        Call ExecSQL(SQL)

        ' RunSameItemID numbers the separate sends of one line as the highest existing value plus
        ' one. With earlier sends 1 and 2 the next is 3, and with none IsNull gives 0, so the
        ' first is 1.
        sSplitText = {"Select IsNull(Max(RunSameItemID),0) As MaxID From AcWaitLstProgress Where DocumentNo=", _
                      FuncLib.stQuotedStr(dr("DocumentNo").ToString), " And StockID=", FuncLib.stQuotedStr(dr("StockID").ToString), _
                      " And Uom=", FuncLib.stQuotedStr(dr("Uom").ToString), " And ItemNo =", dr("ItemNo").ToString}
        dtCount = FuncLib.OpenSql(String.Concat(sSplitText))
        If dtCount.Rows.Count = 0 Then
            ID = 1
        Else
            ID = CInt(dtCount.Rows(0)("MaxID")) + 1
        End If

        ' Minutes starts at 0 and OrderCookTime is set to now. CalProgressTimeStatus later
        ' recomputes Minutes from OrderCookTime, while WaitMinutes keeps the minutes already
        ' waited.
        SQL = "Insert Into AcWaitLstProgress(Terminal,GroupType,ItemNo,StockID,Description,UomQty,Uom,DocumentNo,TimeOrder,WaitMinutes" & _
                ",IsCookProgress,OrderCookTime,TableNo,Category,Minutes,RunSameItemID) " & _
                "VALUES(@Terminal,@GroupType,@ItemNo,@StockID,@Description,@UomQty,@Uom,@DocumentNo,@TimeOrder,@WaitMinutes" & _
                 ",@IsCookProgress,@OrderCookTime,@TableNo,@Category,@Minutes,@RunSameItemID)"

        cmd = New SqlCommand(SQL, frmLogin.conn)
        cmd.Parameters.Add(New SqlParameter("@Terminal", SqlDbType.VarChar, 10))
        cmd.Parameters("@Terminal").Value = sTerminal
        cmd.Parameters.Add(New SqlParameter("@GroupType", SqlDbType.VarChar, 20))
        cmd.Parameters("@GroupType").Value = ""
        cmd.Parameters.Add(New SqlParameter("@ItemNo", SqlDbType.Int, 20))
        cmd.Parameters("@ItemNo").Value = dr("ItemNo").ToString
        cmd.Parameters.Add(New SqlParameter("@StockID", SqlDbType.VarChar, 20))
        cmd.Parameters("@StockID").Value = dr("StockID").ToString
        cmd.Parameters.Add(New SqlParameter("@Description", SqlDbType.VarChar, 100))
        cmd.Parameters("@Description").Value = dr("Description").ToString
        cmd.Parameters.Add(New SqlParameter("@UomQty", SqlDbType.Decimal, 5))
        ' This is the quantity sent in this step, not the line's full UomQty.
        cmd.Parameters("@UomQty").Value = dNewQty
        cmd.Parameters.Add(New SqlParameter("@Uom", SqlDbType.VarChar, 5))
        cmd.Parameters("@Uom").Value = dr("Uom").ToString
        cmd.Parameters.Add(New SqlParameter("@DocumentNo", SqlDbType.VarChar, 20))
        cmd.Parameters("@DocumentNo").Value = dr("DocumentNo").ToString
        cmd.Parameters.Add(New SqlParameter("@TimeOrder", SqlDbType.DateTime, 4))
        cmd.Parameters("@TimeOrder").Value = CDate(dr("TimeOrder"))
        cmd.Parameters.Add(New SqlParameter("@WaitMinutes", SqlDbType.Int, 8))
        cmd.Parameters("@WaitMinutes").Value = CInt(dr("Minutes"))
        cmd.Parameters.Add(New SqlParameter("@IsCookProgress", SqlDbType.VarChar, 1))
        cmd.Parameters("@IsCookProgress").Value = "Y"
        cmd.Parameters.Add(New SqlParameter("@OrderCookTime", SqlDbType.DateTime, 4))
        cmd.Parameters("@OrderCookTime").Value = Date.Now
        cmd.Parameters.Add(New SqlParameter("@TableNo", SqlDbType.VarChar, 20))
        cmd.Parameters("@TableNo").Value = dr("TableNo").ToString
        cmd.Parameters.Add(New SqlParameter("@Category", SqlDbType.VarChar, 10))
        cmd.Parameters("@Category").Value = dr("Category").ToString
        cmd.Parameters.Add(New SqlParameter("@Minutes", SqlDbType.Int, 20))
        cmd.Parameters("@Minutes").Value = 0
        cmd.Parameters.Add(New SqlParameter("@RunSameItemID", SqlDbType.Int, 20))
        cmd.Parameters("@RunSameItemID").Value = ID

        If frmLogin.conn.State = ConnectionState.Closed Then frmLogin.conn.Open()
        cmd.ExecuteNonQuery()
        frmLogin.conn.Close()

        ' A print failure is only logged, and the progress row inserted above stays.
        If IsPrintWait = "Y" Then
            Try
                GenerateReport("Exec pfRpKitchenWaitLstPrt" & FuncLib.stQuotedStr(dr("DocumentNo").ToString) & " , 1," & _
                           dr("ItemNo").ToString & "," & dNewQty.ToString, "Kitchen", "KitchenWaitLst.mrt", 2, "")
            Catch ex As Exception
                FuncLib.CatchError(50096, "Error Generate Waiting List Report", ex.Message)
            End Try
        End If
    End Sub
    ''' <summary>
    ''' This reloads the progress list and then reapplies its status display, in that order.
    ''' </summary>
    Private Sub RefreshProgressList()
        CallProgressList()
        CheckProgressStatus()
    End Sub
    ''' <summary>
    ''' Marks the current progress row as done. If the local waiting list has no row left for the
    ''' same document, stock, Uom and item, the AcCSD line is marked done and all of its progress
    ''' rows are deleted. Otherwise only this RunSameItemID row is flagged IsDone.
    ''' </summary>
    Private Sub btnDone_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDone.Click
        Dim drv As DataRowView
        Dim dr As DataRow
        Dim cmd, cmd1 As SqlCommand
        Dim Sql As String
        Dim drFound() As DataRow
        Dim dUomQty As Decimal

        If CheckUserAccess("10053") = False Then Exit Sub

        If BSSearchProgressList.Count > 0 Then
            Sql = ""
            drv = BSSearchProgressList.Current
            dr = drv.Row
            ' The quantity is captured here because the row is removed from the list before the
            ' method ends, and the print call needs it.
            dUomQty = dr("UomQty")
            ' This checks the locally loaded waiting list, so the result is only as current as its
            ' last load.
            drFound = LookUpDataSet.vwSearchWaitList.Select("DocumentNo=" & FuncLib.stQuotedStr(dr("DocumentNo").ToString) & _
                                   " And StockID=" & FuncLib.stQuotedStr(dr("StockID").ToString) & " And Uom=" & FuncLib.stQuotedStr(dr("Uom").ToString) & " And ItemNo =" & dr("ItemNo").ToString)

            If drFound.Length = 0 Then
                ' The progress minutes come from the progress row being completed.
                Sql = "Update AcCSD Set IsCookDone='Y', KitchenProgressTime =" & CInt(dr("Minutes")).ToString
                Sql = Sql & ",ItemDoneBy=" & stQuotedStr(frmLogin.sCashier) & ", ItemDoneDate=(Select GetDate()) "
                Sql = Sql & " Where DocumentNo= @DocumentNo "
                Sql = Sql & " and StockID=@StockID and ItemNo = " & dr("ItemNo").ToString
                cmd1 = New SqlCommand(Sql, frmLogin.conn)
                cmd1.Parameters.AddWithValue("@DocumentNo", dr("DocumentNo").ToString)
                cmd1.Parameters.AddWithValue("@StockID", dr("StockID").ToString)

                Sql = "Delete From AcWaitLstProgress "
                Sql = Sql & "Where DocumentNo= @DocumentNo "
                Sql = Sql & "and StockID=@StockID and ItemNo = " & dr("ItemNo").ToString
                cmd = New SqlCommand(Sql, frmLogin.conn)
                cmd.Parameters.AddWithValue("@DocumentNo", dr("DocumentNo").ToString)
                cmd.Parameters.AddWithValue("@StockID", dr("StockID").ToString)

                ' The AcCSD update runs before the delete, and both commands share one open
                ' connection.
                If frmLogin.conn.State = ConnectionState.Closed Then frmLogin.conn.Open()
                cmd1.ExecuteNonQuery()
                cmd.ExecuteNonQuery()
                frmLogin.conn.Close()
            Else
                Sql = "Update AcWaitLstProgress Set IsDone='Y'"
                Sql = Sql & " Where DocumentNo= @DocumentNo "
                Sql = Sql & " and StockID=@StockID and ItemNo = " & dr("ItemNo").ToString
                Sql = Sql & " and RunSameItemID = " & dr("RunSameItemID").ToString
                cmd1 = New SqlCommand(Sql, frmLogin.conn)
                cmd1.Parameters.AddWithValue("@DocumentNo", dr("DocumentNo").ToString)
                cmd1.Parameters.AddWithValue("@StockID", dr("StockID").ToString)
                If frmLogin.conn.State = ConnectionState.Closed Then frmLogin.conn.Open()
                cmd1.ExecuteNonQuery()
                frmLogin.conn.Close()
            End If

            If IsPrintPrg = "Y" Then
                Try
                    GenerateReport("Exec pfRpKitchenWaitLstPrt" & FuncLib.stQuotedStr(dr("DocumentNo").ToString) & " , 1," & _
                                   dr("ItemNo").ToString & "," & dUomQty.ToString, "Kitchen", "KitchenPrgLst.mrt", 2, "")
                Catch ex As Exception
                    FuncLib.CatchError(50096, "Error Generate Waiting List Report", ex.Message)
                End Try
            End If

            ' The row is removed locally in both branches without reloading from the server.
            BSSearchProgressList.RemoveCurrent()
        End If

        ' This lock check runs even when the progress list was empty.
        If FuncLib.CheckOnlyUserAccess("10066") = True Then frmMain.btnUserLock_Click(Nothing, Nothing)
    End Sub

    ''' <summary>
    ''' This applies the same pause as scrolling: search refresh stops, and TimerCheckStatus turns
    ''' it back on at its next tick.
    ''' </summary>
    Private Sub DGViewWaiting_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        TimerRefreshSearch.Enabled = False
        TimerCheckStatus.Enabled = True
    End Sub

    ''' <summary>
    ''' This ends any filter countdown and clears the filter. It then reloads the waiting list and
    ''' restores the previous row by index.
    ''' </summary>
    Private Sub btnWaitRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnWaitRefresh.Click
        Dim xRec As Integer
        Dim curRec As Integer

        If CheckUserAccess("10052") = False Then Exit Sub

        TimerRefreshSearch.Enabled = True
        TimerWait.Enabled = False
        btnWaitRefresh.Text = "Refresh"
        ' This filter matches every row with a non-null TableNo, which removes any user filter.
        BSSearchWaitList.Filter = "TableNo like '%'"
        If BSSearchWaitList.Count = 0 Then
            curRec = 0
        Else
            ' An empty grid has no current row, so the index is read only when the list has rows.
            curRec = DGViewWaiting.CurrentRow.Index
        End If
        SearchWaitingList()
        CheckWaitStatus()

        ' The position is restored by index. For index 4, MoveFirst is followed by four MoveNext
        ' calls, so if rows above were added or dropped the selected item moves.
        BSSearchWaitList.MoveFirst()
        For xRec = 0 To curRec - 1
            BSSearchWaitList.MoveNext()
        Next
    End Sub

    ''' <summary>
    ''' This widens the filter to any StockID and reloads the waiting list.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        BSSearchWaitList.Filter = "StockID like '%'"
        SearchWaitingList()
    End Sub

    ''' <summary>
    ''' Reverses a send. The AcCSD line gets both cook flags reset to "N" and an undo stamp. Only
    ''' the progress row with this RunSameItemID is deleted, and only when its Terminal matches
    ''' sTerminal.
    ''' </summary>
    Private Sub btnProgressUndo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnProgressUndo.Click
        Dim cmd2, cmd As SqlCommand
        Dim Sql As String
        Dim dr As DataRow
        Dim drv As DataRowView
        Dim HDFound(), HDFound1() As DataRow

        If CheckUserAccess("10055") = False Then Exit Sub
        If BSSearchProgressList.Count > 0 Then
            drv = BSSearchProgressList.Current
            dr = drv.Row
            Sql = "Update AcCSD Set IsCookDone='N',IsCookProgress='N',"
            Sql = Sql & "ItemUndoBy=" & stQuotedStr(frmLogin.sCashier) & ", ItemUndoDate=(Select GetDate()) "
            Sql = Sql & " Where DocumentNo= @DocumentNo "
            Sql = Sql & "and StockID=@StockID and ItemNo = " & dr("ItemNo").ToString
            cmd2 = New SqlCommand(Sql, frmLogin.conn)
            cmd2.Parameters.AddWithValue("@DocumentNo", dr("DocumentNo").ToString)
            cmd2.Parameters.AddWithValue("@StockID", dr("StockID").ToString)

            HDFound = LookUpDataSet.vwSearchWaitList.Select("DocumentNo=" & FuncLib.stQuotedStr(dr("DocumentNo").ToString) & _
                                                             " And StockID=" & FuncLib.stQuotedStr(dr("StockID").ToString) & _
                                                             " And Uom=" & FuncLib.stQuotedStr(dr("Uom").ToString) & " And ItemNo =" & _
                                                             dr("ItemNo").ToString)
            HDFound1 = LookUpDataSet.vwSearchProgressList.Select("DocumentNo=" & FuncLib.stQuotedStr(dr("DocumentNo").ToString) & _
                                                             " And StockID=" & FuncLib.stQuotedStr(dr("StockID").ToString) & _
                                                             " And Uom=" & FuncLib.stQuotedStr(dr("Uom").ToString) & " And ItemNo =" & _
                                                             dr("ItemNo").ToString)
            Sql = "Delete From AcWaitLstProgress Where Terminal = @Terminal "
            Sql = Sql & "and DocumentNo= @DocumentNo "
            Sql = Sql & "and StockID=@StockID and ItemNo = " & dr("ItemNo").ToString
            Sql = Sql & " and RunSameItemID = " & dr("RunSameItemID").ToString
            cmd = New SqlCommand(Sql, frmLogin.conn)
            cmd.Parameters.AddWithValue("@Terminal", sTerminal)
            cmd.Parameters.AddWithValue("@DocumentNo", dr("DocumentNo").ToString)
            cmd.Parameters.AddWithValue("@StockID", dr("StockID").ToString)
            If frmLogin.conn.State = ConnectionState.Closed Then frmLogin.conn.Open()

            ' The AcCSD reset runs before the delete on the same open connection.
            cmd2.ExecuteNonQuery()
            cmd.ExecuteNonQuery()
            frmLogin.conn.Close()
            ' The progress row is dropped locally, and the waiting list is reloaded so it reflects
            ' the reset flags.
            BSSearchProgressList.RemoveCurrent()
            SearchWaitingList()
            CheckWaitStatus()
        End If

        ' Unlike the other buttons, this one shows frmUserLock directly instead of going through
        ' frmMain.btnUserLock_Click.
        If FuncLib.CheckOnlyUserAccess("10068") = True Then frmUserLock.ShowDialog()

    End Sub

    Private Sub btnProcess_Click_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnProcess.Click
        If CheckUserAccess("10048") = False Then Exit Sub

        If BSSearchWaitList.Count = 0 Then
            Exit Sub
        Else
            ' Both timers are stopped because InsertIntoProgressList can open modal dialogs. Those
            ' dialogs run a message loop in which a timer tick could reload the list while the row
            ' is being sent.
            TimerRefreshSearch.Enabled = False
            TimerCheckStatus.Enabled = False
            Call InsertIntoProgressList()
            TimerRefreshSearch.Enabled = True
            TimerCheckStatus.Enabled = True
            ' A full send drops the row locally. A partial send reloads the list so the changed
            ' row is read again.
            If sSendAll = "Y" Then
                BSSearchWaitList.RemoveCurrent()
            Else
                btnWaitRefresh_Click(Nothing, Nothing)
            End If
            ' The progress table is emptied before the reload so it is rebuilt from the server.
            LookUpDataSet.vwSearchProgressList.Clear()
            Call RefreshProgressList()
        End If

        If FuncLib.CheckOnlyUserAccess("10064") = True Then frmMain.btnUserLock_Click(Nothing, Nothing)
    End Sub

    ''' <summary>
    ''' When grouping is off this acts as a single Process. When it is on, every waiting row with
    ''' the current row's StockID is sent in turn, and each one may prompt for its own quantity.
    ''' </summary>
    Private Sub btnProcessAll_Click_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnProcessAll.Click
        If CheckUserAccess("10049") = False Then Exit Sub

        Dim xRec As Integer
        Dim dr As DataRow
        If BSSearchWaitList.Count = 0 Then
            Exit Sub
        Else
            dr = CType(BSSearchWaitList.Current, DataRowView).Row
            Dim StockCode As String = dr("StockID").ToString
            If IsWaitLstGroup = "N" Then
                btnProcess_Click_1(sender, e)
                Exit Sub
            Else
                ' After this filter only rows of that stock remain, so the StockID check in the
                ' loop matches each of them.
                BSSearchWaitList.Filter = "StockID = '" & StockCode & "'"
                BSSearchWaitList.MoveFirst()
                ' InsertIntoProgressList reads BSSearchWaitList.Current, so the MoveNext after
                ' each send keeps Current in step with xRec. For three rows of one stock, items 0,
                ' 1 and 2 are sent in order.
                For xRec = 0 To BSSearchWaitList.Count - 1
                    dr = CType(BSSearchWaitList(xRec), DataRowView).Row
                    If dr("StockID").ToString = StockCode Then
                        InsertIntoProgressList()
                        BSSearchWaitList.MoveNext()
                    End If
                Next
                ' The full filter is restored and the list is reloaded, so the sent rows are read
                ' again from the server.
                BSSearchWaitList.Filter = "StockID like '%'"
                SearchWaitingList()
                CheckWaitStatus()
            End If

            RefreshProgressList()

        End If

        If FuncLib.CheckOnlyUserAccess("10064") = True Then frmMain.btnUserLock_Click(Nothing, Nothing)
    End Sub

    ''' <summary>
    ''' Reloads the waiting list from the server in the chosen order. With SortType "Y", rows of the
    ''' current row's stock come first and are highlighted yellow, followed by the rest. A printer
    ''' value of "0" drops the printer condition.
    ''' </summary>
    Private Sub btnWaitSort_Click_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnWaitSort.Click
        If CheckUserAccess("10050") = False Then Exit Sub
        If BSSearchWaitList.Count = 0 Then Exit Sub

        Dim i, IndexRow As Integer
        Dim dr As DataRow
        Dim OrderByWaitList As String
        Dim sStockID As String
        Dim da As SqlDataAdapter
        Dim ds As DataSet
        Dim sSQL As String

        TimerRefreshSearch.Enabled = False
        IndexRow = DGViewWaiting.CurrentRow.Index
        ' The stock is read through the grid's current index, which assumes the grid and the
        ' binding source are in the same order.
        dr = CType(BSSearchWaitList.Item(IndexRow), DataRowView).Row
        sStockID = dr("StockID").ToString

        ' The table is cleared first so the fills below rebuild it instead of adding to the old
        ' rows.
        LookUpDataSet.vwSearchWaitList.Clear()

        ' Minutes sorts longest first, and any other entry is used as the ORDER BY text as it
        ' stands.
        If cboWaitOrderBy.SelectedItem = "Minutes" Then
            OrderByWaitList = "Minutes Desc"
        Else
            OrderByWaitList = cboWaitOrderBy.SelectedItem
        End If

        If SortType = "Y" Then
            ds = New DataSet
            sSQL = "Select a.* from vwsearchWaitList a"
            sSQL = sSQL & " Left Outer Join (Select Code,Printer1 From AcCat) b On a.Category = b.Code"
            If sPrinter <> "0" Then
                sSQL = sSQL & " Where IsNull(Printer1,'') = @Printer and "
            Else
                sSQL = sSQL & " Where "
            End If
            sSQL = sSQL & " StockID=@StockID Order By " & OrderByWaitList
            da = New SqlDataAdapter(sSQL, frmLogin.ConnectionString)
            da.SelectCommand.Parameters.AddWithValue("@Printer", sPrinter)
            da.SelectCommand.Parameters.AddWithValue("@StockID", sStockID)
            ' The second Fill below adds to this same table, so the current stock's rows stay
            ' ahead of all others.
            da.Fill(Me.LookUpDataSet.vwSearchWaitList)

            sSQL = "Select a.* from vwsearchWaitList a"
            sSQL = sSQL & " Left Outer Join (Select Code,Printer1 From AcCat) b On a.Category = b.Code"
            If sPrinter <> "0" Then
                sSQL = sSQL & " Where IsNull(Printer1,'') = @Printer and "
            Else
                sSQL = sSQL & " Where "
            End If
            sSQL = sSQL & " StockID<>@StockID Order By " & OrderByWaitList
            da = New SqlDataAdapter(sSQL, frmLogin.ConnectionString)
            da.SelectCommand.Parameters.AddWithValue("@Printer", sPrinter)
            da.SelectCommand.Parameters.AddWithValue("@StockID", sStockID)
            da.Fill(Me.LookUpDataSet.vwSearchWaitList)

            ' Status colours are applied before the yellow highlight, so the highlight is not
            ' replaced.
            CheckWaitStatus()
            BSSearchWaitList.MoveFirst()
            For i = 0 To BSSearchWaitList.Count - 1
                dr = CType(BSSearchWaitList.Item(i), DataRowView).Row
                If dr("StockID").ToString = sStockID Then
                    ' Grid row i is taken to match binding-source item i.
                    changeWaitListRowColor(DGViewWaiting.Rows(i), Color.Yellow)
                End If
            Next
        Else
            ds = New DataSet
            sSQL = "Select a.* from vwsearchWaitList a"
            sSQL = sSQL & " Left Outer Join (Select Code,Printer1 From AcCat) b On a.Category = b.Code"
            If sPrinter <> "0" Then
                sSQL = sSQL & " Where IsNull(Printer1,'') = @Printer"
            End If
            sSQL = sSQL & " Order By " & OrderByWaitList

            da = New SqlDataAdapter(sSQL, frmLogin.ConnectionString)
            da.SelectCommand.Parameters.AddWithValue("@Printer", sPrinter)
            da.Fill(Me.LookUpDataSet.vwSearchWaitList)
            CheckWaitStatus()
        End If
        TimerRefreshSearch.Enabled = True

    End Sub

    ''' <summary>
    ''' Turns grouping on, which btnProcessAll_Click_1 checks through IsWaitLstGroup. It then totals
    ''' and highlights the rows that share the current row's stock.
    ''' </summary>
    Private Sub btnWaitGroup_Click_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnWaitGroup.Click
        Dim i, IndexRow As Integer
        Dim dr As DataRow
        Dim sStockID As String

        If CheckUserAccess("10051") = False Then Exit Sub

        If BSSearchWaitList.Count = 0 Then Exit Sub

        IsWaitLstGroup = "Y"
        TimerRefreshSearch.Enabled = False
        IndexRow = DGViewWaiting.CurrentRow.Index
        dr = CType(BSSearchWaitList.Item(IndexRow), DataRowView).Row
        sStockID = dr("StockID").ToString
        ' Status colours come first so the yellow highlight below is the one left showing.
        CheckWaitStatus()

        ' The total is reset before the loop adds to it.
        iStkTotalSelect = Nothing

        BSSearchWaitList.MoveFirst()
        For i = 0 To BSSearchWaitList.Count - 1
            dr = CType(BSSearchWaitList.Item(i), DataRowView).Row
            If dr("StockID").ToString = sStockID Then
                ' For example, rows of one stock with UomQty 2, 1 and 3 give a total of 6.
                iStkTotalSelect = iStkTotalSelect + CDec(dr("UomQty"))
                changeWaitListRowColor(DGViewWaiting.Rows(i), Color.Yellow)
            End If
        Next

        ' The loop moved the position, so the row the user had selected is restored here.
        BSSearchWaitList.Position = IndexRow
        lblTotalStock.Text = "Total : " & iStkTotalSelect.ToString
        TimerRefreshSearch.Enabled = True

    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub btnWaitUp_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnWaitUp.Click
        BSSearchWaitList.MovePrevious()
    End Sub

    Private Sub btnWaitDown_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnWaitDown.Click
        BSSearchWaitList.MoveNext()
    End Sub

    Private Sub btnPrgDown_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrgDown.Click
        BSSearchProgressList.MoveNext()
    End Sub

    Private Sub btnPrgUp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrgUp.Click
        BSSearchProgressList.MovePrevious()
    End Sub

    ''' <summary>
    ''' The progress check runs on every tenth tick, and only when the list has rows. Ticks 1 to 9
    ''' do nothing, and tick 10 resets the counter and runs CalProgressTimeStatus.
    ''' </summary>
    Private Sub TimerChkProgressStatus_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerChkProgressStatus.Tick
        iChkPrgTime = iChkPrgTime + 1
        iChkPrgOverTime = iChkPrgOverTime + 1
        If iChkPrgTime = 10 Then
            iChkPrgTime = 0
            If BSSearchProgressList.Count = 0 Then Exit Sub
            CalProgressTimeStatus()
        End If

        ' This second counter wraps at 15 and has no other effect in this method.
        If iChkPrgOverTime = 15 Then
            iChkPrgOverTime = 0
        End If
    End Sub
End Class
