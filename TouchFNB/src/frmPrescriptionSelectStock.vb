' Lets the user search active stock records, collect a deduplicated list of picked items, and hand
' that list to frmPrintPrescription for label printing. btnSearch_Click rebuilds dtSearchStock
' from a query filtered by the cboSearchBy index and adds an IsAdd tick column to it. Ticked rows
' (btnAdd_Click) or double-clicked rows (gvSearch_DoubleClick) go through AddSelectedStock, which
' copies like-named columns into dtSelectedStock. Both grids load their layouts from AcFormSetting
' on Load, keyed by form name plus view name, and the shared context menu saves or deletes rows
' under that same key.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo

Public Class frmPrescriptionSelectStock
    ''' <summary>
    ''' Replaced by a new table on every search rather than cleared, so any earlier reference to it
    ''' keeps the old rows.
    ''' </summary>
    Public dtSearchStock As New DataTable
    ''' <summary>
    ''' Rows build up for the life of the form and are never removed here; the same instance is
    ''' given to the print form.
    ''' </summary>
    Public dtSelectedStock As New DataTable
    Dim dtSearchFormSetting As New FNBDataSet.AcFormSettingDataTable
    Dim dtSelectedFormSetting As New FNBDataSet.AcFormSettingDataTable

    Public Sub New()
        InitializeComponent()

        ' Apart from No, every column name matches a column or alias in the search query, because
        ' AddSelectedStock copies values by column name.
        dtSelectedStock.TableName = "SelectedStock"
        dtSelectedStock.Columns.Add("No", GetType(Integer))
        dtSelectedStock.Columns.Add("Code", GetType(String))
        dtSelectedStock.Columns.Add("BarCode", GetType(String))
        dtSelectedStock.Columns.Add("Description", GetType(String))
        dtSelectedStock.Columns.Add("Description1", GetType(String))
        dtSelectedStock.Columns.Add("Uom", GetType(String))
        dtSelectedStock.Columns.Add("PosPrice", GetType(Decimal))
        dtSelectedStock.Columns.Add("Price2", GetType(Decimal))
        dtSelectedStock.Columns.Add("Price3", GetType(Decimal))
        dtSelectedStock.Columns.Add("Price4", GetType(Decimal))
        dtSelectedStock.Columns.Add("Price5", GetType(Decimal))
        dtSelectedStock.Columns.Add("ISBN", GetType(String))
        dtSelectedStock.Columns.Add("Brand", GetType(String))
        dtSelectedStock.Columns.Add("BrandDesc", GetType(String))
        dtSelectedStock.Columns.Add("Grp", GetType(String))
        dtSelectedStock.Columns.Add("Category", GetType(String))
        dtSelectedStock.Columns.Add("Colour", GetType(String))
        dtSelectedStock.Columns.Add("Sizes", GetType(String))
        dtSelectedStock.Columns.Add("GstTaxCode", GetType(String))

        If sSysTheme <> "Default" Then
            ThemeManager.ChangeTheme(sSysTheme, Me)
        End If
    End Sub

    Private Sub frmPrescriptionSelectStock_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Using ta As New FNBDataSetTableAdapters.AcFormSettingTableAdapter
            ' The key is the form name plus ".gvSearch"; Save Layout and Restore Default build the
            ' same form-plus-view key, so all three must keep that format.
            ta.FillByObjectId(dtSearchFormSetting, Me.Name & ".gvSearch")
            LoadGridSetting(gvSearch, dtSearchFormSetting)
            ta.FillByObjectId(dtSelectedFormSetting, Me.Name & ".gvSelected")
            LoadGridSetting(gvSelected, dtSelectedFormSetting)
        End Using

        ' Bound once here, so rows added later by AddSelectedStock show up without rebinding.
        gcSelected.DataSource = dtSelectedStock

        ' A stored index outside the combo's item range throws and falls back to 0.
        Try
            cboSearchBy.SelectedIndex = My.Settings.PrescriptionSearch
        Catch ex As Exception
            cboSearchBy.SelectedIndex = 0
        End Try

        ' A stored -1 does not take the Catch path, so it is reset to 0 here.
        If cboSearchBy.SelectedIndex < 0 Then
            cboSearchBy.SelectedIndex = 0
        End If
    End Sub

    Private Sub frmPrescriptionSelectStock_FormClosed(sender As Object, e As FormClosedEventArgs) Handles MyBase.FormClosed
        ' The criterion is saved only when the form closes.
        My.Settings.PrescriptionSearch = cboSearchBy.SelectedIndex
        My.Settings.Save()
    End Sub

    Private Sub frmPrescriptionSelectStock_Shown(sender As Object, e As EventArgs) Handles MyBase.Shown
        txtValue.Select()
    End Sub

    Private Sub cboSearchBy_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboSearchBy.SelectedIndexChanged
        If cboSearchBy.SelectedIndex >= 0 Then
            txtValue.Properties.NullValuePrompt = "Search " & cboSearchBy.SelectedItem.ToString
        End If

        txtValue.Select()
    End Sub

    Private Sub txtValue_KeyDown(sender As Object, e As KeyEventArgs) Handles txtValue.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Enter runs the same search as the button.
            btnSearch_Click(sender, e)
        End If
    End Sub

    Private Sub btnSearch_Click(sender As Object, e As EventArgs) Handles btnSearch.Click
        ' An empty value leaves only wildcards, so "Code Like '%'" returns every active item.
        Dim sValue As String = txtValue.Text.Trim
        Dim sql As String = "Select" _
                      & " Code, BarCode, Description, Description1, Uom, PosPrice, Price2, Price3, Price4, Price5, ISBN, Brand," _
                      & " (Select Description from AcBrand Where Code = AcStkAll.Brand) as BrandDesc," _
                      & " Grp, Category, Colour, Sizes, AcGstTaxCodeSupply as GstTaxCode" _
                      & " from AcStkAll where Active = 'Y'"

        ' Code, barcode and the code parts of brand, group and category use a prefix match (value
        ' followed by %); descriptions use a contains match (% on both sides). An index with no
        ' matching Case adds no filter.
        Select Case cboSearchBy.SelectedIndex
            Case 0
                sql &= " and Code Like " & stQuotedStr(sValue & "%")
            Case 1
                ' A barcode also matches through vwAcStkAllMultiBarcode, but only for the same
                ' Code and Uom pair.
                sql &= " and (BarCode Like " & stQuotedStr(sValue & "%") & " or Exists" _
                    & " (Select 1 from vwAcStkAllMultiBarcode b Where b.Code = AcStkAll.Code and b.Uom = AcStkAll.Uom and b.BarCode Like " & stQuotedStr(sValue & "%") & "))"

            Case 2
                sql &= " and Description Like " & stQuotedStr("%" & sValue & "%")
            Case 3
                sql &= " and Description1 Like " & stQuotedStr("%" & sValue & "%")
            Case 4
                sql &= " and (Brand Like " & stQuotedStr(sValue & "%") & " or Exists" _
                    & " (Select 1 from AcBrand b Where b.Code = AcStkAll.Brand and b.Description Like " & stQuotedStr("%" & sValue & "%") & "))"

            Case 5
                sql &= " and (Grp Like " & stQuotedStr(sValue & "%") & " or Exists" _
                    & " (Select 1 from AcGroup b Where b.Code = AcStkAll.Grp and b.Description Like " & stQuotedStr("%" & sValue & "%") & "))"

            Case 6
                sql &= " and (Category Like " & stQuotedStr(sValue & "%") & " or Exists" _
                    & " (Select 1 from AcCat b Where b.Code = AcStkAll.Category and b.Description Like " & stQuotedStr("%" & sValue & "%") & "))"

        End Select
        ' One Code can return several rows, one per Uom, which is why selection is keyed on Code
        ' plus Uom.
        sql &= " Order by Code, Uom"

        dtSearchStock = OpenSql(sql)

        ' The new column starts as DBNull, and CBool on DBNull throws, so every row is set to
        ' False before btnAdd_Click reads it.
        dtSearchStock.Columns.Add("IsAdd", GetType(Boolean))
        For Each drow As DataRow In dtSearchStock.Rows
            drow("IsAdd") = False
        Next

        gcSearch.DataSource = dtSearchStock

        ' Zero rows still replace the grid's data, so the previous results are cleared.
        If dtSearchStock.Rows.Count = 0 Then
            ShowWaitDialog("No Stock Found.", True, "")
        End If
    End Sub

    Private Sub btnAdd_Click(sender As Object, e As EventArgs) Handles btnAdd.Click
        ' Commits a pending checkbox edit to its DataRow; without this the last tick clicked could
        ' be missed by the loop.
        gvSearch.CloseEditor()
        gvSearch.UpdateCurrentRow()

        Dim iAddCount As Integer = 0
        ' Before any search the table has no rows, so the loop is skipped and the prompt below
        ' appears.
        For Each drow As DataRow In dtSearchStock.Rows
            If CBool(drow("IsAdd")) Then
                AddSelectedStock(drow)
                drow("IsAdd") = False
                ' Counts every ticked row, including ones AddSelectedStock skips as duplicates, so
                ' re-adding duplicates gives no prompt.
                iAddCount += 1
            End If
        Next

        If iAddCount = 0 Then
            ShowWaitDialog("Please Tick at least one Stock to Add.", True, "")
        End If
    End Sub

    Private Sub gvSearch_DoubleClick(sender As Object, e As EventArgs) Handles gvSearch.DoubleClick
        Dim hit As GridHitInfo = gvSearch.CalcHitInfo(gcSearch.PointToClient(MousePosition))
        ' Double-clicks on the tick column are ignored so they only toggle the tick, and clicks
        ' outside a row cell are ignored as well.
        If hit.InRowCell AndAlso hit.Column IsNot colAdd Then
            AddSelectedStock(gvSearch.GetDataRow(hit.RowHandle))
        End If
    End Sub

    Sub AddSelectedStock(drow As DataRow)
        ' Skips a pair that is already selected. For example, adding A100/BOX twice keeps one row,
        ' but A100/PCS is added as a separate row.
        If dtSelectedStock.Select("Code = " & stQuotedStr(drow("Code").ToString) & " and Uom = " & stQuotedStr(drow("Uom").ToString)).Length > 0 Then
            Exit Sub
        End If

        Dim dr As DataRow = dtSelectedStock.NewRow
        ' Rows are only ever appended, so No runs 1, 2, 3 in the order items were added.
        dr("No") = dtSelectedStock.Rows.Count + 1

        For Each col As DataColumn In dtSelectedStock.Columns
            If col.ColumnName <> "No" Then
                ' Only columns that exist in the source row are copied; any others stay DBNull.
                If drow.Table.Columns.Contains(col.ColumnName) Then
                    dr(col.ColumnName) = drow(col.ColumnName)
                End If
            End If
        Next

        dtSelectedStock.Rows.Add(dr)
    End Sub

    Private Sub btnPrintLabel_Click(sender As Object, e As EventArgs) Handles btnPrintLabel.Click
        If dtSelectedStock.Rows.Count = 0 Then
            ShowWaitDialog("Please Add at least one Stock to Print Label.", True, "")
            Exit Sub
        End If

        Using frm As New frmPrintPrescription("", False)
            ' Passes the same table instance, so changes the print form makes to it are visible
            ' here.
            frm.dtSelectedStock = dtSelectedStock
            frm.ShowDialog()
        End Using

    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub btnKeyboard_Click(sender As Object, e As EventArgs) Handles btnKeyboard.Click
        txtValue.Select()
        ShowKeyboard("Prescription", False)

    End Sub

    Private Function GetLayoutGridView() As DevExpress.XtraGrid.Views.Grid.GridView
        ' cmsGrid is shared by both grids; SourceControl tells which grid opened the menu, and
        ' gvSearch is the fallback.
        If cmsGrid.SourceControl Is gcSelected Then
            Return gvSelected
        End If

        Return gvSearch
    End Function

    Private Sub SaveLayoutToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SaveLayoutToolStripMenuItem.Click
        Dim view As DevExpress.XtraGrid.Views.Grid.GridView = GetLayoutGridView()

        If ShowConfirmDialog("Are You Sure to Save Current Grid Layout?") = DialogResult.Yes Then
            ' Chooses the settings table that was loaded for the chosen view, and the same
            ' form-plus-view key used on Load.
            SaveGridSetting(view, If(view Is gvSelected, dtSelectedFormSetting, dtSearchFormSetting), Me.Name & "." & view.Name, True)
        End If
    End Sub

    Private Sub RestoreDefaultLayoutToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RestoreDefaultLayoutToolStripMenuItem.Click
        Dim view As DevExpress.XtraGrid.Views.Grid.GridView = GetLayoutGridView()

        If ShowConfirmDialog("Are You Sure to Restore Default Grid Layout?") = DialogResult.Yes Then
            ' Deletes only the stored rows for this view's key. The grid on screen keeps its
            ' current layout, because RefreshData reloads data but not layout.
            ExecSQL("Delete From AcFormSetting Where AcObjectId = " & stQuotedStr(Me.Name & "." & view.Name))
            ShowWaitDialog("Please Logout and Login the System to Reflect the Default Grid Layout", True, "")
            view.RefreshData()
        End If
    End Sub


    Private Sub frmPrescriptionSelectStock_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        ' Escape closes the form and F9 prints labels, through the same handlers as the buttons.
        Select Case e.KeyCode
            Case Keys.Escape
                btnCancel_Click(sender, e)
            Case Keys.F9
                btnPrintLabel_Click(sender, e)
        End Select

    End Sub
End Class
