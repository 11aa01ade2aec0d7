' Lets staff look up a customer card and view that customer's purchase history lines. A search
' fills the member grid, and choosing a row loads the history into dtPurchase. It is fetched
' through the remote SmartIMS connection, or from local tables if that fails. FilterHistory then
' narrows dtPurchase into dtHistory, the table bound to dgMember. The filter can keep every line,
' only items in the current sale (frmMain.AcCSD), or only the current sale line. On Shown, the
' form searches for the current sale's card itself and loads its history.
Imports System.Text
Public Class frmCustomerEnq
#Region "Module Level Variable"
    ''' <summary>
    ''' dtPurchase keeps the full history of the last loaded customer and dtHistory the filtered
    ''' result. Both are replaced with new table objects rather than refilled, so the grid must be
    ''' rebound each time.
    ''' </summary>
    Dim dtPurchase As New DataTable, dtHistory As New DataTable
    ''' <summary>
    ''' Reused by the LIST filter and cleared before each build.
    ''' </summary>
    Dim sbFilter As New StringBuilder
    ''' <summary>
    ''' Only the names are used: they are compared with rgFilter.EditValue as strings, so they must
    ''' match the radio group's item values.
    ''' </summary>
    Private Enum HistoryFilter
        ALL = 1
        LIST
        [SCANNED]
    End Enum
#End Region
    Private Sub btnSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearch.Click
        Dim sSearchOp As String, sSearchOrder As String
        Dim sSearchColumn As String
        Dim dtSearch As New DataTable

        Try
            ' Index 0 is a starts-with match and any other index is a contains match; for example
            ' "AB" gives Like 'AB%' or Like '%AB%'. Single quotes are doubled so "O'Neil" becomes
            ' O''Neil inside the literal.
            If cboType.SelectedIndex = 0 Then
                sSearchOp = " Like '" & txtValue.Text.Replace("'", "''") & "%' "
            Else
                sSearchOp = " Like '%" & txtValue.Text.Replace("'", "''") & "%' "
            End If

            ' The selected combo text is used as a column name, both for the filter and for the
            ' sort order.
            sSearchOrder = " Order by " & cboSearch.SelectedItem.ToString
            sSearchColumn = cboSearch.SelectedItem.ToString

            Dim strSql As String
            ' Only active cards are listed, and only if they are members, allowed POS credit
            ' sales, in-card holders, or the default card in AcDefAcc.
            strSql = "Select MemberNo,Code,Name,ICNo,Name1,Tel1, IsMember from AcCard where Active ='Y' and (IsMember ='Y' Or IsAllowCreditSalesForPOS='Y' Or IsInCard='Y' Or Code In (Select DefaultCardId From AcDefAcc)) and " & sSearchColumn & sSearchOp & sSearchOrder


            dtSearch = OpenSql(strSql)
            dgSearch.DataSource = dtSearch
            ' The search box is emptied after every search, so Enter pressed again acts on the
            ' grid rather than repeating the search.
            txtValue.Text = ""

            GridMemberView.BestFitColumns()

        Catch ex As Exception
            CatchError(50031, "Error Generate Member Record", ex.Message)
        End Try

    End Sub
    Private Sub dgSearch_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dgSearch.DoubleClick
        LoadData(False)
    End Sub
    ''' <summary>
    ''' With bMatchMaster True, history loads only when the focused row's Code equals the current
    ''' sale's CardID and is not the default card. Otherwise it returns and leaves the labels and
    ''' tables as they were. With False, the focused row is always loaded.
    ''' </summary>
    Private Sub LoadData(bMatchMaster As Boolean)
        If GridMemberView.DataRowCount > 0 Then
            ' Picks the first row when nothing is selected, though the row actually read below is
            ' the focused one.
            If GridMemberView.SelectedRowsCount = 0 Then GridMemberView.SelectRow(0)
            Dim dRowSel As DataRow = GridMemberView.GetDataRow(GridMemberView.FocusedRowHandle)
            If bMatchMaster = True Then
                Dim dRowMaster As DataRow = CType(frmMain.BSAccsm.Current, DataRowView).Row
                If dRowMaster.Item("CardID").ToString <> dRowSel.Item("Code").ToString Then
                    Exit Sub
                End If
                If dRowSel.Item("Code") = DefaultSetting.sDefaultCardId Then
                    Exit Sub
                End If
            End If

            ' lblcode must be set before GetPurchaseHist, because both its queries take the
            ' customer code from this label.
            tcMain.SelectedTab = tiHistory
            lblcode.Text = dRowSel.Item("Code").ToString
            lblName.Text = dRowSel.Item("Name").ToString
            lblStatus.Text = "Loading..."
            lblStatus.ForeColor = Color.White
            ' Clears the old customer's lines so they are not shown while the new query runs.
            dtPurchase.Rows.Clear() : dtHistory.Rows.Clear()

            ' Lets the "Loading..." label repaint before the blocking query starts.
            Application.DoEvents()
            GetPurchaseHist()
        Else
            ' An empty member grid resets the history and shows NA instead of a customer.
            dtPurchase.Rows.Clear() : dtHistory.Rows.Clear()

            lblcode.Text = "NA"
            lblName.Text = "NA"
        End If

    End Sub

    Private Sub frmCustomerEnq_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Try
            ' A saved index that is out of range throws, and the form falls back to the first
            ' search column.
            cboSearch.SelectedIndex = My.Settings.CustomerSearch
        Catch
            cboSearch.SelectedIndex = 0
        End Try

        cboType.SelectedIndex = 0
        txtValue.Text = ""
        txtValue.Focus()

    End Sub

    Private Sub GetPurchaseHist()
        ' Uses the stored procedure when the server has it; otherwise it runs the inline join of
        ' sales header, details and stock, newest document first.
        Dim strSql As String = "IF EXISTS(SELECT 1 FROM sys.procedures WHERE object_id = OBJECT_ID(N'dbo.pfPOSGetCustomerPurchaseHistory'))  Begin EXEC pfPOSGetCustomerPurchaseHistory " & stQuotedStr(lblcode.Text) & " End Else Begin " &
                              "select m.DocumentNo,m.AcLocationId as Counter,m.AcSalesmanID as SalesPerson, d.AcSalesManID as ItemSalesPerson, m.DocumentDate,d.AcStockId as StockId, d.AcStockUomId as Uom,d.StockBarcode as Barcode,d.ItemNotes as Description, s.StockDescription1, s.StockDescription2, " &
                              "d.ItemQuantity as Quantity,d.ItemPrice as Price,d.ItemAmount, d.ItemDiscount1Amount as Discount,d.ItemTotal ,Round(d.ItemPriceWithGST,2) as PriceWithGST, ItemDiscountAmountWithGST as DiscountWithGST, d.ItemTotalWithGST as ItemTotalWithGST, d.ItemGSTAmount,d.CreateBy from Accsm m Left Outer Join Accsd d on  m.documentno =d.documentno Left Outer Join AcStockCompany s on d.AcStockId = s.AcStockID and d.AcStockUomId = s.AcStockUOMID Where m.AcCustomerID = " & stQuotedStr(lblcode.Text) & "order by m.DocumentTime Desc End"
        Try 'Online
            ' Opens and logs in to the remote "host:port/bin" endpoint on every call.
            SmartIMSConnectionLib.SmartIMSSocket.Instance().InitSocketInstance(String.Format("{0}:{1}/bin", DefaultSetting.sDownHost, DefaultSetting.sDownPort))
            SmartIMSConnectionLib.SmartIMSSocket.Instance().LoginWithEncryptPassword(DefaultSetting.sDownUserName, DefaultSetting.sDownPassword, DefaultSetting.sDownDBName)

            Dim scd As New SmartIMSConnectionLib.SmartCommand(strSql)
            Dim oError As New SmartIMSConnectionLib.SmartAccErrMsgList

            Application.DoEvents()
            dtPurchase.Reset()
            dtPurchase = scd.ExecuteDataTable(oError)
            ' Query errors are logged, and then the throw sends control into the Catch below. So a
            ' failed query also falls back to the local data, just like a connection failure.
            If oError.Count > 0 Then
                CatchError(99000, "Query-Error", oError.Text)
                Throw New Exception("Error")
            End If

            lblStatus.Text = "Online"
            lblStatus.ForeColor = Color.Green

            ' Filtering runs only after dtPurchase has been replaced, since FilterHistory works on
            ' its columns.
            FilterHistory()
            LoadGridSetting(GridPurchaseView, FnbDataSet.AcFormSetting)
        Catch
            'Offline

            strSql = "select m.DocumentNo,m.Counter,m.SalesPerson,d.SmCode as ItemSalesPerson,m.DocumentDate,d.StockId as StockId, d.Uom,d.Barcode,d.Notes as Description,s.Description as StockDescription1, s.Description1 as StockDescription2, d.UomQty as Quantity,d.Price,d.ItemAmount, d.Discount,d.ItemTotal ,d.PriceWGST as PriceWithGST, d.DiscountWGST as DiscountWithGST, d.ItemTotalWGST as ItemTotalWithGST, d.fGstAmt as ItemGSTAmount, d.CreateBy from Accsm m Left Outer Join Accsd d on m.documentno =d.documentno left Outer Join Acstkall s on d.StockId = s.Code and d.Uom = s.Uom  where m.CardId = " & stQuotedStr(lblcode.Text) & "order by m.DocumentTime Desc"
            dtPurchase.Reset()
            dtPurchase = OpenSql(strSql)

            lblStatus.Text = "Offline"
            lblStatus.ForeColor = Color.Red

            FilterHistory()
            LoadGridSetting(GridPurchaseView, FnbDataSet.AcFormSetting)
        End Try
    End Sub

    ''' <summary>
    ''' Enter in the search box or in the member grid loads the focused member row, the same as a
    ''' double-click; it does not run a search.
    ''' </summary>
    Private Sub dgSearch_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtValue.KeyDown, dgSearch.KeyDown
        If e.KeyCode = Keys.Enter Then
            dgSearch_DoubleClick(sender, e)
        End If
    End Sub

    Private Sub frmCustomerEnq_Shown(sender As Object, e As System.EventArgs) Handles Me.Shown
        Dim drSelectedMember As DataRow = CType(frmMain.BSAccsm.Current, DataRowView).Row
        ' If the history shown already belongs to the current sale's card, only the filter is
        ' re-applied for the current items. Otherwise the form searches by CardID with the SCANNED
        ' filter and loads the matching row only. Because And does not short-circuit, both tests
        ' are always evaluated.
        If GridPurchaseView.DataRowCount > 0 And (lblcode.Text = drSelectedMember.Item("CardID").ToString) Then
            FilterHistory()
        Else
            tcMain.SelectedTab = tiMember
            txtValue.Text = drSelectedMember.Item("CardID").ToString
            ' Changing this value raises EditValueChanged and runs FilterHistory on whatever
            ' dtPurchase holds at this point.
            rgFilter.EditValue = HistoryFilter.SCANNED.ToString
            cboSearch.SelectedIndex = 1
            btnSearch.PerformClick()
            LoadData(True)
        End If

        ' Layout rows are keyed as "FormName.ViewName"; AcFormSetting is refilled for each grid
        ' just before its layout is applied.
        Using formSettingTableAdapter As New TouchFNB.FNBDataSetTableAdapters.AcFormSettingTableAdapter
            formSettingTableAdapter.FillByObjectId(Me.FnbDataSet.AcFormSetting, Me.Name & "." & Me.GridMemberView.Name)
            LoadGridSetting(Me.GridMemberView, Me.FnbDataSet.AcFormSetting)
            formSettingTableAdapter.FillByObjectId(Me.FnbDataSet.AcFormSetting, Me.Name & "." & Me.GridPurchaseView.Name)
            LoadGridSetting(Me.GridPurchaseView, Me.FnbDataSet.AcFormSetting)
        End Using
    End Sub

    Private Sub FilterHistory()
        ' No columns means no history has been loaded yet, so there is nothing to filter.
        If dtPurchase.Columns.Count = 0 Then
            Exit Sub
        End If
        If rgFilter.EditValue = HistoryFilter.ALL.ToString Then
            ' The grid is detached before dtHistory is swapped for a new table.
            dgMember.DataSource = Nothing
            dtHistory.Reset()
            dtHistory = dtPurchase.Copy
            dgMember.DataSource = dtHistory

        ElseIf rgFilter.EditValue = HistoryFilter.LIST.ToString Then
            If frmMain.BSAccsD.Count > 0 Then
                'Multiple Filter
                sbFilter.Clear()
                ' Builds one OR chain over every line of the current sale. For lines A/PCS and
                ' B/BOX it gives (A,PCS) OR (B,BOX) OR ('',''). The final empty pair ends the
                ' trailing OR so the expression stays valid.
                For Each drItem As DataRow In frmMain.FNBDataSet.AcCSD.Rows
                    sbFilter.AppendLine("(StockId='" & drItem.Item("StockID").ToString.Replace("'", "''") & "' AND Uom='" & drItem.Item("UOM").ToString.Replace("'", "''") & "')")
                    sbFilter.AppendLine("OR")
                Next
                sbFilter.AppendLine("(StockId='' AND Uom='')")
                Using dvPurchase As New DataView(dtPurchase)
                    dvPurchase.RowFilter = sbFilter.ToString
                    dgMember.DataSource = Nothing
                    dtHistory.Reset()
                    dtHistory = dvPurchase.ToTable.Copy
                    dgMember.DataSource = dtHistory
                End Using
            Else
                ' With no sale lines, the result is an empty table that keeps the history's
                ' columns.
                dgMember.DataSource = Nothing
                dtHistory.Reset()
                dtHistory = dtPurchase.Clone
                dgMember.DataSource = dtHistory
            End If

        ElseIf rgFilter.EditValue = HistoryFilter.SCANNED.ToString Then
            If frmMain.BSAccsD.Count > 0 Then
                ' SCANNED uses only the sale line currently selected in BSAccsD.
                Dim drFilter As DataRow = CType(frmMain.BSAccsD.Current, DataRowView).Row
                'Single Filter
                Using dvPurchase As New DataView(dtPurchase)
                    dvPurchase.RowFilter = "StockId='" & drFilter.Item("StockID").ToString.Replace("'", "''") & "' AND Uom='" & drFilter.Item("UOM").ToString.Replace("'", "''") & "'"
                    dgMember.DataSource = Nothing
                    dtHistory.Reset()
                    dtHistory = dvPurchase.ToTable.Copy
                    dgMember.DataSource = dtHistory
                End Using
            Else
                dgMember.DataSource = Nothing
                dtHistory.Reset()
                dtHistory = dtPurchase.Clone
                dgMember.DataSource = dtHistory
            End If
        End If
        ' Runs after any branch, so the columns fit the new data.
        GridPurchaseView.BestFitColumns()
    End Sub

    Private Sub rgFilter_EditValueChanged(sender As System.Object, e As System.EventArgs) Handles rgFilter.EditValueChanged
        FilterHistory()
    End Sub

    Private Sub btnSaveMemberLayout_Click(sender As Object, e As EventArgs) Handles btnSaveMemberLayout.Click
        If ShowConfirmDialog("Are You Sure Want to Save Current Member Grid Layout?") = Windows.Forms.DialogResult.Yes Then
            Using formSettingTableAdapter As New TouchFNB.FNBDataSetTableAdapters.AcFormSettingTableAdapter
                ' Loads this grid's stored rows into AcFormSetting first, so SaveGridSetting
                ' receives the current entries for this object id.
                formSettingTableAdapter.FillByObjectId(Me.FnbDataSet.AcFormSetting, Me.Name & "." & Me.GridMemberView.Name)
            End Using
            SaveGridSetting(Me.GridMemberView, Me.FnbDataSet.AcFormSetting, Me.Name & "." & Me.GridMemberView.Name)
        End If
    End Sub

    Private Sub btnSavePurchaseHistLayout_Click(sender As Object, e As EventArgs) Handles btnSavePurchaseHistLayout.Click
        If ShowConfirmDialog("Are You Sure to Save Current Purchase History Grid Layout?") = Windows.Forms.DialogResult.Yes Then
            Using formSettingTableAdapter As New TouchFNB.FNBDataSetTableAdapters.AcFormSettingTableAdapter
                formSettingTableAdapter.FillByObjectId(Me.FnbDataSet.AcFormSetting, Me.Name & "." & Me.GridPurchaseView.Name)
            End Using
            SaveGridSetting(Me.GridPurchaseView, Me.FnbDataSet.AcFormSetting, Me.Name & "." & Me.GridPurchaseView.Name)
        End If
    End Sub

    Private Sub btnRestoreMemberDefault_Click(sender As Object, e As EventArgs) Handles btnRestoreMemberDefault.Click
        If ShowConfirmDialog("Are You Sure to Restore Member Default Grid Layout?") = Windows.Forms.DialogResult.Yes Then
            ' Only the stored layout is deleted; the open grid keeps its layout until the POS
            ' restarts, as the message says.
            ExecSQL("Delete From AcFormSetting Where AcObjectId = " & stQuotedStr(Me.Name & "." & Me.GridMemberView.Name))
            ShowWaitDialog("Please restart POS system to Reflect the Default Grid Layout", True, "")
            Me.GridMemberView.RefreshData()
        End If
    End Sub

    Private Sub btnRestorePurchaseHistDefault_Click(sender As Object, e As EventArgs) Handles btnRestorePurchaseHistDefault.Click
        If ShowConfirmDialog("Are You Sure to Restore Purchase History Default Grid Layout?") = Windows.Forms.DialogResult.Yes Then
            ' Same as the member grid reset, but for the purchase history layout key.
            ExecSQL("Delete From AcFormSetting Where AcObjectId = " & stQuotedStr(Me.Name & "." & Me.GridPurchaseView.Name))
            ShowWaitDialog("Please restart POS system to Reflect the Default Grid Layout", True, "")
            Me.GridPurchaseView.RefreshData()
        End If
    End Sub

    Private Sub rgFilter_SelectedIndexChanged(sender As Object, e As EventArgs) Handles rgFilter.SelectedIndexChanged

    End Sub
End Class
