''' <summary>
''' Runs a stock search dialog for a point-of-sale screen. Typed text is matched against barcodes
''' and descriptions in the stock table and the multi-barcode table. When the user confirms, the
''' focused row's barcode is left in strReturnBarcode for the caller. For up to 100 hits, each row
''' is priced against two promotion procedures and gets the lower promo price. Price columns the
''' user has no right to see are removed before the grid is bound. A separate button fills the
''' Balance column from a remote server by one of two query paths, with a local fallback on error.
''' mrow is read from the main form's current sales record when the form is built, so that record
''' must exist first.
''' </summary>
Public Class frmstockLookup

    ''' <summary>
    ''' Reassigned at the end of every search to the binding manager of the newest SearchItem table.
    ''' </summary>
    Public bmSearch As BindingManagerBase
    ''' <summary>
    ''' Holds the focused row's barcode once the user confirms. It stays empty when the form is
    ''' closed by Close or Escape, or while the grid is empty, so callers can treat empty as no
    ''' selection.
    ''' </summary>
    Public strReturnBarcode As String = ""
    ''' <summary>
    ''' Fetched on the first balance check in the second integration path. Once it is non-empty, it
    ''' is reused for later checks on the same form instance.
    ''' </summary>
    Dim SQLConnString As String
    ''' <summary>
    ''' Company of the default counter. It is looked up on the first balance check in the first
    ''' integration path and then cached for this form instance.
    ''' </summary>
    Dim CompanyID As String
    ''' <summary>
    ''' Receives the balance result decoded from XML. It is reset before each read so tables from an
    ''' earlier check do not mix in.
    ''' </summary>
    Private dsBalance As New DataSet
    ''' <summary>
    ''' Captured when the form is constructed, and the cast throws if the main form's binding source
    ''' has no current row. Its DocumentTime is the target date for every promotion lookup made
    ''' during a search.
    ''' </summary>
    Dim mrow As DataRow = CType(frmMain.BSAccsm.Current, DataRowView).Row

    Sub New()

        InitializeComponent()
        ' Designer colours are only overridden when a theme other than the default is selected.
        If DefaultSetting.sSysTheme <> "Default" Then
            LoadCustomTheme()
        End If


    End Sub

    Public Sub LoadCustomTheme()

        Panel6.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.TopMainPanel)
        PanelControl1.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.PanelType1)
        btnOK.Appearance.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.ActionButton)

    End Sub

    ''' <summary>
    ''' The composited extended style makes Windows paint the form and all its child controls
    ''' together in one double-buffered pass. This cuts flicker when the grid and panels redraw.
    ''' </summary>
    Protected Overrides ReadOnly Property CreateParams As CreateParams
        Get

            'add the WS_EX_COMPOSITED style to the inherited parms
            Dim parms As CreateParams = MyBase.CreateParams
            parms.ExStyle = parms.ExStyle Or &H2000000

            Return parms

        End Get
    End Property

    Private Sub PreVentFlicker()

        ' The three style flags work together: paint only in WM_PAINT, paint it ourselves, and
        ' buffer it. UpdateStyles applies them to the existing handle.
        Me.SetStyle(ControlStyles.OptimizedDoubleBuffer, True)
        Me.SetStyle(ControlStyles.UserPaint, True)
        Me.SetStyle(ControlStyles.AllPaintingInWmPaint, True)
        Me.UpdateStyles()

    End Sub

    ''' <summary>
    ''' Saves the chosen search column and search type indexes to user settings so that Load can
    ''' restore them next time.
    ''' </summary>
    Private Sub frmstockLookup_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed

        My.Settings.StockSearch = cboSearch.SelectedIndex
        My.Settings.StockSearchType = cboType.SelectedIndex

    End Sub

    Private Sub frmstockLookup_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Try
            ' An index saved earlier that is out of range for the current items throws, so the
            ' code falls back to the first item.
            cboSearch.SelectedIndex = My.Settings.StockSearch
        Catch
            cboSearch.SelectedIndex = 0
        End Try

        Try
            cboType.SelectedIndex = My.Settings.StockSearchType
        Catch
            cboType.SelectedIndex = 0
        End Try

        ' A barcode handed over by the main form triggers an immediate search. It is then cleared
        ' so the next opening of the form does not repeat it.
        If frmMain.CurrentSearchBarcode <> "" Then
            txtValue.Text = frmMain.CurrentSearchBarcode.Trim
            btnSearch_Click(btnSearch, EventArgs.Empty)
            frmMain.CurrentSearchBarcode = ""
        End If

        txtValue.Focus()

    End Sub

    Private Sub frmstockLookup_Shown(sender As Object, e As EventArgs) Handles Me.Shown

        txtValue.Focus()

    End Sub

    Private Sub btnOK_Click(sender As Object, e As EventArgs) Handles btnOK.Click

        ' With an empty grid the click does nothing, and strReturnBarcode keeps its previous
        ' value.
        If GridMainView1.RowCount > 0 Then
            strReturnBarcode = GridMainView1.GetFocusedRowCellValue("Barcode").ToString()
            MyBase.Close()
            MyBase.Dispose()
        End If

    End Sub

    Private Sub txtValue_KeyDown(sender As Object, e As KeyEventArgs) Handles txtValue.KeyDown

        ' Enter makes a three-way choice. Typed text runs a search and clears the box. An empty
        ' box with results confirms the focused row. An empty box with no results searches with
        ' pattern "%%", which matches every eligible item.
        If e.KeyCode = Keys.Enter Then
            If txtValue.Text <> "" Then
                btnSearch_Click(sender, e)
                ' Clearing the box means the next Enter falls into the confirm branch.
                txtValue.Text = ""
            Else
                If GridMainView1.RowCount > 0 Then
                    btnOK_Click(sender, e)
                Else
                    btnSearch_Click(sender, e)
                End If
            End If
        ElseIf e.KeyCode = Keys.Up Then
            ' Up and Down hand focus to the grid and step the focused row by one.
            GridMainView1.Focus()
            btnUp_Click(sender, e)
        ElseIf e.KeyCode = Keys.Down Then
            GridMainView1.Focus()
            btnDown_Click(sender, e)
        End If

    End Sub

    Private Sub btnUp_Click(sender As Object, e As EventArgs)

        If GridMainView1.RowCount > 0 Then GridMainView1.MovePrev()

    End Sub

    Private Sub btnDown_Click(sender As Object, e As EventArgs)

        If GridMainView1.RowCount > 0 Then GridMainView1.MoveNext()

    End Sub

    ''' <summary>
    ''' Builds one parameterised query from two selects joined by UNION ALL. It fills SearchItem,
    ''' removes restricted price columns, adds promotion prices for small result sets, binds the
    ''' grid and applies any saved layout.
    ''' </summary>
    Private Sub btnSearch_Click(sender As Object, e As EventArgs) Handles btnSearch.Click
        txtValue.Text = txtValue.Text.Trim

        Dim dsSearch As New DataSet
        Dim mysql As String
        ' One parameter serves all six LIKE tests. It is later wrapped in % signs, so "cola"
        ' becomes "%cola%" and matches anywhere in Barcode, Description or Description1.
        Dim skey As String = " Like @SearchKey "
        ' The selected combo text is used directly as the sort column. Being appended after the
        ' second select, it orders the combined UNION result.
        Dim sOrder As String = " Order by " & cboSearch.SelectedItem.ToString
        Dim sfield As String = cboSearch.SelectedItem.ToString


        ' First branch: active, scan-enabled stock items, leaving out any code and UOM pair found
        ' in AcInCardStockAs. Balance, PromoPrice and the BonusBuy columns are empty placeholders
        ' filled in later.
        mysql = "Select Barcode,AcStkAll.Description,PosPrice,Price2,Price3,Price4,Price5,ISBN,Description1,AcStkAll.Code,Uom,Brand,(Select Description from AcBrand Where Code = AcStkall.Brand) as BrandDesc,Grp,Category,Colour,Sizes,AcGstTaxCodeSupply As GstTaxCode, '' As Balance, '' as PromoPrice, " &
                "'' as BonusBuyNumber, '' as BonusBuyProfile " &
                "from AcStkAll where Active ='Y' and IsEnablePOSScan = 'Y' and not exists (select AcStockid from AcInCardStockAs Where AcStockID = AcStkall.Code and AcStockUOMID = AcStkAll.UOM) and " &
                " (Barcode " & skey & " or Description " & skey & " or Description1 " & skey & " )"
        mysql = mysql + " Union All "
        ' Second branch: alternate barcodes joined to item details by stock code and UOM. Its
        ' WHERE tests on Active and IsEnablePOSScan drop any barcode whose item did not join,
        ' because those columns are null for it.
        mysql = mysql + "select a.Barcode,b.Description,b.PosPrice,Price2,Price3,Price4,Price5, b.ISBN,b.Description1,b.Code,b.Uom,b.Brand,b.BrandDesc,b.Grp,b.Category,b.Colour,b.Sizes,b.AcGstTaxCodeSupply As GstTaxCode," &
                    "'' As Balance, '' as PromoPrice, '' as BonusBuyNumber, '' as BonusBuyProfile from AcStkMultiBarcode a " &
                    "Left Outer Join (Select AcStkAll.Description,PosPrice,Price2,Price3,Price4,Price5, ISBN,Description1,AcStkAll.Code,Uom,Brand,(Select Description from AcBrand Where Code = AcStkall.Brand) as BrandDesc,Grp,Category,Colour,Sizes, AcGstTaxCodeSupply, Active,IsEnablePOSScan " &
                    "from AcStkAll ) b ON (a.StockID = b.Code And a.Uom = b.Uom) Where  Active ='Y' and IsEnablePOSScan = 'Y' and  (Barcode " & skey & " or Description " & skey & " or Description1 " & skey & " )" + sOrder

        Dim dsbiSearch As New SqlClient.SqlDataAdapter(mysql, frmLogin.ConnectionString)
        ' The trimmed text is wrapped with % on both sides, so an empty box yields "%%".
        dsbiSearch.SelectCommand.Parameters.AddWithValue("@SearchKey", "%" & txtValue.Text.Trim & "%")

        dsSearch.Clear()
        dsbiSearch.Fill(dsSearch, "SearchItem")

        ' Columns are removed from the table before binding, so a restricted price never reaches
        ' the grid.
        If Not CheckOnlyUserAccess("10246") Then ' No price2 access right
            dsSearch.Tables("SearchItem").Columns.Remove("Price2")
        End If
        If Not CheckOnlyUserAccess("10247") Then ' No price3 access right
            dsSearch.Tables("SearchItem").Columns.Remove("Price3")
        End If
        If Not CheckOnlyUserAccess("10248") Then ' No price4 access right
            dsSearch.Tables("SearchItem").Columns.Remove("Price4")
        End If
        If Not CheckOnlyUserAccess("10249") Then ' No price5 access right
            dsSearch.Tables("SearchItem").Columns.Remove("Price5")
        End If

        ' Each row costs two procedure calls. Above 100 rows the loop is skipped and PromoPrice
        ' stays an empty string.
        If dsSearch.Tables("SearchItem").Rows.Count <= 100 Then

            For Each drStock As DataRow In dsSearch.Tables("SearchItem").Rows

                Dim dt As DataTable

                ' Asks for best-buy offers at the up counter location, using the sales record's
                ' DocumentTime and the row's POS price. The member flag defaults to "N" when the
                ' main form holds none.
                Dim promoSql As New SmartPOSCommand(String.Empty)
                promoSql.SQL = "Exec pfPOSCarPromotionZ001BestBuy @AcLocationID#s, @AcStockID#s, @AcStockUOMID#s, @TargetPromotionDate#d, @TargetPOSPrice#n, @IsMember#s"
                promoSql.SetParameter("AcLocationID", DefaultSetting.sUpCounter, True)
                promoSql.SetParameter("AcStockID", drStock.Item("Code"))
                promoSql.SetParameter("AcStockUOMID", drStock.Item("Uom"))
                promoSql.SetParameter("TargetPromotionDate", Convert.ToDateTime(mrow("DocumentTime")))
                promoSql.SetParameter("TargetPOSPrice", drStock.Item("PosPrice"))
                promoSql.SetParameter("IsMember", If(frmMain.sIsMember = "", "N", frmMain.sIsMember), True)
                dt = promoSql.ExecuteDataTable
                Dim sPromoAmount As String = ""
                If dt.Rows.Count > 0 Then
                    Dim dr() As DataRow
                    ' Sorting ascending makes dr(0) the cheapest offer. Its price is kept as N2
                    ' text, for example 4.5 becomes "4.50".
                    dr = dt.Select("", "PromoPrice ASC")
                    sPromoAmount = CDec(dr(0).Item("PromoPrice")).ToString("N2")
                    drStock.Item("BonusBuyNumber") = dr(0).Item("BonusBuyNumber").ToString()
                    drStock.Item("BonusBuyProfile") = "Z001"
                End If

                ' Asks for percent-discount offers with the same inputs as the best-buy call.
                Dim promoSql2 As New SmartPOSCommand(String.Empty)
                promoSql2.SQL = "Exec pfPOSCarPromotionZ002DiscountByPercent @AcLocationID#s, @AcStockID#s, @AcStockUOMID#s, @TargetPromotionDate#d, @TargetPOSPrice#n, @IsMember#s"
                promoSql2.SetParameter("AcLocationID", DefaultSetting.sUpCounter, True)
                promoSql2.SetParameter("AcStockID", drStock.Item("Code"))
                promoSql2.SetParameter("AcStockUOMID", drStock.Item("Uom"))
                promoSql2.SetParameter("TargetPromotionDate", Convert.ToDateTime(mrow("DocumentTime")))
                promoSql2.SetParameter("TargetPOSPrice", drStock.Item("PosPrice"))
                promoSql2.SetParameter("IsMember", If(frmMain.sIsMember = "", "N", frmMain.sIsMember), True)
                Dim dt2 As DataTable = promoSql2.ExecuteDataTable
                If dt2.Rows.Count > 0 Then
                    Dim dr2() As DataRow
                    dr2 = dt2.Select("", "PromoPrice ASC")
                    If sPromoAmount <> "" Then
                        ' This offer wins ties. If best-buy gave 4.50 and this gives 4.50 or 4.20,
                        ' the row takes this price, number and profile. If this gives 4.80, the
                        ' best-buy offer stays.
                        If CDec(sPromoAmount) >= CDec(dr2(0).Item("PromoPrice")) Then
                            sPromoAmount = CDec(dr2(0).Item("PromoPrice")).ToString("N2")
                            drStock.Item("BonusBuyNumber") = dr2(0).Item("BonusBuyNumber").ToString()
                            drStock.Item("BonusBuyProfile") = "Z002"
                        End If
                    Else
                        sPromoAmount = CDec(dr2(0).Item("PromoPrice")).ToString("N2")
                        drStock.Item("BonusBuyNumber") = dr2(0).Item("BonusBuyNumber").ToString()
                        drStock.Item("BonusBuyProfile") = "Z002"
                    End If
                End If

                drStock.BeginEdit()
                ' When neither procedure returned an offer, PromoPrice is set to "0".
                drStock.Item("PromoPrice") = If(sPromoAmount = "", "0", sPromoAmount)
                drStock.EndEdit()
            Next

        End If

        dgSearch1.DataSource = dsSearch.Tables("SearchItem")

        ' Layouts are stored under the form name plus ".GridMainView1". With no stored layout,
        ' columns are auto-fitted instead, and the adapter is disposed even if loading fails.
        Dim adp = New FNBDataSetTableAdapters.AcFormSettingTableAdapter
        Try
            adp.FillByObjectId(Me.FNBDataSet.AcFormSetting, Me.Name & ".GridMainView1")

            If Me.FNBDataSet.AcFormSetting.Rows.Count = 0 Then
                GridMainView1.BestFitColumns()
            Else
                LoadGridSetting(GridMainView1, Me.FNBDataSet.AcFormSetting)
            End If
        Finally
            adp.Dispose()
        End Try

        bmSearch = Me.BindingContext(dsSearch.Tables("SearchItem"))
        GridMainView1.Focus()

        dsbiSearch.Dispose()

    End Sub

    Private Sub frmstockLookup_KeyDown(sender As Object, e As KeyEventArgs) Handles MyBase.KeyDown

        ' Escape is handled before the Select Case, so it closes the form at once.
        If e.KeyCode = Keys.Escape Then
            btnClose_Click(sender, e)
            Exit Sub
        End If

        Select Case e.KeyCode
            Case Keys.B
                ' The equality test requires Control to be the only modifier held, so Ctrl+Shift+B
                ' does nothing.
                If Windows.Forms.Control.ModifierKeys = Keys.Control Then
                    btnKeyboard_Click(sender, e)
                End If
            Case Keys.F10
                btnSearch_Click(sender, e)
            Case Keys.Escape
                btnClose_Click(sender, e)
        End Select

    End Sub

    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click

        MyBase.Close()
        MyBase.Dispose()

    End Sub

    Private Sub btnKeyboard_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnKeyboard.Click

        ' Selects the search box first so it is the focused control when the on-screen keyboard
        ' opens.
        txtValue.Select()
        ShowKeyboard("Stock Lookup", False)

    End Sub

    Private Sub dgSearch_CellDvoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgSearch.CellDoubleClick

        btnOK_Click(Nothing, Nothing)

    End Sub

    ''' <summary>
    ''' Saves the current column layout under the same key that btnSearch_Click reads when it loads
    ''' a layout.
    ''' </summary>
    Private Sub SaveLayoutToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SaveLayoutToolStripMenuItem.Click
        If ShowConfirmDialog("Are You Sure to Save Current Grid Layout?") = Windows.Forms.DialogResult.Yes Then
            SaveGridSetting(GridMainView1, Me.FNBDataSet.AcFormSetting, Me.Name & ".GridMainView1")
        End If
    End Sub

    Private Sub RestoreDefaultLayoutToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RestoreDefaultLayoutToolStripMenuItem.Click
        If ShowConfirmDialog("Are You Sure to Restore Default Grid Layout?") = Windows.Forms.DialogResult.Yes Then
            ' Once the stored row is gone, FillByObjectId finds nothing on the next search and the
            ' grid falls back to auto-fitted columns.
            ExecSQL("Delete From AcFormSetting Where AcObjectId = " & stQuotedStr(Me.Name & ".GridMainView1"))
            ShowWaitDialog("Please Logout and Login the System to Reflect the Default Grid Layout", True, "")
            GridMainView1.RefreshData()
        End If
    End Sub

    Private Sub dgDetail_DoubleClick1(sender As Object, e As EventArgs)
        btnOK_Click(Nothing, Nothing)
    End Sub

    Private Sub dgSearch1_DoubleClick(sender As Object, e As EventArgs) Handles dgSearch1.DoubleClick
        btnOK_Click(Nothing, Nothing)
    End Sub

    Private Sub dgSearch1_KeyDown(sender As Object, e As KeyEventArgs) Handles dgSearch1.KeyDown
        ' Enter inside the grid confirms the focused row, just as a double-click does.
        If e.KeyCode = Keys.Enter Then
            btnOK_Click(Nothing, Nothing)
        End If
    End Sub

    ''' <summary>
    ''' Fills Balance for the rows currently shown. It needs access right 10239 and between 1 and
    ''' 100 rows. Both paths log in to the remote server at host:port/bin with the stored
    ''' credentials before querying.
    ''' </summary>
    Private Sub btnCheckBalance_Click(sender As Object, e As EventArgs) Handles btnCheckBalance.Click
        If Not CheckUserAccess("10239") Then Exit Sub

        Try
            If GridMainView1.DataRowCount = 0 Then
                ShowWaitDialog("No stock available.", True, "")
                Exit Sub
            End If

            If GridMainView1.DataRowCount > 100 Then
                ShowWaitDialog("Unable to proceed when stock list is more than 100.", True, "")
                Exit Sub
            End If

            If DefaultSetting.sBackEndIntegrationType = "GALSARO" Then

                'login to server
                SmartIMSConnectionLib.SmartIMSSocket.Instance.InitSocketInstance(String.Format("{0}:{1}/bin", DefaultSetting.sDownHost, DefaultSetting.sDownPort))
                SmartIMSConnectionLib.SmartIMSSocket.Instance.LoginWithEncryptPassword(DefaultSetting.sDownUserName, DefaultSetting.sDownPassword, DefaultSetting.sDownDBName)

                Dim errlist As New SmartIMSConnectionLib.SmartAccErrMsgList

                ' The company is resolved only once. If it is not found, CompanyID stays empty and
                ' the "Not available." branch runs.
                If CompanyID = String.Empty Then
                    Dim sql As New SmartIMSConnectionLib.SmartCommand("Select AcCompanyID From AcLocation Where AcLocationID=@AcLocationID#s")
                    sql.SetParameter("AcLocationID", DefaultSetting.sDefaultCounter)
                    Dim dt As DataTable = sql.ExecuteDataTable(errlist)
                    If dt.Rows.Count > 0 Then
                        CompanyID = dt.Rows(0).Item(0).ToString()
                    End If
                End If

                If CompanyID = String.Empty = False Then

                    Dim sbSQL As New System.Text.StringBuilder
                    sbSQL.AppendLine("SELECT a.AcStockID, b.TotalQty")
                    ' Sums the balance at the location over all UOMs. Each quantity is first
                    ' converted to the root UOM by the rate function, and the total is rounded to
                    ' 4 places. The outer query keeps only base-UOM rows of the stock company
                    ' table.
                    sbSQL.AppendLine("FROM AcStockCompany a JOIN (SELECT x.AcCompanyID, x.AcStockID, Round(SUM(dbo.ufnStockRootUOMRate(x.AcCompanyID, x.AcStockID, x.AcStockUOMID) * x.BalanceQuantity), 4) as TotalQty")
                    sbSQL.AppendLine("FROM AcStockBalanceLocation x")
                    sbSQL.AppendLine("WHERE x.AcLocationID = @AcLocationID#s AND x.AcCompanyID = @AcCompanyID#s AND x.AcStockID In(")

                    Dim dv As DataView = CType(GridMainView1.DataSource, DataView)
                    ' ToTable with distinct = True lists each code once. An item shown under
                    ' several barcodes appears only once in the IN lists.
                    Dim dtGridView As DataTable = dv.ToTable(True, "Code")

                    For Each dr As DataRow In dtGridView.Rows
                        sbSQL.Append(stQuotedStr(dr("Code").ToString) & ",")
                    Next
                    ' The trailing empty literal closes the list after the last comma, so codes A
                    ' and B give ('A','B','').
                    sbSQL.Append("'')")

                    sbSQL.AppendLine("GROUP BY x.AcCompanyID, x.AcStockID) as b")
                    sbSQL.AppendLine("ON b.AcCompanyID = a.AcCompanyID AND b.AcStockID = a.AcStockID")
                    sbSQL.AppendLine("WHERE a.AcCompanyID = @AcCompanyID#s AND a.AcStockUOMID = a.AcStockUOMIDBaseID")
                    sbSQL.AppendLine("AND a.AcStockID In (")

                    For Each dr As DataRow In dtGridView.Rows
                        sbSQL.Append(stQuotedStr(dr("Code").ToString) & ",")
                    Next
                    sbSQL.Append("'')")

                    Dim sql As New SmartIMSConnectionLib.SmartCommand(sbSQL.ToString)
                    sql.SetParameter("AcCompanyID", CompanyID)
                    sql.SetParameter("AcLocationID", DefaultSetting.sDefaultCounter)
                    Dim dtStockBalance As DataTable = sql.ExecuteDataTable(errlist)
                    If dtStockBalance.Rows.Count > 0 Then
                        ' Grid rows whose code is missing from the result keep their current
                        ' Balance.
                        For index = 0 To GridMainView1.RowCount - 1
                            Dim drs As DataRow() = dtStockBalance.Select("AcStockID=" & stQuotedStr(GridMainView1.GetRowCellValue(index, "Code").ToString))
                            If drs.Length > 0 Then
                                If DefaultSetting.sIsUseOfflineStockBalance = "Y" Then
                                    ' With offline balance on, the quantity of completed sales not
                                    ' yet synced for that code is subtracted. For example, a
                                    ' server total of 20 minus 3 unsynced gives 17.
                                    Dim dtSales As DataTable = OpenSql("Select IsNull( Sum(Uomqty),0) as SalesQty from Accsd Where StockId = " & stQuotedStr(GridMainView1.GetRowCellValue(index, "Code").ToString) & " and " &
                                                                       " exists (select DocumentNo from Accsm Where Documentno = accsd.Documentno and status = 'C' and IsSync = 'N')")
                                    GridMainView1.SetRowCellValue(index, "Balance", (drs(0).Item("TotalQty") - dtSales.Rows(0).Item(0)).ToString)

                                Else
                                    GridMainView1.SetRowCellValue(index, "Balance", drs(0).Item("TotalQty").ToString)
                                End If
                            End If

                        Next
                    Else
                        ShowWaitDialog("Stock not available.", True, "")
                        Exit Sub
                    End If
                Else
                    ShowWaitDialog("Not available.", True, "")
                    Exit Sub
                End If
            Else
                'login to server
                SmartIMSConnectionLib.SmartIMSSocket.Instance.InitSocketInstance(String.Format("{0}:{1}/bin", DefaultSetting.sDownHost, DefaultSetting.sDownPort))
                SmartIMSConnectionLib.SmartIMSSocket.Instance.LoginWithEncryptPassword(DefaultSetting.sDownUserName, DefaultSetting.sDownPassword, DefaultSetting.sDownDBName)

                Dim errlist As New SmartIMSConnectionLib.SmartAccErrMsgList

                If SQLConnString = String.Empty Then
                    ' Takes the most recently edited connection string registered for the default
                    ' counter's company. It is cached in SQLConnString after the first lookup.
                    Dim sql As New SmartIMSConnectionLib.SmartCommand("Select Top 1 LocalConnectionString From AcClientSocketSQL Where AcCompanyID=(Select Top 1 AcCompanyID From AcLocation Where AcLocationID=@AcLocationID#s) Order By EditDate Desc")
                    sql.SetParameter("AcLocationID", DefaultSetting.sDefaultCounter)
                    Dim dt As DataTable = sql.ExecuteDataTable(errlist)
                    If dt.Rows.Count > 0 Then
                        SQLConnString = dt.Rows(0).Item(0).ToString()
                    End If
                End If

                If SQLConnString = String.Empty = False Then

                    Dim sbSQL As New System.Text.StringBuilder
                    sbSQL.AppendLine("Select Code,BalanceQty From AcStkBal Where Counter=@Counter#s And Code In(")

                    Dim dv As DataView = CType(GridMainView1.DataSource, DataView)
                    Dim dtGridView As DataTable = dv.ToTable(True, "Code")

                    For Each dr As DataRow In dtGridView.Rows
                        sbSQL.Append(stQuotedStr(dr("Code").ToString) & ",")
                    Next
                    sbSQL.Append("'')")

                    Dim sql As New SmartIMSConnectionLib.SmartCommand(sbSQL.ToString)
                    sql.SetParameter("Counter", DefaultSetting.sDefaultCounter)

                    ' The parameters are merged into a script and run with that connection string,
                    ' and the result comes back as XML. Setting XmlResolver to Nothing stops the
                    ' reader from fetching any external resources while it parses.
                    Dim x As Xml.XmlNode = SmartIMSConnectionLib.SmartConnectionLib.Instance.SmartDynamicSQL.CustomSQLGetXML(sql.GenerateScript(sql.SQL), SQLConnString)
                    Using xrd As New Xml.XmlTextReader(x.OuterXml, Xml.XmlNodeType.Element, Nothing)
                        xrd.XmlResolver = Nothing
                        dsBalance.Reset()
                        dsBalance.ReadXml(xrd)
                    End Using

                    ' Both a result with no tables and one with an empty table report that stock
                    ' is not available.
                    If dsBalance.Tables.Count > 0 Then
                        If dsBalance.Tables(0).Rows.Count > 0 Then
                            For index = 0 To GridMainView1.RowCount - 1
                                Dim drs As DataRow() = dsBalance.Tables(0).Select("Code=" & stQuotedStr(GridMainView1.GetRowCellValue(index, "Code").ToString))
                                If drs.Length > 0 Then
                                    GridMainView1.SetRowCellValue(index, "Balance", drs(0).Item("BalanceQty").ToString)
                                End If
                            Next
                        Else
                            ShowWaitDialog("Stock not available.", True, "")
                            Exit Sub
                        End If
                    Else
                        ShowWaitDialog("Stock not available.", True, "")
                        Exit Sub
                    End If

                Else
                    ShowWaitDialog("Not available.", True, "")
                    Exit Sub
                End If
            End If

        Catch ex As Exception
            ' Any exception from either path ends here. With offline balance on, Balance is taken
            ' from the local synced balance table minus unsynced completed sales, using the same
            ' arithmetic as above. Otherwise the error message is shown.
            If DefaultSetting.sIsUseOfflineStockBalance = "Y" Then
                Dim dtSales As DataTable = OpenSql("Select StockId,Balance,IsNull((Select Sum(Uomqty) from Accsd Where StockId = AcStkBalanceSync.StockId and  exists (select DocumentNo from Accsm Where Documentno = accsd.Documentno and Status ='C' and IsSync = 'N' )),0) as SalesQty from AcstkBalanceSync")
                For index = 0 To GridMainView1.RowCount - 1
                    Dim drs As DataRow() = dtSales.Select("StockId=" & stQuotedStr(GridMainView1.GetRowCellValue(index, "Code").ToString))
                    If drs.Length > 0 Then
                        GridMainView1.SetRowCellValue(index, "Balance", (drs(0).Item("Balance") - drs(0).Item("SalesQty")).ToString)
                    End If
                Next
            Else
                ShowWaitDialog("Error" & vbCrLf & ex.Message, True, "")
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Lists the promotions available for the focused row. It rereads the current sales record to
    ''' get IsStaffPurchase and DocumentDate. It uses the default counter as location, whereas the
    ''' search lookups use the up counter.
    ''' </summary>
    Private Sub btnPromo_Click(sender As Object, e As EventArgs) Handles btnPromo.Click

        Dim mrow As DataRow = CType(frmMain.BSAccsm.Current, DataRowView).Row
        If GridMainView1.RowCount = 0 Then Exit Sub
        Dim dPosPrice As Decimal = GridMainView1.GetFocusedRowCellValue("PosPrice").ToString()
        Dim StockID As String = GridMainView1.GetFocusedRowCellValue("Code").ToString
        Dim StockUOM As String = GridMainView1.GetFocusedRowCellValue("Uom").ToString
        Dim sslcomm As New SmartPOSCommand("Exec pfPOSCarPromotionAvailable @AcLocationID#s," &
                                           "@IsStaffPurchase#s," &
                                           "@AcStockID#s," &
                                           "@AcStockUOMID#s," &
                                           "@TargetDate#d," &
                                           "@POSPrice#n")


        sslcomm.SetParameter("AcLocationID", DefaultSetting.sDefaultCounter, True)
        sslcomm.SetParameter("IsStaffPurchase", mrow("IsStaffPurchase"))
        sslcomm.SetParameter("AcStockID", StockID, True)
        sslcomm.SetParameter("AcStockUOMID", StockUOM, True)
        sslcomm.SetParameter("TargetDate", CDate(mrow("DocumentDate")))
        sslcomm.SetParameter("POSPrice", dPosPrice)

        Dim dt As DataTable = sslcomm.ExecuteDataTable

        If dt.Rows.Count = 0 Then
            ShowWaitDialog("No promotion available", True, "")
        Else
            ' Results appear in a modal dialog, and the Using block disposes it once the dialog
            ' closes.
            Using frmKiosks As New frmPromotionAvailable
                frmKiosks.lblkiosk.Text = "Promotion Available"
                frmKiosks.grdKiosk.DataSource = dt
                frmKiosks.ShowDialog()
            End Using
        End If

    End Sub

End Class
