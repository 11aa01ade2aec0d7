' Finds customer accounts and shows a chosen customer's purchase history in two tabs. btnSearch
' queries AcCard into the member grid. Enter in the value box or a double-click on that grid calls
' LoadData, which sets lblcode and calls GetPurchaseHist. GetPurchaseHist tries the remote
' SmartIMS server first and falls back to the local database, filling dtPurchase. FilterHistory
' then copies dtPurchase into dtHistory according to cboFilter. On Shown the form searches for the
' card that is current in frmMain.BSAccsm and loads its history, then restores saved grid layouts
' from AcFormSetting.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid
Public Class frmCustomerEnq2
    ''' <summary>
    ''' dtPurchase holds the full history from the last GetPurchaseHist, and dtHistory is the
    ''' filtered copy bound to dgMember; both are replaced by new tables rather than edited in
    ''' place.
    ''' </summary>
    Private dtPurchase As New DataTable
    Private dtHistory As New DataTable
    Private Enum HistoryFilter
        ALL = 1
        LIST = 2
        SCANNED = 3
    End Enum


    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()
        ' The theme is applied after InitializeComponent so the panels and combos already exist,
        ' and only when sSysTheme is not "Default".
        If DefaultSetting.sSysTheme <> "Default" Then LoadCustomTheme()
        ' Add any initialization after the InitializeComponent() call.

    End Sub

    'Load Custom Theme
    Public Sub LoadCustomTheme()
        pnlTop.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.TopMainPanel)
        Panel1.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.PanelType1)
        PanelControl1.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.PanelType1)
        Panel3.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.PanelType1)
        cboSearch.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.PanelType3)
        cboType.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.PanelType3)
    End Sub

    Private Sub btnClose_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnClose.Click
        Me.Dispose()
    End Sub
    ''' <summary>
    ''' Enter reuses the double-click path, so it opens the history of the focused member row rather
    ''' than running a new search.
    ''' </summary>
    Private Sub txtValue_KeyDown(sender As Object, e As KeyEventArgs) Handles txtValue.KeyDown
        If e.KeyCode = Keys.Enter Then
            dgSearch_DoubleClick(sender, e)
        End If
    End Sub
    Private Sub dgSearch_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles dgSearch.DoubleClick
        LoadData(False)
    End Sub
    Private Sub dgSearch_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles dgSearch.KeyDown
    End Sub
    Private Sub btnSearch_Click(sender As Object, e As EventArgs) Handles btnSearch.Click
        Dim sType, strOrder, sMem As String
        Dim dtTemp As New DataTable
        Try
            ' Index 0 gives a prefix match and any other index a contains match, with quotes
            ' doubled; for example O'Neil becomes Like 'O''Neil%'.
            If cboType.SelectedIndex = 0 Then
                sType = " Like '" & txtValue.Text.Replace("'", "''") & "%' "
            Else
                sType = " Like '%" & txtValue.Text.Replace("'", "''") & "%' "
            End If
            ' The selected item text is used both as the compared column and the sort column, so
            ' every cboSearch entry must be an AcCard column name.
            strOrder = " Order by " & cboSearch.SelectedItem.ToString
            sMem = cboSearch.SelectedItem.ToString

            ' Only active cards are returned, and only those that are members, allow POS credit
            ' sales, have IsInCard set, or are a DefaultCardId in AcDefAcc.
            Dim strFind As String = "Select MemberNo,Code,Name,ICNo,Name1,Tel1, IsMember from AcCard where Active ='Y' and (IsMember ='Y' Or IsAllowCreditSalesForPOS='Y' Or IsInCard='Y' Or Code In (Select DefaultCardId From AcDefAcc)) and " & sMem & sType & strOrder
            dtTemp = FuncLib.OpenSql(strFind)
            dgSearch.DataSource = dtTemp
            txtValue.Text = ""
            GridMemberView.BestFitColumns()
        Catch ex As Exception
            FuncLib.CatchError(50031, "Error Generate Member Record", ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Does nothing until dtPurchase has columns, such as before the first history load. Each
    ''' branch unbinds dgMember before resetting dtHistory, then binds the new table.
    ''' </summary>
    Private Sub FilterHistory()
        If dtPurchase.Columns.Count > 0 Then
            ' Index 0 shows every purchase row.
            If cboFilter.SelectedIndex = 0 Then
                dgMember.DataSource = Nothing
                dtHistory.Reset()
                dtHistory = dtPurchase.Copy()
                dgMember.DataSource = dtHistory
            ElseIf cboFilter.SelectedIndex = 1 Then
                ' Index 1 ORs one StockId/Uom pair for each row of AcCSD, although the guard
                ' counts BSAccsD rather than that table.
                If frmMain.BSAccsD.Count > 0 Then
                    sbFilter.Clear()
                    For Each row As DataRow In frmMain.FNBDataSet.AcCSD.Rows

                        sbFilter.AppendLine("(StockId='" & row("StockID").ToString.Replace("'", "''") & "' AND Uom='" & row("UOM").ToString.Replace("'", "''") & "')")
                        sbFilter.AppendLine("OR")
                    Next
                    ' This closing term keeps the expression valid after the last OR; rows A/PCS
                    ' and B/BOX give "(StockId='A' AND Uom='PCS') OR (StockId='B' AND Uom='BOX')
                    ' OR (StockId='' AND Uom='')".
                    sbFilter.AppendLine("(StockId='' AND Uom='')")

                    Using dv As New DataView(dtPurchase)
                        dv.RowFilter = sbFilter.ToString
                        dgMember.DataSource = Nothing
                        dtHistory.Reset()
                        dtHistory = dv.ToTable.Copy()
                        dgMember.DataSource = dtHistory
                    End Using

                Else
                    dgMember.DataSource = Nothing
                    dtHistory.Reset()
                    ' Clone copies the columns without rows, so the grid keeps its columns while
                    ' showing nothing.
                    dtHistory = dtPurchase.Clone()
                    dgMember.DataSource = dtHistory
                End If
            ElseIf cboFilter.SelectedIndex = 2 Then
                ' Index 2 keeps only rows matching the StockID and UOM of the current BSAccsD row.
                If frmMain.BSAccsD.Count > 0 Then
                    Dim currRow As DataRow = DirectCast(frmMain.BSAccsD.Current, DataRowView).Row
                    Using dv As New DataView(dtPurchase)
                        dv.RowFilter = "StockId='" & currRow("StockID").ToString.Replace("'", "''") & "' AND Uom='" & currRow("UOM").ToString.Replace("'", "''") & "'"
                        dgMember.DataSource = Nothing
                        dtHistory.Reset()
                        dtHistory = dv.ToTable.Copy()
                        dgMember.DataSource = dtHistory
                    End Using
                Else
                    dgMember.DataSource = Nothing
                    dtHistory.Reset()
                    dtHistory = dtPurchase.Clone()
                    dgMember.DataSource = dtHistory
                End If
            End If
            GridPurchaseView.BestFitColumns()
        End If
    End Sub
    ''' <summary>
    ''' Shared by FilterHistory and cleared at the start of each list filter.
    ''' </summary>
    Private sbFilter As New System.Text.StringBuilder
    Private Sub ComboBoxEdit1_SelectedValueChanged(sender As Object, e As EventArgs) Handles cboFilter.SelectedValueChanged

        FilterHistory()
    End Sub

    Private Sub btnSaveMemberLayout_Click(sender As Object, e As EventArgs) Handles btnSaveMemberLayout.Click
        If FuncLib.ShowConfirmDialog("Are You Sure Want to Save Current Member Grid Layout?") = Windows.Forms.DialogResult.Yes Then
            ' Loads the stored rows for the key "<form name>.<view name>" into the dataset table
            ' that SaveGridSetting receives.
            Using dt As New FNBDataSetTableAdapters.AcFormSettingTableAdapter()
                dt.FillByObjectId(FnbDataSet.AcFormSetting, Me.Name & "." & GridMemberView.Name)
            End Using
            FuncLib.SaveGridSetting(GridMemberView, FnbDataSet.AcFormSetting, Me.Name & "." & GridMemberView.Name)
        End If
    End Sub
    Private Sub btnSavePurchaseHistLayout_Click(sender As Object, e As EventArgs) Handles btnSavePurchaseHistLayout.Click
        If FuncLib.ShowConfirmDialog("Are You Sure to Save Current Purchase History Grid Layout?") = Windows.Forms.DialogResult.Yes Then
            Using dt As New FNBDataSetTableAdapters.AcFormSettingTableAdapter()
                dt.FillByObjectId(FnbDataSet.AcFormSetting, Me.Name & "." & GridPurchaseView.Name)
            End Using
            FuncLib.SaveGridSetting(GridPurchaseView, FnbDataSet.AcFormSetting, Me.Name & "." & GridPurchaseView.Name)
        End If
    End Sub
    Private Sub btnRestoreMemberDefault_Click(sender As Object, e As EventArgs) Handles btnRestoreMemberDefault.Click
        If FuncLib.ShowConfirmDialog("Are You Sure to Restore Member Default Grid Layout?") = Windows.Forms.DialogResult.Yes Then
            ' Deletes the stored layout row directly; the open grid keeps its current layout,
            ' which is why the user is asked to restart.
            FuncLib.ExecSQL("Delete From AcFormSetting Where AcObjectId = " & FuncLib.stQuotedStr(Me.Name & "." & GridMemberView.Name))
            FuncLib.ShowWaitDialog("Please restart POS system to Reflect the Default Grid Layout", True, "")
            GridMemberView.RefreshData()
        End If
    End Sub
    Private Sub btnRestorePurchaseHistDefault_Click(sender As Object, e As EventArgs) Handles btnRestorePurchaseHistDefault.Click
        If FuncLib.ShowConfirmDialog("Are You Sure to Restore Purchase History Default Grid Layout?") = Windows.Forms.DialogResult.Yes Then
            FuncLib.ExecSQL("Delete From AcFormSetting Where AcObjectId = " & FuncLib.stQuotedStr(Me.Name & "." & GridPurchaseView.Name))
            FuncLib.ShowWaitDialog("Please restart POS system to Reflect the Default Grid Layout", True, "")
            GridPurchaseView.RefreshData()
        End If
    End Sub

    Private Sub frmCustomerEnq2_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        ' If the purchase grid already holds rows for the card current in BSAccsm, it only
        ' re-filters, since the current detail row may have changed.
        Dim Row As DataRow = DirectCast(frmMain.BSAccsm.Current, DataRowView).Row
        If GridPurchaseView.DataRowCount > 0 And lblcode.Text = Row("CardID").ToString Then
            FilterHistory()
        Else
            ResetRBFontColor()
            tcMain.SelectedTab = tiMember
            rdMember.Checked = True
            rdMember.ForeColor = Color.Black

            txtValue.Text = Row("CardID").ToString
            ' Setting the index raises SelectedValueChanged and so FilterHistory, which is a no-op
            ' while dtPurchase has no columns.
            cboFilter.SelectedIndex = 2

            cboSearch.SelectedIndex = 1
            ' PerformClick runs the search at once, so the member grid is filled by the time
            ' LoadData(True) checks it against the master card.
            btnSearch.PerformClick()
            LoadData(True)
        End If

        ' Both grid layouts are restored every time the form is shown, after any data has been
        ' bound.
        Using dt As New FNBDataSetTableAdapters.AcFormSettingTableAdapter()
            dt.FillByObjectId(FnbDataSet.AcFormSetting, Me.Name & "." & GridMemberView.Name)
            FuncLib.LoadGridSetting(GridMemberView, FnbDataSet.AcFormSetting)
            dt.FillByObjectId(FnbDataSet.AcFormSetting, Me.Name & "." & GridPurchaseView.Name)
            FuncLib.LoadGridSetting(GridPurchaseView, FnbDataSet.AcFormSetting)
        End Using
    End Sub

    Private Sub GetPurchaseHist()
        Dim sql As String
        ' The remote query runs the stored procedure when it exists on the server, otherwise a
        ' join ordered by newest DocumentTime first.
        sql = "IF EXISTS(SELECT 1 FROM sys.procedures WHERE object_id = OBJECT_ID(N'dbo.pfPOSGetCustomerPurchaseHistoryCAR')) " & _
                " Begin EXEC pfPOSGetCustomerPurchaseHistoryCAR " & FuncLib.stQuotedStr(lblcode.Text) & _
                " End Else Begin " & _
                "select m.DocumentNo,m.AcLocationId as Store,m.AcSalesmanID as SalesPerson, d.AcSalesManID as ItemSalesPerson, m.DocumentDate,d.AcStockId as StockId, d.AcStockUomId as Uom,d.StockBarcode as Barcode,d.ItemNotes as Description, s.StockDescription1, s.StockDescription2, " & _
                "d.ItemQuantity as Quantity,d.ItemPrice as Price,d.ItemAmount, d.ItemDiscount1Amount as Discount,d.ItemTotal ,Round(d.ItemPriceWithGST,2) as PriceWithGST, ItemDiscountAmountWithGST as DiscountWithGST, d.ItemTotalWithGST as ItemTotalWithGST, d.ItemGSTAmount,d.CreateBy, l.CARSearchTerm1 as SearchTerm from Accsm m Left Outer Join Accsd d on " & _
                " m.documentno =d.documentno Left Outer Join AcStockCompany s on d.AcStockId = s.AcStockID and d.AcStockUomId = s.AcStockUOMID " & _
                "Left Join AcLocation l on m.AcLocationId = l.AcLocationID " & _
                "Where m.AcCustomerID = " & FuncLib.stQuotedStr(lblcode.Text) & "order by m.DocumentTime Desc End"
        Try
            ' Any failure in connecting, logging in or running the query drops to the local query
            ' in the Catch block.
            SmartIMSConnectionLib.SmartIMSSocket.Instance().InitSocketInstance(String.Format("{0}:{1}/bin", DefaultSetting.sDownHost, DefaultSetting.sDownPort))
            SmartIMSConnectionLib.SmartIMSSocket.Instance().LoginWithEncryptPassword(DefaultSetting.sDownUserName, DefaultSetting.sDownPassword, DefaultSetting.sDownDBName)
            Dim scmd As New SmartIMSConnectionLib.SmartCommand(sql)
            Dim sa As New SmartIMSConnectionLib.SmartAccErrMsgList()
            Application.DoEvents()
            dtPurchase.Reset()
            dtPurchase = scmd.ExecuteDataTable(sa)
            ' Errors reported through the message list are logged and rethrown so the local
            ' fallback runs as well.
            If sa.Count > 0 Then
                FuncLib.CatchError(99000, _
                  "Query-Error", _
                  sa.Text)
                Throw New Exception("Error")
            End If
            lblStatus.Text = "Online"
            lblStatus.ForeColor = Color.Green
            ' dtPurchase was replaced, so the view must be rebuilt; dgMember still shows the old
            ' dtHistory until FilterHistory rebinds it.
            FilterHistory()
            FuncLib.LoadGridSetting(GridPurchaseView, FnbDataSet.AcFormSetting)

        Catch ex As Exception
            ' The local schema uses other column names, aliased here to the names the remote query
            ' returns so the filters and saved layouts work the same; SearchTerm comes from
            ' SysCompanyProfile instead of the store.
            sql = "select (select CARSearchTerm1 from SysCompanyProfile ) as SearchTerm,m.DocumentNo,m.Counter as Store,m.SalesPerson,d.SmCode as ItemSalesPerson,m.DocumentDate,d.StockId as StockId, d.Uom,d.Barcode,d.Notes as Description,s.Description as StockDescription1, s.Description1 as StockDescription2, " & _
    "d.UomQty as Quantity,d.Price,d.ItemAmount, d.Discount,d.ItemTotal ,d.PriceWGST as PriceWithGST, d.DiscountWGST as DiscountWithGST, d.ItemTotalWGST as ItemTotalWithGST, d.fGstAmt as ItemGSTAmount, d.CreateBy from Accsm m Left Outer Join Accsd d on " & _
    "m.documentno =d.documentno left Outer Join Acstkall s on d.StockId = s.Code and d.Uom = s.Uom  where m.CardId = " & FuncLib.stQuotedStr(lblcode.Text) & "order by m.DocumentTime Desc"
            dtPurchase.Reset()
            dtPurchase = FuncLib.OpenSql(sql)
            lblStatus.Text = "Offline"
            lblStatus.ForeColor = Color.Red
            FilterHistory()
            FuncLib.LoadGridSetting(GridPurchaseView, FnbDataSet.AcFormSetting)
        End Try
    End Sub
    Private Sub frmCustomerEnq2_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load

        Try
            ' A saved index that is out of range throws, and the search falls back to the first
            ' column.
            cboSearch.SelectedIndex = My.Settings.CustomerSearch
        Catch
            cboSearch.SelectedIndex = 0
        End Try
        cboType.SelectedIndex = 0
        txtValue.Text = ""
        txtValue.Focus()
    End Sub
    ''' <summary>
    ''' With bMatchMaster True, the load goes ahead only when the focused row's Code equals the
    ''' CardID current in BSAccsm and is not sDefaultCardId; otherwise nothing changes.
    ''' </summary>
    Private Sub LoadData(ByVal bMatchMaster As Boolean)
        If GridMemberView.DataRowCount > 0 Then
            ' If no row is selected, row 0 is selected, but the data is read from the focused row.
            If GridMemberView.SelectedRowsCount = 0 Then GridMemberView.SelectRow(0)
            Dim rowSelected As DataRow = GridMemberView.GetDataRow(Me.GridMemberView.FocusedRowHandle)
            If bMatchMaster Then
                Dim rowMaster As DataRow = DirectCast(frmMain.BSAccsm.Current, DataRowView).Row
                If rowMaster("CardID").ToString <> rowSelected("Code").ToString Then
                    Exit Sub
                ElseIf rowSelected("Code") = DefaultSetting.sDefaultCardId Then
                    Exit Sub
                End If
            End If

            ResetRBFontColor()
            tcMain.SelectedTab = tiHistory
            rdPurchaseHistory.ForeColor = Color.Black
            rdPurchaseHistory.Checked = True
            lblcode.Text = rowSelected("Code").ToString
            lblName.Text = rowSelected("Name").ToString
            lblStatus.Text = "Loading..."
            lblStatus.ForeColor = Color.White


            ' The tables are emptied and DoEvents lets the grids and the Loading status repaint
            ' before the blocking fetch.
            dtPurchase.Rows.Clear()
            dtHistory.Rows.Clear()
            Application.DoEvents()
            GetPurchaseHist()


        Else
            ' With an empty member grid, both history tables are cleared and the labels show NA.
            dtPurchase.Rows.Clear()
            dtHistory.Rows.Clear()
            lblcode.Text = "NA"
            lblName.Text = "NA"
        End If
    End Sub
    ''' <summary>
    ''' Both radio buttons share this handler, so it runs for the one turning off as well; the
    ''' branch follows whichever is now checked.
    ''' </summary>
    Private Sub rdBrowse_CheckedChanged(sender As Object, e As EventArgs) Handles rdPurchaseHistory.CheckedChanged, rdMember.CheckedChanged
        ResetRBFontColor()
        If rdMember.Checked Then
            tcMain.SelectedTabIndex = 0
            rdMember.ForeColor = Color.Black
        ElseIf rdPurchaseHistory.Checked Then
            tcMain.SelectedTabIndex = 1
            rdPurchaseHistory.ForeColor = Color.Black
        End If
    End Sub

    Private Sub ResetRBFontColor()
        ' Both captions return to the inactive colour; the caller then sets the active one to
        ' black.
        rdMember.ForeColor = Color.FromArgb(188, 195, 213)
        rdPurchaseHistory.ForeColor = Color.FromArgb(188, 195, 213)
    End Sub
End Class
