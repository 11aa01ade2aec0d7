' Searches stock items by a column picked in cboSearch and a pattern built from txtValue, and
' shows the matches in the search grid. Rows whose Barcode already appears in the result grid are
' left out. Load restores both grids' layouts and the two combo selections, and closing the form
' saves the selections again. A search runs one parameterized UNION ALL query over the main stock
' barcodes and the extra barcode table, binds the resulting table, and then removes overlapping
' rows. Enter in the text box and several function keys send work to the button handlers.
Imports System.Drawing.Printing
Imports DevExpress.XtraGrid.Columns

Partial Public Class frmBarcodeLabelMulti
    Inherits System.Windows.Forms.Form

    Friend WithEvents GridColumn161 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn162 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn163 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn164 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn165 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn166 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn167 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn168 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn169 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn170 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn171 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn172 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn173 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn174 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn175 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn176 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn177 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn178 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn179 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn180 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn181 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn182 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn183 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn184 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn185 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn186 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn187 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn188 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn189 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn190 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn191 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn192 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn193 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn194 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn195 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNumOfCopy As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemSpinEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemSpinEdit
    Friend WithEvents BehaviorManager1 As DevExpress.Utils.Behaviors.BehaviorManager
    ''' <summary>
    ''' Reassigned after every search to the binding manager of the newly filled SearchItem table,
    ''' so a reference taken before a search points at the previous table.
    ''' </summary>
    Public bmSearch As BindingManagerBase

    Protected Overrides ReadOnly Property CreateParams() As CreateParams
        Get

            ' The extended style bit is ORed into the value the base class produces, so any
            ' extended styles already set there are kept.
            Dim cp As CreateParams = MyBase.CreateParams
            cp.ExStyle = cp.ExStyle Or &H2000000
            Return cp
        End Get
    End Property

    Private Sub PreVentFlicker()
        ' These control styles turn on buffered, user-drawn painting, and UpdateStyles applies
        ' them to the existing window handle straight away.
        SetStyle(ControlStyles.OptimizedDoubleBuffer, True)
        SetStyle(ControlStyles.UserPaint, True)
        SetStyle(ControlStyles.AllPaintingInWmPaint, True)
        UpdateStyles()

    End Sub

    Private Sub frmBarcodeLabelMulti_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        ' Only the combo indexes are stored, not their text, so they stay meaningful only while
        ' the combo item lists keep the same order.
        My.Settings.BarcodeSearch = cboSearch.SelectedIndex
        My.Settings.BarcodeSearchType = cboType.SelectedIndex
    End Sub

    Private Sub frmBarcodeLabelMulti_Load(sender As Object, e As EventArgs) Handles Me.Load

        ' The setting rows for both grids are loaded by object ids of the form
        ' "<FormName>.GridSearch" and "<FormName>.GridResult" and then applied to the grids. The
        ' adapter is disposed even if the fill or apply throws.
        Dim da1 As New FNBDataSetTableAdapters.AcFormSettingTableAdapter
        Try
            da1.FillByMultipleObjectId(FNBDataSet.AcFormSetting, Me.Name & ".GridSearch", Me.Name & ".GridResult")
            FuncLib.LoadMultiGridSetting({GridSearch, GridResult}, FNBDataSet.AcFormSetting, Me.Name)
        Finally
            da1.Dispose()
        End Try
        ' A saved index that is out of range for the current item list throws, and the Catch falls
        ' back to the first item rather than failing the load.
        Try
            cboSearch.SelectedIndex = My.Settings.BarcodeSearch
        Catch
            cboSearch.SelectedIndex = 0
        End Try

        Try
            cboType.SelectedIndex = My.Settings.BarcodeSearchType
        Catch
            cboType.SelectedIndex = 0
        End Try

        ' A barcode handed over from the main form triggers a search straight away. It is then
        ' cleared so that reopening this form does not repeat the same search.
        If frmMain.CurrentSearchBarcode <> "" Then
            txtValue.Text = frmMain.CurrentSearchBarcode.Trim

            btnSearch_Click(btnSearch, EventArgs.Empty)

            frmMain.CurrentSearchBarcode = ""
        End If

        txtValue.Focus()

    End Sub

    Private Sub frmBarcodeLabelMulti_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        ' Focus is set again here because a Focus call made during Load can be lost while the form
        ' is not yet visible.
        txtValue.Focus()
    End Sub

    Private Sub txtValue_KeyDown(sender As Object, e As KeyEventArgs) Handles txtValue.KeyDown
        ' Enter with non-empty text runs the search and then clears the box, so the next scanned
        ' or typed value starts empty. The search has already read the text before it is cleared.
        If e.KeyCode = Keys.Enter Then
            If txtValue.Text <> "" Then
                btnSearch_Click(sender, e)
                txtValue.Text = ""
            End If
        End If

    End Sub

    Private Sub btnSearch_Click(sender As Object, e As EventArgs) Handles btnSearch.Click
        Dim ds As New DataSet
        Dim val As String
        Dim order As String
        Dim strCol As String
        Dim data As String
        Dim pattern As String

        ' Blank text makes the pattern just "%" or "%%", which matches every non-null value in the
        ' chosen column, so the optional confirmation guards a full stock load.
        If String.IsNullOrEmpty(txtValue.Text.Trim) Then
            If DefaultSetting.sIsEnableLoadAllStockPrompt = "Y" Then
                Dim result As DialogResult = FuncLib.ShowConfirmDialog("Are you sure to proceed to load all stock item?", True)

                If result = DialogResult.No Then
                    Exit Sub

                End If

            End If

        End If


        ' Index 0 gives a prefix match and any other index gives a contains match. For example,
        ' "ABC" becomes "ABC%" or "%ABC%". The text is not trimmed here, so trailing spaces become
        ' part of the pattern, and any % or _ the user types acts as a wildcard.
        If cboType.SelectedIndex = 0 Then
            pattern = txtValue.Text & "%"
        Else
            pattern = "%" & txtValue.Text & "%"
        End If
        val = " Like @SearchValue "

        ' Column names cannot be passed as parameters, so the combo text is bracket-quoted with
        ' any "]" doubled. For example, "Bar]Code" becomes "[Bar]]Code]".
        Dim colName As String = "[" & cboSearch.SelectedItem.ToString.Replace("]", "]]") & "]"

        ' This is appended only after the second SELECT, so it orders the combined UNION ALL
        ' result and refers to the output column name.
        order = " Order by " & colName

        ' The s alias is used in both halves of the union, so the filter always applies to the
        ' AcStkAll column.
        strCol = "s." & colName
        Dim strActive As String = ""

        If chkStockActive.Checked = True Then
            ' The trailing "and " joins onto the column filter, giving for example "Where Active =
            ' 'Y' and s.[Code] Like @SearchValue".
            strActive = "Active = 'Y' and "
        End If

        ' The first half returns each stock row with its own barcode. Left joins add the brand,
        ' group, category, colour and size descriptions, so a missing lookup code gives nulls
        ' instead of dropping the row. The GST and SST rates come from AcGstTax rows of the
        ' matching tax types.
        data = "Select s.Code,s.Uom,s.IsBaseUom,s.BaseUom,s.Operator,s.Conversion_Rate,s.UomPrice,s.BarCode as Barcode,s.POSPrice,s.[Description]," & vbCrLf &
                    "s.Description1,s.Category,s.Price1,s.Price2,s.Price3,s.Price4,s.Price5,s.Margin,s.MinimumQty," & vbCrLf &
                    "s.ReOrderQty,s.BalanceQty,s.Grp,s.Brand,s.SalesAccount,s.SalesReturn,s.Colour,s.Sizes,s.MinimumPrice," & vbCrLf &
                    "s.UomPoints,s.UomRedeemPoints,s.POSPoints,s.POSRedeemPoints,s.ISBN,s.Pwp,s.PwpDate,s.UomPwpAmount,s.UomPwpPrice,s.POSPwpAmount," & vbCrLf &
                    "s.POSPwpPrice,s.MixID,s.DiscQty,s.Discount,s.DownloadBal,s.CalcBal,s.UomIsFreeOne,s.POSIsFreeOne,s.PromoPrice,s.PromoStaTime," & vbCrLf &
                    "s.PromoEndTime,s.IsSerial,s.IsWeightItem,s.StkStaDate,s.PwpEndDate,s.FreeStaDate,s.FreeEndDate,s.ChPriceExc,s.[Counter],s.EditDate," & vbCrLf &
                    "s.MixStaDate,s.MixEndDate,s.MixNoOfItem,s.MixDiscount,s.PicturePath,s.Tax,s.ArticleNo,s.DiscQtyIsValue,s.Active,s.NextModifierGroup," & vbCrLf &
                    "s.CreateBy,s.EditBy,s.CreateDate,s.IsFromICenter,s.IsStkGiveFreeDiffItem,s.IsFreeDiffItem,s.FreeDiffItemStaDate,s.FreeDiffItemEndDate,s.GiveFreeDiffItemStaDate,s.GiveFreeDiffItemEndDate," & vbCrLf &
                    "s.RangeDiscStaDate,s.RangeDiscEndDate,s.IsRangeDisc,s.sIsGSTCom,s.NotAllowDiscount,s.AcGstTaxCodeSupply,s.IsEnableServiceCharge,s.PrinterGroup,s.StockPrice2IsGSTInclusive,s.StockPrice3IsGSTInclusive," & vbCrLf &
                    "s.StockPrice4IsGSTInclusive,s.StockPrice5IsGSTInclusive,s.StockIsOpenQuantity,s.StockIsSerialNumber,s.AcTaxIDSupplySST," & vbCrLf &
                    "AcBrand.[Description] as BrandDesc, AcGroup.[Description] as GrpDesc, AcCat.[Description] as CateDesc," & vbCrLf &
                    "AcColour.[Description] as ColourDesc, AcSize.[Description] as SizesDesc" & vbCrLf &
                    ",gst.GSTTax as GSTTaxPercent, sst.GSTTax as SSTTaxPercent From AcStkAll s" & vbCrLf &
                    "    Left Join AcBrand on (s.Brand=AcBrand.Code) " & vbCrLf &
                    "    Left Join AcGroup on (s.Grp=AcGroup.Code) " & vbCrLf &
                    "    Left Join AcCat on (s.Category=AcCat.Code)    " & vbCrLf &
                    "    Left Join AcColour on (s.Colour=AcColour.Code)" & vbCrLf &
                    "    Left Join AcSize on (s.Sizes=AcSize.Code)" & vbCrLf &
                    "    Left Join AcGstTax gst on (gst.AcGstTaxCode=s.AcGstTaxCodeSupply and gst.TaxType='GST')" & vbCrLf &
                    "    Left Join AcGstTax sst on (sst.AcGstTaxCode=s.AcTaxIDSupplySST and sst.TaxType in ('SLT','SVT')) Where " & strActive & strCol & val


        ' UNION ALL keeps duplicates, and both SELECT lists must match column for column, so any
        ' column added to one half must also be added to the other in the same position.
        data = data & " Union All "

        ' The second half returns one row per extra barcode, with Barcode taken from mb. The inner
        ' join on both Code and Uom drops barcode rows that have no matching stock unit.
        data = data & "select s.Code,s.Uom,s.IsBaseUom,s.BaseUom,s.Operator,s.Conversion_Rate,s.UomPrice,mb.BarCode as Barcode,s.POSPrice,s.[Description]," & vbCrLf &
                    "s.Description1,s.Category,s.Price1,s.Price2,s.Price3,s.Price4,s.Price5,s.Margin,s.MinimumQty," & vbCrLf &
                    "s.ReOrderQty,s.BalanceQty,s.Grp,s.Brand,s.SalesAccount,s.SalesReturn,s.Colour,s.Sizes,s.MinimumPrice," & vbCrLf &
                    "s.UomPoints,s.UomRedeemPoints,s.POSPoints,s.POSRedeemPoints,s.ISBN,s.Pwp,s.PwpDate,s.UomPwpAmount,s.UomPwpPrice,s.POSPwpAmount," & vbCrLf &
                    "s.POSPwpPrice,s.MixID,s.DiscQty,s.Discount,s.DownloadBal,s.CalcBal,s.UomIsFreeOne,s.POSIsFreeOne,s.PromoPrice,s.PromoStaTime," & vbCrLf &
                    "s.PromoEndTime,s.IsSerial,s.IsWeightItem,s.StkStaDate,s.PwpEndDate,s.FreeStaDate,s.FreeEndDate,s.ChPriceExc,s.[Counter],s.EditDate," & vbCrLf &
                    "s.MixStaDate,s.MixEndDate,s.MixNoOfItem,s.MixDiscount,s.PicturePath,s.Tax,s.ArticleNo,s.DiscQtyIsValue,s.Active,s.NextModifierGroup," & vbCrLf &
                    "s.CreateBy,s.EditBy,s.CreateDate,s.IsFromICenter,s.IsStkGiveFreeDiffItem,s.IsFreeDiffItem,s.FreeDiffItemStaDate,s.FreeDiffItemEndDate,s.GiveFreeDiffItemStaDate,s.GiveFreeDiffItemEndDate," & vbCrLf &
                    "s.RangeDiscStaDate,s.RangeDiscEndDate,s.IsRangeDisc,s.sIsGSTCom,s.NotAllowDiscount,s.AcGstTaxCodeSupply,s.IsEnableServiceCharge,s.PrinterGroup,s.StockPrice2IsGSTInclusive,s.StockPrice3IsGSTInclusive," & vbCrLf &
                    "s.StockPrice4IsGSTInclusive,s.StockPrice5IsGSTInclusive,s.StockIsOpenQuantity,s.StockIsSerialNumber,s.AcTaxIDSupplySST," & vbCrLf &
                    "AcBrand.[Description] as BrandDesc, AcGroup.[Description] as GrpDesc, AcCat.[Description] as CateDesc," & vbCrLf &
                    "AcColour.[Description] as ColourDesc, AcSize.[Description] as SizesDesc" & vbCrLf &
                    ",gst.GSTTax as GSTTaxPercent, sst.GSTTax as SSTTaxPercent From AcStkMultiBarcode mb" & vbCrLf &
                    "    Inner Join AcStkAll s on mb.StockID=s.Code and mb.Uom=s.Uom" & vbCrLf &
                    "    Left Join AcBrand on (s.Brand=AcBrand.Code) " & vbCrLf &
                    "    Left Join AcGroup on (s.Grp=AcGroup.Code) " & vbCrLf &
                    "    Left Join AcCat on (s.Category=AcCat.Code)    " & vbCrLf &
                    "    Left Join AcColour on (s.Colour=AcColour.Code)" & vbCrLf &
                    "    Left Join AcSize on (s.Sizes=AcSize.Code)" & vbCrLf &
                    "    Left Join AcGstTax gst on (gst.AcGstTaxCode=s.AcGstTaxCodeSupply and gst.TaxType='GST')" & vbCrLf &
                    "    Left Join AcGstTax sst on (sst.AcGstTaxCode=s.AcTaxIDSupplySST and sst.TaxType in ('SLT','SVT'))Where " & strActive & strCol & val & order

        Dim da As New SqlClient.SqlDataAdapter(data, frmLogin.ConnectionString)
        ' The placeholder appears once in each half of the union, and this single parameter
        ' supplies both. Fill opens and closes the connection itself.
        da.SelectCommand.Parameters.AddWithValue("@SearchValue", pattern)
        ds.Clear()

        da.Fill(ds, "SearchItem")
        dgSearch.DataSource = ds.Tables("SearchItem")
        bmSearch = Me.BindingContext(ds.Tables("SearchItem"))
        GridSearch.Focus()
        da.Dispose()

        txtValue.Focus()

        ' Rows already in the result grid are removed from the new search table by matching on
        ' Barcode. The cost is the number of result rows times the number of search rows.
        If dgResult.DataSource IsNot Nothing Then
            ' excludes from source tbl
            Dim dtResultTbl As DataTable = CType(dgResult.DataSource, DataTable)

            For Each sourceRow As DataRow In dtResultTbl.Rows
                Dim sourceBarcode As Object = sourceRow("Barcode")

                Dim dtSearchTbl As DataTable = CType(dgSearch.DataSource, DataTable)
                ' The loop runs backwards and skips rows already marked Deleted, because reading a
                ' field of a deleted row throws. Object.Equals treats two DBNull values as equal,
                ' so a null barcode in the results also removes null-barcode search rows.
                For i As Integer = dtSearchTbl.Rows.Count - 1 To 0 Step -1
                    Dim tgtRow As DataRow = dtSearchTbl.Rows(i)
                    If tgtRow.RowState = DataRowState.Deleted Then Continue For

                    Dim targetBarcode As Object = tgtRow("Barcode")
                    If Object.Equals(targetBarcode, sourceBarcode) Then
                        tgtRow.Delete()
                    End If
                Next
            Next

            ' Filled rows start as Unchanged, so Delete only marks them, and AcceptChanges then
            ' removes them physically. For example, if "123" is in the results and both a main row
            ' and an extra barcode row show "123", both rows disappear.
            CType(dgSearch.DataSource, DataTable).AcceptChanges()
        End If


    End Sub

    Private Sub frmBarcodeLabelMulti_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        ' Escape is handled first and returns, so the Select below deals only with the other
        ' shortcut keys.
        If e.KeyCode = Windows.Forms.Keys.Escape Then

            btnClose_Click(sender, e)
            Exit Sub
        End If

        Select Case e.KeyCode
            Case Keys.B
                ' The test uses exact equality, so only Ctrl+B opens the keyboard and Ctrl+Shift+B
                ' does nothing.
                If Control.ModifierKeys = Keys.Control Then
                    btnKeyboard_Click(sender, e)
                End If

            Case Keys.Escape
                btnClose_Click(sender, e)
            Case Keys.F10
                ' F10 runs the search and then puts the caret at the end of the text box, so
                ' typing continues after the existing text.
                btnSearch_Click(sender, e)
                txtValue.Focus()
                txtValue.Select(txtValue.Text.Length, 0)
            Case Keys.F7
                ' F7, F8 and F6 go to the design, preview and print handlers, in that order.
                btnDesign_Click(sender, e)

            Case Keys.F8
                btnPreview_Click(sender, e)

            Case Keys.F6
                btnPrint_Click(sender, e)

            Case Keys.V
                ' Only Shift on its own with V shows the design button, and nothing here hides it
                ' again.
                If Control.ModifierKeys = Keys.Shift Then
                    btnDesign.Visible = True
                End If

        End Select

    End Sub


End Class
