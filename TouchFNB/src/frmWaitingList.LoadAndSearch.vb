' Loads kitchen timing settings and this terminal's printer, fills a waiting list and an
' in-progress list of kitchen items from database views, and colours rows whose elapsed minutes
' pass the configured limits. The load handler stores the settings in shared fields (iWaitTime,
' iPrgTime, sPrinter, SortType) that the query and colouring methods read. sPrinter decides
' whether both queries are limited to one category printer. Each list must be filled before its
' colour check runs, because the checks walk grid rows by binding-source position.
' TimerRefreshSearch then repeats the waiting-list query and colouring while keeping the selected
' row.
Imports System.Data.SqlClient
Imports System.Drawing.Color

Partial Public Class frmWaitingList
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Order matters: settings and sPrinter are read before either list is queried, each list is
    ''' filled before it is coloured, and the timers start only after the first fill.
    ''' </summary>
    Private Sub frmWaitingList_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Application.DoEvents()
        iChkPrgTime = 0 : iChkPrgOverTime = 0
        Dim DA, DA2 As SqlDataAdapter
        Dim DS As New DataSet
        Dim sSQL As String

        sSQL = "Select Top 1 KitchenWaitTime, KitchenProgressTime,KitchenWaitLstPrint,KitchenPrgLstPrint,KitchenWaitLstOrder From SysSetting"
        DA = New SqlDataAdapter(sSQL, frmLogin.ConnectionString)
        DA.Fill(DS, "SysSetting")
        ' Top 1 followed by Rows(0) expects SysSetting to hold a row; an empty table makes Rows(0)
        ' throw here and stops the load.
        iWaitTime = DS.Tables("SysSetting").Rows(0)("KitchenWaitTime")
        iPrgTime = DS.Tables("SysSetting").Rows(0)("KitchenProgressTime")
        IsPrintWait = DS.Tables("SysSetting").Rows(0)("KitchenWaitLstPrint").ToString
        IsPrintPrg = DS.Tables("SysSetting").Rows(0)("KitchenPrgLstPrint").ToString
        SortType = DS.Tables("SysSetting").Rows(0)("KitchenWaitLstOrder").ToString
        DA.Dispose() : DS.Dispose()
        Application.DoEvents()

        sSQL = "Select Top 1 Printer From SysTerminalSetting Where Terminal=@Terminal"
        DA2 = New SqlDataAdapter(sSQL, frmLogin.ConnectionString)
        ' Appending "" turns a Nothing terminal name into an empty string, so the parameter always
        ' has a value.
        DA2.SelectCommand.Parameters.AddWithValue("@Terminal", DefaultSetting.sTerminal & "")
        DA2.Fill(DS, "SysSettingTerminal")
        ' A printer value of "0" turns off printer filtering in both list queries.
        sPrinter = DS.Tables("SysSettingTerminal").Rows(0)("Printer").ToString
        DA2.Dispose() : DS.Dispose()
        Application.DoEvents()

        cboWaitOrderBy.SelectedIndex = 0
        cboPrgOrderBy.SelectedIndex = 0
        ' The two filter selections are restored from the saved user settings.
        cboFilterWait.SelectedIndex = My.Settings.ItemFilterWait
        cboFilterProgress.SelectedIndex = My.Settings.ItemFilterProgress
        Application.DoEvents()

        DelDeletedItem()
        Application.DoEvents()

        CallProgressList()
        Application.DoEvents()

        CheckProgressStatus()
        Application.DoEvents()

        CalProgressTimeStatus()
        Application.DoEvents()

        TimerRefreshSearch.Enabled = True
        Application.DoEvents()

        SearchWaitingList()
        Application.DoEvents()

        CheckWaitStatus()
        Application.DoEvents()

        TimerCheckStatus.Enabled = True
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        changeWaitListRowColor(DGViewWaiting.Rows(3), AliceBlue)
    End Sub


    Private Sub TimerRefreshSearch_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerRefreshSearch.Tick
        Dim iCurrentIndex As Integer
        Dim i As Integer
        ' Remembers the selected row's index so the same position can be restored after the list
        ' is re-queried; an empty list starts at 0. For example, with row 3 selected the loop
        ' below calls MoveNext three times after MoveFirst.
        If BSSearchWaitList.Count = 0 Then iCurrentIndex = 0 Else iCurrentIndex = DGViewWaiting.CurrentRow.Index
        SearchWaitingList()
        CheckWaitStatus()
        BSSearchWaitList.MoveFirst()
        For i = 0 To iCurrentIndex - 1
            BSSearchWaitList.MoveNext()
        Next
    End Sub

    ''' <summary>
    ''' Sets the back colour on every cell of the row, so the colour shows on each column.
    ''' </summary>
    Private Sub changeWaitListRowColor(ByRef row As DataGridViewRow, ByVal rowColor As Color)
        Dim cell As DataGridViewCell
        For Each cell In row.Cells
            cell.Style.BackColor = rowColor
        Next
    End Sub

    Private Sub changeProgressListRowColor(ByRef row As DataGridViewRow, ByVal rowColor As Color)
        Dim cell As DataGridViewCell
        For Each cell In row.Cells
            cell.Style.BackColor = rowColor
        Next
    End Sub

    Private Sub SearchWaitingList()
        Dim DA As SqlDataAdapter
        Dim DrW1 As DataRow
        Dim DTwl As DataTable
        Dim dQty As Decimal = 0
        Dim i, c As Integer
        Dim sOrderBy As String
        Dim SQL As String
        SQL = "Select a.* from vwsearchWaitList a"
        SQL &= " Left Outer Join AcCat b On a.Category = b.Code"
        ' The join to AcCat supplies Printer1; with sPrinter "0" no Where clause is added and
        ' every item is listed.
        If sPrinter <> "0" Then SQL &= " Where IsNull(Printer1,'') = @Printer"

        ' "Minutes" sorts the longest-waiting items first; any other combo text is used as the
        ' Order By expression as it stands.
        Select Case cboWaitOrderBy.SelectedItem
            Case "Minutes"
                sOrderBy = "Minutes Desc"
            Case "Description"
                sOrderBy = "A.Description"
            Case Else
                sOrderBy = CStr(cboWaitOrderBy.SelectedItem)
        End Select
        SQL &= " Order By " & sOrderBy

        ' Clearing before Fill stops rows from the previous refresh from piling up.
        LookUpDataSet.vwSearchWaitList.Clear()
        DA = New SqlDataAdapter(SQL, frmLogin.ConnectionString)
        DA.SelectCommand.Parameters.AddWithValue("@Printer", sPrinter & "")
        DA.Fill(LookUpDataSet.vwSearchWaitList)
        DA.Dispose()


        ' Each progress record for this terminal is matched to waiting rows on document, stock,
        ' UOM and item number, and its quantity is subtracted. For example, a waiting UomQty of 5
        ' with 2 in progress shows 3.
        DTwl = OpenSql("select * from AcWaitlstProgress Where Terminal=" & stQuotedStr(DefaultSetting.sTerminal))

        For i = 0 To DTwl.Rows.Count - 1
            dQty = 0
            DrW1 = DTwl.Rows(i)
            dQty = CDec(DrW1("UomQty"))
            Dim aryRows() As DataRow
            ' ItemNo is appended without quotes, so it is compared as a number.
            aryRows = LookUpDataSet.vwSearchWaitList.Select(("DocumentNo=" & stQuotedStr(DrW1("DocumentNo").ToString)) & " And StockID=" & stQuotedStr(DrW1("StockID").ToString) & " And Uom=" & stQuotedStr(DrW1("Uom").ToString) & " And ItemNo =" & DrW1("ItemNo").ToString)

            If aryRows.Length > 0 Then
                For c = 0 To aryRows.Length - 1
                    Dim drTemp As DataRow
                    drTemp = aryRows(c)
                    drTemp.BeginEdit()
                    drTemp("UomQty") = CDec(drTemp("UomQty")) - dQty
                    drTemp.EndEdit()
                Next
            End If
        Next
        IsWaitLstGroup = "N"
        lblTotalStock.Text = "Total : "

        bBeginRefresh = False

    End Sub

    Private Sub CheckWaitStatus()
        Dim dr As DataRow
        If BSSearchWaitList.Count > 0 Then
            BSSearchWaitList.MoveFirst()
            For iCount As Integer = 0 To BSSearchWaitList.Count - 1
                dr = DirectCast(BSSearchWaitList(iCount), DataRowView).Row
                ' Rows over iWaitTime turn red and the rest are set back to white, so items that
                ' dropped below the limit lose their red. Grid row iCount is taken to match
                ' binding-source position iCount.
                If dr("Minutes") > iWaitTime Then
                    changeWaitListRowColor(DGViewWaiting.Rows(iCount), Red)
                Else
                    changeWaitListRowColor(DGViewWaiting.Rows(iCount), White)
                End If
            Next
        End If
    End Sub

    Private Sub CheckProgressStatus()
        BSSearchProgressList.MoveFirst()
        Dim dr As DataRow
        For iCount As Integer = 0 To BSSearchProgressList.Count - 1
            dr = DirectCast(BSSearchProgressList(iCount), DataRowView).Row
            ' DateDiff with "n" counts whole minutes since OrderCookTime; only rows over iPrgTime
            ' that are not marked "Y" for deletion are turned red, and other rows keep their
            ' colour.
            If DateAndTime.DateDiff("n", CDate(dr("OrderCookTime")), Now) > iPrgTime And dr("IsDelete").ToString <> "Y" Then
                changeProgressListRowColor(DGViewProcess.Rows(iCount), Red)
            End If
        Next
    End Sub

    Private Sub CallProgressList()
        Dim DApl As SqlDataAdapter
        Dim SQL As String
        LookUpDataSet.vwSearchProgressList.Clear()

        SQL = "Select a.* from vwSearchProgressList a"
        SQL &= " Left Outer Join AcCat b On a.Category = b.Code"
        If sPrinter <> "0" Then SQL &= " Where IsNull(Printer1,'') = @Printer"
        ' Oldest cook time first, so the longest-running orders head the progress list.
        SQL &= " Order By a.OrderCookTime"
        DApl = New SqlDataAdapter(SQL, frmLogin.ConnectionString)
        DApl.SelectCommand.Parameters.AddWithValue("@Printer", sPrinter & "")
        DApl.Fill(LookUpDataSet.vwSearchProgressList)
        DApl.Dispose()
    End Sub


End Class
