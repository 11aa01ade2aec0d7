' Lists time-attendance records that are still open (no swipe-out and no forced clock-out), then
' lets the user force clock-out chosen records. Query results fill temTable, which is shown in
' dgSearch. Rows move between temTable and currTable, which is shown in dgClockOutList, singly or
' all at once. btnClockOut then stamps every record in currTable as forced out. A single-row move
' uses the position stored by the last mouse click on the source grid, so a click must come before
' btnTo or btnBack.
Imports SmartAccLibrary

Public Class frmTimeAttendanceList
    Public bmSearch As BindingManagerBase

    ' Default datatable for add
    Dim currTable As New DataTable
    ''' <summary>
    ''' Holds the open records shown in dgSearch; each query replaces it with a new table.
    ''' </summary>
    Dim temTable As New DataTable
    ''' <summary>
    ''' Row positions in temTable and currTable, set only by mouse clicks on each grid and reset to
    ''' 0 after a single move.
    ''' </summary>
    Dim index, backIndex As Integer
    Dim row As DataRow
    Dim column As DataColumn


    Private Sub frmTimeAttendanceList_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Aliased result columns line up by name with the columns added to currTable below, so
        ' ImportRow can copy rows across and btnClockOut can read "Name".
        Dim SQLstr As String = "SELECT Code AS NAME, SwapTimeIn AS SWIPEIN, SwapType AS SWIPETYPE, SwapTimeOut AS SWIPEOUT, LastSwapDate AS LASTSWIPE " & _
                                " FROM AcTimeAttend " & _
                                " WHERE (SwapTimeOut Is NULL) AND FORCEOUTBY IS NULL AND FORCEOUTDATE IS NULL"
        ' add column
        column = New DataColumn
        column.DataType = System.Type.GetType("System.String")
        column.ColumnName = "Name"
        currTable.Columns.Add(column)

        column = New DataColumn
        column.DataType = System.Type.GetType("System.String")
        column.ColumnName = "SwipeIn"
        currTable.Columns.Add(column)

        column = New DataColumn
        column.DataType = System.Type.GetType("System.String")
        column.ColumnName = "SwipeType"
        currTable.Columns.Add(column)

        column = New DataColumn
        column.DataType = System.Type.GetType("System.String")
        column.ColumnName = "SWIPEOUT"
        currTable.Columns.Add(column)

        column = New DataColumn
        column.DataType = System.Type.GetType("System.String")
        column.ColumnName = "LASTSWIPE"
        currTable.Columns.Add(column)

        temTable = ExecuteSQLCommand(SQLstr)
        dgSearch.DataSource = temTable
        ' btnClockOut stays hidden unless this access check returns true, so only permitted users
        ' can force clock-outs.
        If CheckOnlyUserAccess("10192") Then
            btnClockOut.Visible = True
        End If
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub txtValue_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtValue.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Enter with text runs a filtered search and then clears the box; Enter on an empty
            ' box reloads the full list.
            If txtValue.Text <> "" Then
                btnSearch_Click(sender, e)
                txtValue.Text = ""
            Else
                btnRefresh_Click(sender, e)
            End If
        End If
    End Sub

    Private Sub btnSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearch.Click
        Dim SQLstr As String
        Dim orderBy As String

        ' Only the sort order depends on this choice, and any other text sorts by Code; the filter
        ' below always matches Code, e.g. "AN" finds any code containing "AN".
        Select Case cboSearchBy.Text
            Case "Swipe Time"
                orderBy = "SwapTimeIn"
            Case Else
                orderBy = "Code"
        End Select

        SQLstr = "SELECT Code AS NAME, SwapTimeIn AS SWIPEIN, SwapType AS SWIPETYPE, SwapTimeOut AS SWIPEOUT, LastSwapDate AS LASTSWIPE " & _
                 " FROM AcTimeAttend " & _
                 " WHERE (SwapTimeOut Is NULL) AND FORCEOUTBY IS NULL AND FORCEOUTDATE IS NULL AND CODE LIKE '%'+ " & stQuotedStr(txtValue.Text) & "+'%'" & _
                 " ORDER BY " & orderBy

        ' Unlike btnRefresh, this does not drop names already in currTable, so a record already
        ' moved can also appear in dgSearch.
        temTable = ExecuteSQLCommand(SQLstr)

        dgSearch.DataBindings.Clear()
        dgSearch.DataSource = temTable
    End Sub

    Private Sub frmPreviewReport_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        txtValue.Focus()
    End Sub

    Private Sub btnKeyboard_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnKeyboard.Click
        ShowKeyboard("Cash Count", False)
    End Sub

    Private Sub btnRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRefresh.Click
        ' Clearing both inputs here means a later F10 or Enter search starts unfiltered and sorted
        ' by Code.
        txtValue.Text = String.Empty
        cboSearchBy.Text = String.Empty
        Dim SQLstr As String = "SELECT Code AS NAME, SwapTimeIn AS SWIPEIN, SwapType AS SWIPETYPE, SwapTimeOut AS SWIPEOUT, LastSwapDate AS LASTSWIPE" & _
                                "  FROM AcTimeAttend " & _
                                " WHERE (SwapTimeOut Is NULL) AND FORCEOUTBY IS NULL AND FORCEOUTDATE IS NULL"
        temTable = ExecuteSQLCommand(SQLstr)
        ' Walks backwards so RemoveAt(i) never shifts rows not yet checked, e.g. with 3 rows,
        ' removing row 2 leaves rows 0 and 1 in place.
        For i As Integer = temTable.Rows.Count - 1 To 0 Step -1
            For Each moved As DataRow In currTable.Rows
                If moved.Item("Name").ToString() = temTable.Rows(i).Item("NAME").ToString() Then
                    temTable.Rows.RemoveAt(i)
                    ' A name matched once in currTable removes the row, and the inner loop stops
                    ' because row i no longer exists.
                    Exit For
                End If
            Next
        Next

        dgSearch.DataBindings.Clear()
        dgClockOutList.DataBindings.Clear()
        dgSearch.DataSource = temTable
    End Sub

    Private Sub frmTimeAttendanceList_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode
            Case Keys.B
                If Control.ModifierKeys = Keys.Control Then btnKeyboard_Click(sender, e)
            Case Keys.F5
                btnRefresh_Click(sender, e)
            Case Keys.Escape
                btnClose_Click(sender, e)
            Case Keys.F10
                btnSearch_Click(sender, e)
        End Select
    End Sub

    Private Sub dgSearch_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgSearch.CellDoubleClick
        ' Opens the attendance form modally and closes this list only after that dialog returns.
        frmTimeAttendance.ShowDialog()
        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub dgSearch_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles dgSearch.MouseClick
        If dgSearch.SelectedRows.Count > 0 Then
            ' Maps the selected grid row back to its DataRow, so the stored index refers to
            ' temTable rather than to the grid's display order.
            index = temTable.Rows.IndexOf(CType(dgSearch.SelectedRows(0).DataBoundItem, DataRowView).Row)
        End If
    End Sub

    Private Sub btnTo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTo.Click
        Try
            Dim row As DataRow

            ' The row is copied into currTable before RemoveAt, because removing it first would
            ' detach it from temTable. A bad index throws, and the empty Catch ends the move with
            ' no message.
            row = temTable.Rows(index)
            currTable.ImportRow(row)
            dgClockOutList.DataBindings.Clear()
            dgClockOutList.DataSource = currTable
            temTable.Rows.RemoveAt(index)
            dgSearch.DataBindings.Clear()
            dgSearch.DataSource = temTable
            ' Resetting to 0 means a second press without a new click moves the first row of
            ' temTable.
            index = 0
        Catch err As Exception

        End Try


    End Sub

    Private Sub dgClockOutList_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles dgClockOutList.MouseClick
        If dgClockOutList.SelectedRows.Count > 0 Then
            backIndex = currTable.Rows.IndexOf(CType(dgClockOutList.SelectedRows(0).DataBoundItem, DataRowView).Row)
        End If
    End Sub

    Private Sub btnBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBack.Click
        Try
            Dim row As DataRow

            ' Mirrors btnTo in the other direction, using the position from the last
            ' dgClockOutList click.
            row = currTable.Rows(backIndex)
            temTable.ImportRow(row)
            currTable.Rows.RemoveAt(backIndex)
            dgClockOutList.DataSource = currTable
            dgSearch.DataSource = temTable

            dgSearch.Refresh()
            dgClockOutList.Refresh()
            backIndex = 0
        Catch err As Exception

        End Try
    End Sub

    Private Sub btnToAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnToAll.Click
        Try
            ' Nothing happens when the search grid is empty.
            If dgSearch.Rows.Count = 0 Then Return
            dgSearch.DataBindings.Clear()
            dgClockOutList.DataBindings.Clear()

            ' currTable is emptied first, so afterwards it holds exactly the rows temTable had,
            ' and earlier moved rows are dropped from both tables.
            currTable.Clear()
            For i As Integer = 0 To temTable.Rows.Count - 1
                currTable.ImportRow(temTable.Rows(i))
            Next
            temTable.Clear()
            dgSearch.DataSource = temTable
            dgClockOutList.DataSource = currTable

            dgSearch.Refresh()
            dgClockOutList.Refresh()
        Catch err As Exception

        End Try
    End Sub

    Private Sub btnBackAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBackAll.Click
        Try
            If dgClockOutList.Rows.Count = 0 Then Return
            dgSearch.DataBindings.Clear()
            dgClockOutList.DataBindings.Clear()
            ' Appends every chosen row to temTable and keeps its current rows, then empties
            ' currTable.
            For i As Integer = 0 To currTable.Rows.Count - 1
                temTable.ImportRow(currTable.Rows(i))
            Next

            currTable.Clear()
            dgSearch.DataSource = temTable
            dgClockOutList.DataSource = currTable
            dgSearch.Refresh()
            dgClockOutList.Refresh()
        Catch err As Exception

        End Try
    End Sub

    Private Sub btnClockOut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClockOut.Click
        Dim msgResult As DialogResult
        ' The logged-in cashier is recorded as the person who forced each clock-out.
        Dim AdminID As String = frmLogin.sCashier
        Dim currID As String

        ' Only a Yes answer continues; any other answer leaves currTable and the database
        ' unchanged.
        msgResult = ShowConfirmDialog("All selected users will be force clocked out?")

        If msgResult = DialogResult.Yes Then
            For i As Integer = 0 To currTable.Rows.Count - 1
                currID = currTable.Rows(i).Item("Name").ToString()
                ' Repeating the open-record conditions means a record already swiped out or forced
                ' out by someone else is left untouched.
                Dim Str As String = "update AcTimeAttend  set ForceOutby = " & stQuotedStr(AdminID) & " ,ForceOutDate=GetDate(),IsForceOut='Y',IsSync='N' where Code= " & stQuotedStr(currID) & " AND SWAPTIMEOUT IS NULL  AND FORCEOUTBY IS NULL AND FORCEOUTDATE IS NULL "
                Try
                    ExecSQL(Str)
                Catch ex As Exception
                    ' On the first failed update the loop stops. Earlier rows stay updated in the
                    ' database, and currTable keeps all rows because the Clear below is skipped.
                    CatchError(50003, "Error Update User Time Attendance Login Record.", ex.Message)
                    Exit Sub
                End Try
            Next
        Else
            Exit Sub
        End If
        ' Runs only after every update succeeds. dgSearch is not reloaded, so a refresh is needed
        ' to see the updated list.
        currTable.Clear()
        dgClockOutList.Refresh()
    End Sub
End Class
