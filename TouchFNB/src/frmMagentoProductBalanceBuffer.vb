' Lists per-location stock balance rows from a backend table and sets a buffer on each one, which
' is written back as QuantityToMagento. The user narrows the rows by ranges of stock code, brand,
' group and category, using lookup buttons and Leave checks against local tables. The search fills
' dtAcMagentoProductBalanceLocation and binds the grid and bmSearch to it. Check Balance, Delete
' and Process all depend on that search having run first. Process turns the chosen buffer (a fixed
' quantity or a percentage) into one batch of UPDATE statements, then runs the search again to
' reload the grid. Every remote action first re-initializes the SmartIMSSocket singleton and logs
' in with the download settings.
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports DevExpress.Utils.Menu
Imports DevExpress.XtraRichEdit
Imports DevExpress.XtraEditors.Repository
Imports System.ComponentModel
Imports System.Text
Imports System.Xml
Imports SmartIMSConnectionLib

Public Class frmMagentoProductBalanceBuffer
    ''' <summary>
    ''' Binding manager for the last search result table. btnDelete reads its Current row, so it
    ''' stays Nothing until a search has succeeded.
    ''' </summary>
    Public bmSearch As System.Windows.Forms.BindingManagerBase
    Public strReturnBarcode As String = ""
    ''' <summary>
    ''' Local connection string for the counter's company, used by the non-GALSARO balance check. It
    ''' starts as Nothing, which VB's = treats as equal to String.Empty, so the first check looks it
    ''' up and later checks reuse it for the life of the form.
    ''' </summary>
    Dim SQLConnString As String
    ''' <summary>
    ''' Company of the default counter, used by the GALSARO balance check. Like SQLConnString, it is
    ''' looked up on first use while it still compares equal to String.Empty, then cached.
    ''' </summary>
    Dim CompanyID As String
    ''' <summary>
    ''' Receives the XML balance result of the non-GALSARO check. It is Reset before each read so an
    ''' earlier result's tables and schema do not merge with the new one.
    ''' </summary>
    Dim dsBalance As New DataSet
    ''' <summary>
    ''' Scratch SQL and pre-filter text shared by all eight lookup buttons; each button overwrites
    ''' them before calling frmLookup.
    ''' </summary>
    Dim sSQL As String
    Dim sSearchText As String
    ''' <summary>
    ''' Result of the latest search and the grid's data source. ApplyUpdate builds one UPDATE per
    ''' row of it, and btnDelete removes rows from it locally.
    ''' </summary>
    Dim dtAcMagentoProductBalanceLocation As DataTable
    ''' <summary>
    ''' Set in ApplyUpdate to the table that was just processed. After the refresh search reassigns
    ''' the location field, rows missing from this one are dropped from the new result.
    ''' </summary>
    Dim dtAcMagentoProductBalanceProcess As DataTable

    ''' <summary>
    ''' The custom theme is applied only when the system theme setting is anything other than
    ''' "Default".
    ''' </summary>
    Public Sub New()
        ' This call is required by the designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.
        If Not DefaultSetting.sSysTheme = "Default" Then
            LoadCustomTheme()
        End If
    End Sub
    ''' <summary>
    ''' Recolours the top panel and two body panels from the active theme's colour slots.
    ''' </summary>
    Sub LoadCustomTheme()
        Panel6.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.TopMainPanel)
        PanelControl1.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.PanelType1)
        Panel5.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.PanelType1)
    End Sub
    ''' <summary>
    ''' Adding WS_EX_COMPOSITED makes Windows paint the form and its child controls bottom-to-top
    ''' with double buffering. This cuts flicker when many editors and the grid repaint together.
    ''' </summary>
    Protected Overrides ReadOnly Property CreateParams() As CreateParams
        Get
            Dim cp As CreateParams = MyBase.CreateParams
            cp.ExStyle = cp.ExStyle Or &H2000000 ' WS_EX_COMPOSITED
            Return cp
        End Get
    End Property
    Private Sub PreVentFlicker()
        SetStyle(ControlStyles.AllPaintingInWmPaint Or ControlStyles.UserPaint Or ControlStyles.OptimizedDoubleBuffer, True)
        UpdateStyles()
    End Sub
    ''' <summary>
    ''' Puts the caret in the first range box so the user can type a stock code as soon as the form
    ''' opens.
    ''' </summary>
    Private Sub frmMagentoProductBalanceBuffer_Shown(sender As Object, e As EventArgs) Handles MyBase.Shown
        btnStaStockID.Focus()
    End Sub
    ''' <summary>
    ''' Moves the grid's focused row by one. The RowCount check keeps an empty grid from being
    ''' navigated.
    ''' </summary>
    Private Sub btnUp_Click(sender As Object, e As EventArgs)
        If (GridMainView1.RowCount > 0) Then
            GridMainView1.MovePrev()
        End If
    End Sub

    Private Sub btnDown_Click(sender As Object, e As EventArgs)
        If (GridMainView1.RowCount > 0) Then
            GridMainView1.MoveNext()
        End If
    End Sub

    ''' <summary>
    ''' Builds and runs the balance query from the filter boxes, binds the result to the grid and
    ''' restores the saved column layout. ValidateFilterData runs first, so a start value with an
    ''' empty end becomes a one-value range. For example, brand start "A01" with an empty end
    ''' becomes "between 'A01' and 'A01'".
    ''' </summary>
    Private Sub btnSearch_Click(sender As Object, e As EventArgs) Handles btnSearch.Click
        ValidateFilterData()

        ' At least one start box must be filled. End boxes alone do not count, because every range
        ' condition below is added only when its start value is present.
        If btnStaStockID.Text = "" And btnStaBrand.Text = "" And btnStaGroup.Text = "" And btnStaCategory.Text = "" Then
            FuncLib.ShowWaitDialog("Please Input Data Filter Value", True, "")
            Exit Sub
        End If

        Try
            ' The commands below take no connection argument, so the socket is re-initialized and
            ' logged in on every search before any command runs.
            SmartIMSConnectionLib.SmartIMSSocket.Instance.InitSocketInstance(String.Format("{0}:{1}/bin", DefaultSetting.sDownHost, DefaultSetting.sDownPort))
            SmartIMSConnectionLib.SmartIMSSocket.Instance.LoginWithEncryptPassword(DefaultSetting.sDownUserName, DefaultSetting.sDownPassword, DefaultSetting.sDownDBName)

            Dim sb As New StringBuilder
            ' Each balance row is joined to AcStockCompany on company, stock and UOM to get its
            ' description and its brand, group and category codes, which the range filters test.
            sb.AppendLine("Select pb.AcStockID,pb.AcStockUOMID,sc.StockDescription1,pb.QuantityFromSAP,pb.QuantityBufferMethod,pb.QuantityBufferValue,pb.QuantityToMagento,pb.StockStatusFromSAP,pb.StockStatusToMagento")
            sb.AppendLine(",sc.AcStockBrandID,sc.AcStockGroupID,sc.AcStockCategoryID,pb.AcLocationID")
            sb.AppendLine("from AcMagentoProductBalanceLocation pb")
            sb.AppendLine("inner join AcStockCompany sc on sc.AcCompanyID=pb.AcCompanyID and sc.AcStockID=pb.AcStockID and sc.AcStockUOMID=pb.AcStockUOMID")
            ' "1=1" lets every following condition begin with "and". Only rows for the configured
            ' default counter's location are returned.
            sb.AppendLine("Where 1=1 and pb.AcLocationID=" + FuncLib.stQuotedStr(DefaultSetting.sDefaultCounter))
            ' Only the EA unit of measure is listed, matching the stock lookups, which also offer
            ' EA items only.
            sb.AppendLine("and sc.AcStockUOMID='EA'")
            If Not btnStaStockID.Text = "" Then
                ' BETWEEN is inclusive at both ends and compares the codes as strings. For
                ' example, 'A' to 'C' also takes in 'B99' but not 'C1'.
                sb.AppendLine("and sc.AcStockID between " + FuncLib.stQuotedStr(btnStaStockID.Text) + " and " + FuncLib.stQuotedStr(btnEndStockID.Text))
            End If
            If Not btnStaBrand.Text = "" Then
                sb.AppendLine("and sc.AcStockBrandID between " + FuncLib.stQuotedStr(btnStaBrand.Text) + " and " + FuncLib.stQuotedStr(btnEndBrand.Text))
            End If
            If Not btnStaGroup.Text = "" Then
                sb.AppendLine("and sc.AcStockGroupID between " + FuncLib.stQuotedStr(btnStaGroup.Text) + " and " + FuncLib.stQuotedStr(btnEndGroup.Text))
            End If
            If Not btnStaCategory.Text = "" Then
                sb.AppendLine("and sc.AcStockCategoryID between " + FuncLib.stQuotedStr(btnStaCategory.Text) + " and " + FuncLib.stQuotedStr(btnEndCategory.Text))
            End If
            Dim rtAcMagentoProductBalanceLocation As New SmartIMSConnectionLib.SmartAccErrMsgList
            Dim rsAcMagentoProductBalanceLocation As New SmartIMSConnectionLib.SmartCommand(sb.ToString)
            dtAcMagentoProductBalanceLocation = rsAcMagentoProductBalanceLocation.ExecuteDataTable(rtAcMagentoProductBalanceLocation)

            dgSearch1.DataSource = dtAcMagentoProductBalanceLocation

            ' Grid layouts are stored under the key Name & ".GridMainView1", the same key used by
            ' the save and restore menu items. When no stored row exists, the columns are
            ' best-fitted to the new data instead.
            Using da As New FNBDataSetTableAdapters.AcFormSettingTableAdapter
                da.FillByObjectId(FNBDataSet.AcFormSetting, Name & ".GridMainView1")
                If FNBDataSet.AcFormSetting.Rows.Count = 0 Then GridMainView1.BestFitColumns() Else FuncLib.LoadGridSetting(GridMainView1, FNBDataSet.AcFormSetting)
            End Using

            ' bmSearch tracks the grid's current row for btnDelete. It is re-bound each time
            ' because every search assigns a new table reference.
            bmSearch = Me.BindingContext(dtAcMagentoProductBalanceLocation)
            GridMainView1.Focus()
        Catch ex As Exception
            FuncLib.ShowTrxWarningDialog("Failed to Retrieve Product Balance Info from Backend!" + vbCrLf + vbCrLf + ex.Message, True)
        End Try
    End Sub
    ''' <summary>
    ''' Turns a single start value into a one-value range by copying it into an empty end box. The
    ''' TextChanged handlers already copy start to end, so this mainly covers an end box the user
    ''' cleared later.
    ''' </summary>
    Private Sub ValidateFilterData()
        If btnStaStockID.Text <> "" And btnEndStockID.Text = "" Then btnEndStockID.Text = btnStaStockID.Text
        If btnStaBrand.Text <> "" And btnEndBrand.Text = "" Then btnEndBrand.Text = btnStaBrand.Text
        If btnStaGroup.Text <> "" And btnEndGroup.Text = "" Then btnEndGroup.Text = btnStaGroup.Text
        If btnStaCategory.Text <> "" And btnEndCategory.Text = "" Then btnEndCategory.Text = btnStaCategory.Text
    End Sub
    ''' <summary>
    ''' Shortcuts: Esc closes, F10 searches, and Ctrl+B opens the on-screen keyboard. ModifierKeys
    ''' must equal Control exactly, so Ctrl+Shift+B is ignored.
    ''' </summary>
    Private Sub frmMagentoProductBalanceBuffer_KeyDown(sender As Object, e As KeyEventArgs) Handles MyBase.KeyDown
        If e.KeyCode = Keys.Escape Then btnClose_Click(sender, e)
        Select Case e.KeyCode
            Case Keys.B : If ModifierKeys = Keys.Control Then btnKeyboard_Click(sender, e)
            Case Keys.Escape : btnClose_Click(sender, e)
            Case Keys.F10 : btnSearch_Click(sender, e)

        End Select
    End Sub
    ''' <summary>
    ''' Closing disposes the form directly, which also releases its controls.
    ''' </summary>
    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        MyBase.Dispose()
    End Sub
    Private Sub btnKeyboard_Click(sender As Object, e As EventArgs) Handles btnKeyboard.Click
        FuncLib.ShowKeyboard("Product Balance Buffer", False)
    End Sub

    ''' <summary>
    ''' Stores the grid's current column layout under this form's key. The next search restores it
    ''' through FuncLib.LoadGridSetting.
    ''' </summary>
    Private Sub SaveLayoutToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SaveLayoutToolStripMenuItem.Click
        If FuncLib.ShowConfirmDialog("Are You Sure to Save Current Grid Layout?") = vbYes Then
            FuncLib.SaveGridSetting(GridMainView1, FNBDataSet.AcFormSetting, Name & ".GridMainView1")
        End If
    End Sub

    ''' <summary>
    ''' Deletes the stored layout row for this grid. The columns on screen keep their current
    ''' layout, so the user is told to log in again to see the default.
    ''' </summary>
    Private Sub RestoreDefaultLayoutToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RestoreDefaultLayoutToolStripMenuItem.Click
        If FuncLib.ShowConfirmDialog("Are You Sure to Restore Default Grid Layout?") = vbYes Then
            FuncLib.ExecSQL("Delete From AcFormSetting Where AcObjectId = " & stQuotedStr(Name & ".GridMainView1"))
            FuncLib.ShowWaitDialog("Please Logout And Login the System to Reflect the Default Grid Layout", True, "")
            GridMainView1.RefreshData()
        End If
    End Sub


    ''' <summary>
    ''' Fills the grid's Balance column for each listed Code, using either the backend stock tables
    ''' or a local connection depending on the integration type. Access right "10239" is required.
    ''' The row limit of 100 caps how many codes go into the IN lists built below.
    ''' </summary>
    Private Sub btnCheckBalance_Click(sender As Object, e As EventArgs) Handles btnCheckBalance.Click
        If Not FuncLib.CheckUserAccess("10239") Then Exit Sub
        Try
            If GridMainView1.DataRowCount = 0 Then
                FuncLib.ShowWaitDialog("No stock available.", True, "")
                Exit Sub
            End If
            If GridMainView1.DataRowCount > 100 Then
                FuncLib.ShowWaitDialog("Unable to proceed when stock list Is more than 100.", True, "")
                Exit Sub
            End If

            ' Online check balance stock, On all counter, just need to connect to backend
            If DefaultSetting.sBackEndIntegrationType = "GALSARO" Then
                SmartIMSConnectionLib.SmartIMSSocket.Instance.InitSocketInstance(String.Format("{0}:{1}/bin", DefaultSetting.sDownHost, DefaultSetting.sDownPort))
                SmartIMSConnectionLib.SmartIMSSocket.Instance.LoginWithEncryptPassword(DefaultSetting.sDownUserName, DefaultSetting.sDownPassword, DefaultSetting.sDownDBName)

                Dim rt As New SmartIMSConnectionLib.SmartAccErrMsgList
                If CompanyID = String.Empty Then
                    Dim rs As New SmartIMSConnectionLib.SmartCommand("Select AcCompanyID From AcLocation Where AcLocationID=@AcLocationID#s")
                    rs.SetParameter("AcLocationID", DefaultSetting.sDefaultCounter)
                    Dim dt1 As DataTable = rs.ExecuteDataTable(rt)

                    If dt1.Rows.Count > 0 Then CompanyID = dt1.Rows(0).Item(0).ToString
                End If
                If CompanyID <> String.Empty Then
                    Dim strQuery As New Text.StringBuilder
                    strQuery.AppendLine("SELECT a.AcStockID, b.TotalQty")
                    ' The inner query converts each UOM's BalanceQuantity to the root unit with
                    ' dbo.ufnStockRootUOMRate, sums per stock and rounds to 4 decimals. For
                    ' example, 2 boxes at rate 12 plus 5 EA at rate 1 give 29. The outer filter
                    ' keeps only the base-UOM row, so each stock appears once.
                    strQuery.AppendLine("FROM AcStockCompany a JOIN (SELECT x.AcCompanyID, x.AcStockID, Round(SUM(dbo.ufnStockRootUOMRate(x.AcCompanyID, x.AcStockID, x.AcStockUOMID) * x.BalanceQuantity), 4) as TotalQty")
                    strQuery.AppendLine("FROM AcStockBalanceLocation x")
                    strQuery.AppendLine("WHERE x.AcLocationID = @AcLocationID#s And x.AcCompanyID = @AcCompanyID#s And x.AcStockID In(")
                    Dim view As DataView = GridMainView1.DataSource
                    ' ToTable(True, "Code") returns the distinct codes, so a code listed twice in
                    ' the grid adds only one item to the IN list.
                    Dim table As DataTable = view.ToTable(True, "Code")
                    For Each rDR As DataRow In table.Rows
                        strQuery.Append(stQuotedStr(rDR("Code").ToString) + ",")
                    Next
                    ' Each code is appended with a trailing comma, and the closing "''" completes
                    ' the list. For example, codes A and B give In('A','B','').
                    strQuery.Append("'')")
                    strQuery.AppendLine("GROUP BY x.AcCompanyID, x.AcStockID) as b")
                    strQuery.AppendLine("ON b.AcCompanyID = a.AcCompanyID AND b.AcStockID = a.AcStockID")
                    strQuery.AppendLine("WHERE a.AcCompanyID = @AcCompanyID#s AND a.AcStockUOMID = a.AcStockUOMIDBaseID")
                    strQuery.AppendLine("AND a.AcStockID In (")
                    For Each rDR As DataRow In table.Rows
                        strQuery.Append(stQuotedStr(rDR("Code").ToString) + ",")
                    Next
                    strQuery.Append("'')")

                    Dim rs As New SmartIMSConnectionLib.SmartCommand(strQuery.ToString)
                    rs.SetParameter("AcCompanyID", CompanyID)
                    rs.SetParameter("AcLocationID", DefaultSetting.sDefaultCounter)
                    Dim dt As DataTable = rs.ExecuteDataTable(rt)
                    If dt.Rows.Count > 0 Then
                        ' Each grid row is matched to the result by its Code. Rows with no match
                        ' keep whatever Balance they already had.
                        For li As Integer = 0 To GridMainView1.RowCount - 1
                            Dim rowChk() As DataRow = dt.Select("AcStockID=" + stQuotedStr(GridMainView1.GetRowCellValue(li, "Code").ToString))
                            If rowChk.Length > 0 Then
                                ' With offline stock balance on, completed sales not yet synced
                                ' (Accsm status 'C', IsSync 'N') are subtracted locally. For
                                ' example, a TotalQty of 50 with 3 unsynced units sold shows 47;
                                ' IsNull gives 0 when there are no such sales.
                                If DefaultSetting.sIsUseOfflineStockBalance = "Y" Then
                                    Dim Sales As DataTable = OpenSql("Select IsNull( Sum(Uomqty),0) as SalesQty from Accsd Where StockId = " & stQuotedStr(GridMainView1.GetRowCellValue(li, "Code").ToString) & " and  exists (select DocumentNo from Accsm Where Documentno = accsd.Documentno and status = 'C' and IsSync = 'N')")
                                    GridMainView1.SetRowCellValue(li, "Balance", (rowChk(0).Item("TotalQty") - Sales.Rows(0).Item("SalesQty")).ToString)
                                Else
                                    GridMainView1.SetRowCellValue(li, "Balance", rowChk(0).Item("TotalQty").ToString)
                                End If
                            End If
                        Next
                    Else
                        FuncLib.ShowWaitDialog("Stock not available.", True, "")
                        Exit Sub
                    End If
                Else
                    FuncLib.ShowWaitDialog("Not available.", True, "")
                    Exit Sub
                End If
            Else
                ' Non-GALSARO path: the balance comes from AcStkBal through a local connection
                ' string. That string is the most recently edited AcClientSocketSQL row for the
                ' counter's company, fetched once and then cached in SQLConnString.
                SmartIMSConnectionLib.SmartIMSSocket.Instance.InitSocketInstance(String.Format("{0}:{1}/bin", DefaultSetting.sDownHost, DefaultSetting.sDownPort))
                SmartIMSConnectionLib.SmartIMSSocket.Instance.LoginWithEncryptPassword(DefaultSetting.sDownUserName, DefaultSetting.sDownPassword, DefaultSetting.sDownDBName)

                Dim rt As New SmartIMSConnectionLib.SmartAccErrMsgList
                If SQLConnString = String.Empty Then
                    Dim rs As New SmartIMSConnectionLib.SmartCommand("Select Top 1 LocalConnectionString From AcClientSocketSQL Where AcCompanyID=(Select Top 1 AcCompanyID From AcLocation Where AcLocationID=@AcLocationID#s) Order By EditDate Desc")
                    rs.SetParameter("AcLocationID", DefaultSetting.sDefaultCounter)
                    Dim dt As DataTable = rs.ExecuteDataTable(rt)

                    If dt.Rows.Count > 0 Then SQLConnString = dt.Rows(0).Item(0).ToString
                End If
                If SQLConnString <> String.Empty Then
                    Dim sstrQ As New Text.StringBuilder
                    sstrQ.AppendLine("Select Code,BalanceQty From AcStkBal Where Counter=@Counter#s And Code In(")
                    Dim view As DataView = GridMainView1.DataSource
                    Dim table As DataTable = view.ToTable(True, "Code")
                    For Each rD As DataRow In table.Rows
                        sstrQ.Append(stQuotedStr(rD("Code").ToString) + ",")
                    Next
                    sstrQ.Append("'')")

                    Dim rs As New SmartIMSConnectionLib.SmartCommand(sstrQ.ToString)
                    rs.SetParameter("Counter", DefaultSetting.sDefaultCounter)
                    ' GenerateScript turns the parameterized command into a script, which runs
                    ' against SQLConnString and returns its rows as an XML node.
                    Dim xmlDoc As XmlNode = SmartIMSConnectionLib.SmartConnectionLib.Instance.SmartDynamicSQL.CustomSQLGetXML(rs.GenerateScript(rs.SQL), SQLConnString)
                    Using reader As XmlTextReader = New XmlTextReader(xmlDoc.OuterXml, XmlNodeType.Element, Nothing)
                        ' With XmlResolver set to Nothing, the reader resolves no external DTDs or
                        ' entities while it loads the returned XML into dsBalance.
                        reader.XmlResolver = Nothing
                        dsBalance.Reset()
                        dsBalance.ReadXml(reader)
                    End Using
                    ' The first table read from the XML holds the Code and BalanceQty rows. If
                    ' there is no table, or the table is empty, the user gets "Stock not
                    ' available".
                    If dsBalance.Tables.Count > 0 AndAlso dsBalance.Tables(0).Rows.Count > 0 Then
                        For li As Integer = 0 To GridMainView1.RowCount - 1
                            Dim rowChk() As DataRow = dsBalance.Tables(0).Select("Code=" + stQuotedStr(GridMainView1.GetRowCellValue(li, "Code").ToString))
                            If rowChk.Length > 0 Then
                                GridMainView1.SetRowCellValue(li, "Balance", rowChk(0).Item("BalanceQty").ToString)
                            End If
                        Next
                    Else
                        FuncLib.ShowWaitDialog("Stock not available.", True, "")
                        Exit Sub
                    End If
                Else
                    FuncLib.ShowWaitDialog("Not available.", True, "")
                    Exit Sub
                End If
            End If
        Catch ex As Exception
            ' Any exception in either path ends up here. With offline balance on, the grid is
            ' filled from the local AcstkBalanceSync table minus unsynced completed sales instead.
            ' For example, a Balance of 20 with SalesQty 5 shows 15.
            If DefaultSetting.sIsUseOfflineStockBalance = "Y" Then
                Dim Bal As DataTable = OpenSql("Select StockId,Balance,IsNull((Select Sum(Uomqty) from Accsd Where StockId = AcStkBalanceSync.StockId and  exists (select DocumentNo from Accsm Where Documentno = accsd.Documentno and Status ='C' and IsSync = 'N' )),0) as SalesQty from AcstkBalanceSync")
                For li As Integer = 0 To GridMainView1.RowCount - 1
                    Dim RowChk() As DataRow = Bal.Select("StockId=" & stQuotedStr(GridMainView1.GetRowCellValue(li, "Code").ToString))
                    If RowChk.Length > 0 Then
                        GridMainView1.SetRowCellValue(li, "Balance", (RowChk(0).Item("Balance") - RowChk(0).Item("SalesQty")).ToString)
                    End If
                Next
            Else
                FuncLib.ShowWaitDialog("Error" + vbCrLf + ex.Message, True, "")
            End If
        End Try
    End Sub
    ''' <summary>
    ''' Opens the stock lookup. Empty text lists every EA item; otherwise the text is a prefix match
    ''' on Code or a substring match on Description. Picking an item sets both the start and end
    ''' boxes, so one pick gives a one-item range.
    ''' </summary>
    Private Sub btnStaStockID_ButtonClick(sender As Object, e As ButtonPressedEventArgs) Handles btnStaStockID.ButtonClick

        If btnStaStockID.Text = "" Then
            sSQL = "select Code,Uom,Description from AcStkAll where Uom='EA'"
        Else
            sSQL = "select Code,Uom,Description from AcStkAll where Uom='EA' and (Code like " & stQuotedStr(btnStaStockID.Text & "%") & " or Description like " & stQuotedStr("%" & btnStaStockID.Text & "%") & ")"
        End If
        ' Typing "%" lists everything: the SQL pattern becomes '%%', and an empty search text is
        ' passed so the lookup opens unfiltered.
        If btnStaStockID.Text = "%" Then
            sSearchText = ""
        Else
            sSearchText = btnStaStockID.Text
        End If

        Me.Cursor = Cursors.WaitCursor
        Dim strReturn As String = ""
        ' An empty return is treated as no selection and leaves both boxes as they were.
        strReturn = frmLookup.ExecLookup(sSQL, "Record for Stock Item", "Code", strReturn, "200,  300", sSearchText)
        Me.Cursor = Cursors.Default
        If strReturn <> "" Then
            btnStaStockID.Text = strReturn
            btnEndStockID.Text = strReturn
        End If

        ' Places the caret after the text so further typing appends to it.
        btnStaStockID.SelectionStart = btnStaStockID.Text.Length
        btnStaStockID.Focus()
    End Sub

    ''' <summary>
    ''' Pressing Enter in any of the eight range boxes sends Tab, which moves focus to the next
    ''' control and fires that box's Leave check.
    ''' </summary>
    Private Sub btnStaStockID_KeyPress(sender As Object, e As KeyPressEventArgs) Handles btnStaStockID.KeyPress, btnEndStockID.KeyPress, btnStaBrand.KeyPress, btnEndBrand.KeyPress, btnStaGroup.KeyPress, btnEndGroup.KeyPress, btnStaCategory.KeyPress, btnEndCategory.KeyPress
        If e.KeyChar = Chr(13) Then
            SendKeys.Send("{TAB}")
        End If
    End Sub

    ''' <summary>
    ''' A start code that is not an EA item in AcStkAll keeps focus and reopens the lookup with the
    ''' typed text. A valid code is also copied to the end box.
    ''' </summary>
    Private Sub btnStaStockID_Leave(sender As Object, e As EventArgs) Handles btnStaStockID.Leave
        If btnStaStockID.Text <> "" Then
            Dim dt As DataTable = OpenSql("select * from AcStkAll where Uom='EA' and Code=" & stQuotedStr(btnStaStockID.Text))
            If dt.Rows.Count = 0 Then
                btnStaStockID.Focus()
                btnStaStockID_ButtonClick(btnStaStockID, New ButtonPressedEventArgs(btnStaStockID.Properties.Buttons(0)))
            Else
                btnEndStockID.Text = btnStaStockID.Text
            End If
        End If
    End Sub

    ''' <summary>
    ''' Copies every change to the end box, so the end value follows the start value until the user
    ''' edits the end box afterwards.
    ''' </summary>
    Private Sub btnStaStockID_TextChanged(sender As Object, e As EventArgs) Handles btnStaStockID.TextChanged
        btnEndStockID.Text = btnStaStockID.Text
    End Sub

    ''' <summary>
    ''' Same lookup as the start box, but a pick sets only the end box, so the range can be widened
    ''' after the start is chosen.
    ''' </summary>
    Private Sub btnEndStockID_ButtonClick(sender As Object, e As ButtonPressedEventArgs) Handles btnEndStockID.ButtonClick

        If btnEndStockID.Text = "" Then
            sSQL = "select Code,Uom,Description from AcStkAll where Uom='EA'"
        Else
            sSQL = "select Code,Uom,Description from AcStkAll where Uom='EA' and (Code like " & stQuotedStr(btnEndStockID.Text & "%") & " or Description like " & stQuotedStr("%" & btnEndStockID.Text & "%") & ")"
        End If
        If btnEndStockID.Text = "%" Then
            sSearchText = ""
        Else
            sSearchText = btnEndStockID.Text
        End If

        Me.Cursor = Cursors.WaitCursor
        Dim strReturn As String = ""
        strReturn = frmLookup.ExecLookup(sSQL, "Record for Stock Item", "Code", strReturn, "200,  300", sSearchText)
        Me.Cursor = Cursors.Default
        If strReturn <> "" Then
            btnEndStockID.Text = strReturn
        End If

        btnEndStockID.SelectionStart = btnEndStockID.Text.Length
        btnEndStockID.Focus()
    End Sub

    ''' <summary>
    ''' Validates the end code against EA items in AcStkAll. An unknown code reopens the lookup; a
    ''' valid code is left as typed.
    ''' </summary>
    Private Sub btnEndStockID_Leave(sender As Object, e As EventArgs) Handles btnEndStockID.Leave
        If btnEndStockID.Text <> "" Then
            Dim dt As DataTable = OpenSql("select * from AcStkAll where Uom='EA' and Code=" & stQuotedStr(btnEndStockID.Text))
            If dt.Rows.Count = 0 Then
                btnEndStockID.Focus()
                btnEndStockID_ButtonClick(btnEndStockID, New ButtonPressedEventArgs(btnEndStockID.Properties.Buttons(0)))
            End If
        End If
    End Sub

    ''' <summary>
    ''' Brand lookup, following the same pattern as the stock lookup but against AcBrand with no UOM
    ''' filter. A pick sets both the start and end boxes.
    ''' </summary>
    Private Sub btnStaBrand_ButtonClick(sender As Object, e As ButtonPressedEventArgs) Handles btnStaBrand.ButtonClick

        If btnStaBrand.Text = "" Then
            sSQL = "select Code,Description from AcBrand"
        Else
            sSQL = "select Code,Description from AcBrand where Code like " & stQuotedStr(btnStaBrand.Text & "%") & " or Description like " & stQuotedStr("%" & btnStaBrand.Text & "%")
        End If
        If btnStaBrand.Text = "%" Then
            sSearchText = ""
        Else
            sSearchText = btnStaBrand.Text
        End If

        Me.Cursor = Cursors.WaitCursor
        Dim strReturn As String = ""
        strReturn = frmLookup.ExecLookup(sSQL, "Record for Brand", "Code", strReturn, "200,  300", sSearchText)
        Me.Cursor = Cursors.Default
        If strReturn <> "" Then
            btnStaBrand.Text = strReturn
            btnEndBrand.Text = strReturn
        End If

        btnStaBrand.SelectionStart = btnStaBrand.Text.Length
        btnStaBrand.Focus()
    End Sub

    ''' <summary>
    ''' An unknown brand reopens the lookup; a known brand is copied to the end box.
    ''' </summary>
    Private Sub btnStaBrand_Leave(sender As Object, e As EventArgs) Handles btnStaBrand.Leave
        If btnStaBrand.Text <> "" Then
            Dim dt As DataTable = OpenSql("select * from AcBrand where Code=" & stQuotedStr(btnStaBrand.Text))
            If dt.Rows.Count = 0 Then
                btnStaBrand.Focus()
                btnStaBrand_ButtonClick(btnStaBrand, New ButtonPressedEventArgs(btnStaBrand.Properties.Buttons(0)))
            Else
                btnEndBrand.Text = btnStaBrand.Text
            End If
        End If
    End Sub

    ''' <summary>
    ''' Keeps the end brand equal to the start brand until the end box is edited on its own.
    ''' </summary>
    Private Sub btnStaBrand_TextChanged(sender As Object, e As EventArgs) Handles btnStaBrand.TextChanged
        btnEndBrand.Text = btnStaBrand.Text
    End Sub

    ''' <summary>
    ''' Changes only the end brand, so a brand range can run past the start value.
    ''' </summary>
    Private Sub btnEndBrand_ButtonClick(sender As Object, e As ButtonPressedEventArgs) Handles btnEndBrand.ButtonClick

        If btnEndBrand.Text = "" Then
            sSQL = "select Code,Description from AcBrand"
        Else
            sSQL = "select Code,Description from AcBrand where Code like " & stQuotedStr(btnEndBrand.Text & "%") & " or Description like " & stQuotedStr("%" & btnEndBrand.Text & "%")
        End If
        If btnEndBrand.Text = "%" Then
            sSearchText = ""
        Else
            sSearchText = btnEndBrand.Text
        End If

        Me.Cursor = Cursors.WaitCursor
        Dim strReturn As String = ""
        strReturn = frmLookup.ExecLookup(sSQL, "Record for Brand", "Code", strReturn, "200,  300", sSearchText)
        Me.Cursor = Cursors.Default
        If strReturn <> "" Then
            btnEndBrand.Text = strReturn
        End If

        btnEndBrand.SelectionStart = btnEndBrand.Text.Length
        btnEndBrand.Focus()
    End Sub

    ''' <summary>
    ''' An end brand not found in AcBrand keeps focus and reopens the lookup.
    ''' </summary>
    Private Sub btnEndBrand_Leave(sender As Object, e As EventArgs) Handles btnEndBrand.Leave
        If btnEndBrand.Text <> "" Then
            Dim dt As DataTable = OpenSql("select * from AcBrand where Code=" & stQuotedStr(btnEndBrand.Text))
            If dt.Rows.Count = 0 Then
                btnEndBrand.Focus()
                btnEndBrand_ButtonClick(btnEndBrand, New ButtonPressedEventArgs(btnEndBrand.Properties.Buttons(0)))
            End If
        End If
    End Sub

    ''' <summary>
    ''' Group lookup against AcGroup. A pick sets both the start and end boxes to that group.
    ''' </summary>
    Private Sub btnStaGroup_ButtonClick(sender As Object, e As ButtonPressedEventArgs) Handles btnStaGroup.ButtonClick

        If btnStaGroup.Text = "" Then
            sSQL = "select Code,Description from AcGroup"
        Else
            sSQL = "select Code,Description from AcGroup where Code like " & stQuotedStr(btnStaGroup.Text & "%") & " or Description like " & stQuotedStr("%" & btnStaGroup.Text & "%")
        End If
        If btnStaGroup.Text = "%" Then
            sSearchText = ""
        Else
            sSearchText = btnStaGroup.Text
        End If

        Me.Cursor = Cursors.WaitCursor
        Dim strReturn As String = ""
        strReturn = frmLookup.ExecLookup(sSQL, "Record for Group", "Code", strReturn, "200,  300", sSearchText)
        Me.Cursor = Cursors.Default
        If strReturn <> "" Then
            btnStaGroup.Text = strReturn
            btnEndGroup.Text = strReturn
        End If

        btnStaGroup.SelectionStart = btnStaGroup.Text.Length
        btnStaGroup.Focus()
    End Sub

    ''' <summary>
    ''' An unknown group reopens the lookup; a known group is copied to the end box.
    ''' </summary>
    Private Sub btnStaGroup_Leave(sender As Object, e As EventArgs) Handles btnStaGroup.Leave
        If btnStaGroup.Text <> "" Then
            Dim dt As DataTable = OpenSql("select * from AcGroup where Code=" & stQuotedStr(btnStaGroup.Text))
            If dt.Rows.Count = 0 Then
                btnStaGroup.Focus()
                btnStaGroup_ButtonClick(btnStaGroup, New ButtonPressedEventArgs(btnStaGroup.Properties.Buttons(0)))
            Else
                btnEndGroup.Text = btnStaGroup.Text
            End If
        End If
    End Sub

    ''' <summary>
    ''' Keeps the end group equal to the start group while the start is being typed.
    ''' </summary>
    Private Sub btnStaGroup_TextChanged(sender As Object, e As EventArgs) Handles btnStaGroup.TextChanged
        btnEndGroup.Text = btnStaGroup.Text
    End Sub

    ''' <summary>
    ''' Changes only the end group, widening the range set by the start box.
    ''' </summary>
    Private Sub btnEndGroup_ButtonClick(sender As Object, e As ButtonPressedEventArgs) Handles btnEndGroup.ButtonClick

        If btnEndGroup.Text = "" Then
            sSQL = "select Code,Description from AcGroup"
        Else
            sSQL = "select Code,Description from AcGroup where Code like " & stQuotedStr(btnEndGroup.Text & "%") & " or Description like " & stQuotedStr("%" & btnEndGroup.Text & "%")
        End If
        If btnEndGroup.Text = "%" Then
            sSearchText = ""
        Else
            sSearchText = btnEndGroup.Text
        End If

        Me.Cursor = Cursors.WaitCursor
        Dim strReturn As String = ""
        strReturn = frmLookup.ExecLookup(sSQL, "Record for Group", "Code", strReturn, "200,  300", sSearchText)
        Me.Cursor = Cursors.Default
        If strReturn <> "" Then
            btnEndGroup.Text = strReturn
        End If

        btnEndGroup.SelectionStart = btnEndGroup.Text.Length
        btnEndGroup.Focus()
    End Sub

    ''' <summary>
    ''' An end group not found in AcGroup keeps focus and reopens the lookup.
    ''' </summary>
    Private Sub btnEndGroup_Leave(sender As Object, e As EventArgs) Handles btnEndGroup.Leave
        If btnEndGroup.Text <> "" Then
            Dim dt As DataTable = OpenSql("select * from AcGroup where Code=" & stQuotedStr(btnEndGroup.Text))
            If dt.Rows.Count = 0 Then
                btnEndGroup.Focus()
                btnEndGroup_ButtonClick(btnEndGroup, New ButtonPressedEventArgs(btnEndGroup.Properties.Buttons(0)))
            End If
        End If
    End Sub

    ''' <summary>
    ''' Category lookup against AcCat. A pick sets both the start and end boxes to that category.
    ''' </summary>
    Private Sub btnStaCategory_ButtonClick(sender As Object, e As ButtonPressedEventArgs) Handles btnStaCategory.ButtonClick

        If btnStaCategory.Text = "" Then
            sSQL = "select Code,Description from AcCat"
        Else
            sSQL = "select Code,Description from AcCat where Code like " & stQuotedStr(btnStaCategory.Text & "%") & " or Description like " & stQuotedStr("%" & btnStaCategory.Text & "%")
        End If
        If btnStaCategory.Text = "%" Then
            sSearchText = ""
        Else
            sSearchText = btnStaCategory.Text
        End If

        Me.Cursor = Cursors.WaitCursor
        Dim strReturn As String = ""
        strReturn = frmLookup.ExecLookup(sSQL, "Record for Category", "Code", strReturn, "200,  300", sSearchText)
        Me.Cursor = Cursors.Default
        If strReturn <> "" Then
            btnStaCategory.Text = strReturn
            btnEndCategory.Text = strReturn
        End If

        btnStaCategory.SelectionStart = btnStaCategory.Text.Length
        btnStaCategory.Focus()
    End Sub

    ''' <summary>
    ''' An unknown category reopens the lookup; a known category is copied to the end box.
    ''' </summary>
    Private Sub btnStaCategory_Leave(sender As Object, e As EventArgs) Handles btnStaCategory.Leave
        If btnStaCategory.Text <> "" Then
            Dim dt As DataTable = OpenSql("select * from AcCat where Code=" & stQuotedStr(btnStaCategory.Text))
            If dt.Rows.Count = 0 Then
                btnStaCategory.Focus()
                btnStaCategory_ButtonClick(btnStaCategory, New ButtonPressedEventArgs(btnStaCategory.Properties.Buttons(0)))
            Else
                btnEndCategory.Text = btnStaCategory.Text
            End If
        End If
    End Sub

    ''' <summary>
    ''' Keeps the end category equal to the start category while the start is being typed.
    ''' </summary>
    Private Sub btnStaCategory_TextChanged(sender As Object, e As EventArgs) Handles btnStaCategory.TextChanged
        btnEndCategory.Text = btnStaCategory.Text
    End Sub

    ''' <summary>
    ''' Changes only the end category, widening the range set by the start box.
    ''' </summary>
    Private Sub btnEndCategory_ButtonClick(sender As Object, e As ButtonPressedEventArgs) Handles btnEndCategory.ButtonClick

        If btnEndCategory.Text = "" Then
            sSQL = "select Code,Description from AcCat"
        Else
            sSQL = "select Code,Description from AcCat where Code like " & stQuotedStr(btnEndCategory.Text & "%") & " or Description like " & stQuotedStr("%" & btnEndCategory.Text & "%")
        End If
        If btnEndCategory.Text = "%" Then
            sSearchText = ""
        Else
            sSearchText = btnEndCategory.Text
        End If

        Me.Cursor = Cursors.WaitCursor
        Dim strReturn As String = ""
        strReturn = frmLookup.ExecLookup(sSQL, "Record for Category", "Code", strReturn, "200,  300", sSearchText)
        Me.Cursor = Cursors.Default
        If strReturn <> "" Then
            btnEndCategory.Text = strReturn
        End If

        btnEndCategory.SelectionStart = btnEndCategory.Text.Length
        btnEndCategory.Focus()
    End Sub

    ''' <summary>
    ''' An end category not found in AcCat keeps focus and reopens the lookup.
    ''' </summary>
    Private Sub btnEndCategory_Leave(sender As Object, e As EventArgs) Handles btnEndCategory.Leave
        If btnEndCategory.Text <> "" Then
            Dim dt As DataTable = OpenSql("select * from AcCat where Code=" & stQuotedStr(btnEndCategory.Text))
            If dt.Rows.Count = 0 Then
                btnEndCategory.Focus()
                btnEndCategory_ButtonClick(btnEndCategory, New ButtonPressedEventArgs(btnEndCategory.Properties.Buttons(0)))
            End If
        End If
    End Sub

    ''' <summary>
    ''' Normalizes the buffer value when focus leaves the box. Empty becomes "0". Quantity mode
    ''' (index 0) is rounded to 4 decimals through stRound, and percent mode to 2. Text that CDec
    ''' cannot convert shows a message and returns focus to the box.
    ''' </summary>
    Private Sub txtValue_Leave(sender As Object, e As EventArgs) Handles txtValue.Leave
        Try
            If txtValue.Text = "" Then
                txtValue.Text = "0"
                Exit Sub
            End If
            If rgBufferOption.SelectedIndex = 0 Then
                txtValue.Text = stRound(CDec(txtValue.Text), 4).ToString
            Else
                txtValue.Text = stRound(CDec(txtValue.Text), 2).ToString
            End If
        Catch ex As Exception
            FuncLib.ShowWaitDialog("Please input valid numeric value.", True, "")
            txtValue.Focus()
        End Try
    End Sub

    ''' <summary>
    ''' Only digits, control keys such as Backspace, and "." reach the box. Values such as "1.2.3"
    ''' can still be typed, and they are caught by the CDec check on Leave.
    ''' </summary>
    Private Sub txtValue_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtValue.KeyPress
        If Not Char.IsDigit(e.KeyChar) And Not Char.IsControl(e.KeyChar) Then
            If Not e.KeyChar = "." Then
                e.Handled = True
            End If
        End If
    End Sub
    ''' <summary>
    ''' Steps the buffer value down by one, but only while it is above zero.
    ''' </summary>
    Private Sub btnMinus_Click(sender As Object, e As EventArgs) Handles btnMinus.Click
        If CDec(txtValue.Text) > 0 Then
            txtValue.Text = CDec(txtValue.Text) - 1
        End If
    End Sub
    ''' <summary>
    ''' Steps the buffer value up by one with no upper limit; percent values above 100 produce
    ''' negative results that ApplyUpdate clamps to 0.
    ''' </summary>
    Private Sub btnPlus_Click(sender As Object, e As EventArgs) Handles btnPlus.Click
        txtValue.Text = CDec(txtValue.Text) + 1
    End Sub

    ''' <summary>
    ''' Process requires listed rows, a nonzero buffer value, and the user's confirmation before any
    ''' UPDATE is sent.
    ''' </summary>
    Private Sub btnProcess_Click(sender As Object, e As EventArgs) Handles btnProcess.Click
        If GridMainView1.DataRowCount = 0 Then
            FuncLib.ShowWaitDialog("No Stock Record Is Generated.", True, "")
            Exit Sub
        End If
        If CDbl(txtValue.Text) = 0 Or String.IsNullOrEmpty(txtValue.Text) Then
            FuncLib.ShowWaitDialog("Please input Quantity Buffer Value!", True, "")
            Exit Sub
        End If
        If FuncLib.ShowConfirmDialog("Are You sure to apply the product balance buffer quantity update?") = vbYes Then
            ApplyUpdate()
        End If
    End Sub
    ''' <summary>
    ''' Computes QuantityToMagento for every listed row, then sends all the UPDATEs as one command.
    ''' Percent mode: 57 at 10% gives 57 - 5.7 = 51.3, floored to 51. Quantity mode: 3 minus 5 gives
    ''' -2, clamped to 0. Each UPDATE also stores the method letter, the buffer value, the cashier
    ''' and the server time.
    ''' </summary>
    Private Sub ApplyUpdate()
        Try
            Dim sb As New StringBuilder
            Dim sMethod As String
            Dim dblQty As Decimal = 0
            If rgBufferOption.SelectedIndex = 0 Then
                sMethod = "Q"
            Else
                sMethod = "P"
            End If
            ' Keeps a reference to the processed table. The refresh search below points the
            ' location field at its new result, while this field still holds the rows that were
            ' updated.
            dtAcMagentoProductBalanceProcess = dtAcMagentoProductBalanceLocation
            For Each row As DataRow In dtAcMagentoProductBalanceLocation.Rows
                If sMethod = "P" Then
                    dblQty = row("QuantityFromSAP") - (row("QuantityFromSAP") * (CDec(txtValue.Text) / 100))
                Else
                    dblQty = row("QuantityFromSAP") - CDec(txtValue.Text)
                End If
                ' Fractional results are rounded down to whole units, and the clamp below keeps
                ' the value from going under zero.
                dblQty = Math.Floor(dblQty)
                If dblQty < 0 Then dblQty = 0
                sb.AppendLine("Update AcMagentoProductBalanceLocation Set ")
                sb.AppendLine(" QuantityBufferMethod=" & stQuotedStr(sMethod))
                sb.AppendLine(",QuantityBufferValue=" & CStr(CDec(txtValue.Text)))
                sb.AppendLine(",QuantityToMagento=" & dblQty)
                sb.AppendLine(",EditBy=" & stQuotedStr(frmLogin.sCashier))
                sb.AppendLine(",EditDate=GetDate()")
                sb.AppendLine("Where ")
                ' The WHERE uses location, stock and UOM, so each UPDATE changes only the balance
                ' row it was built from.
                sb.AppendLine("AcLocationID=" & stQuotedStr(row("AcLocationID")))
                sb.AppendLine("and AcStockID=" & stQuotedStr(row("AcStockID")))
                sb.AppendLine("and AcStockUOMID=" & stQuotedStr(row("AcStockUOMID")))
            Next
            SmartIMSSocket.Instance.InitSocketInstance(String.Format("{0}:{1}/bin", DefaultSetting.sDownHost, DefaultSetting.sDownPort))
            SmartIMSSocket.Instance.LoginWithEncryptPassword(DefaultSetting.sDownUserName, DefaultSetting.sDownPassword, DefaultSetting.sDownDBName)

            Dim rt As New SmartAccErrMsgList
            Dim rs As New SmartCommand(sb.ToString)
            rs.ExecuteNonQueryCommand(rt)
            ' Any entry collected in rt counts as failure. The rest of the method still runs, so
            ' the grid is reloaded either way.
            If rt.Count > 0 Then
                FuncLib.ShowTrxWarningDialog("New Product Balance Buffer Update Failed!", True)
            Else
                FuncLib.ShowWaitDialog("New Product Balance Buffer Update Successful.", True, "")
            End If

            ' Runs the search again with the current filters, so the grid shows the values just
            ' written.
            btnSearch.PerformClick()

            ' Rows the user removed with btnDelete before processing come back in the fresh
            ' search; dropping every row not in the processed table keeps them hidden. Delete only
            ' marks Unchanged rows, so the loop can continue over the collection.
            For Each row As DataRow In dtAcMagentoProductBalanceLocation.Rows
                Dim dr() As DataRow = dtAcMagentoProductBalanceProcess.Select("AcStockID=" & stQuotedStr(row("AcStockID")) & " and AcStockUOMID=" & stQuotedStr(row("AcStockUOMID")))
                If dr.Length = 0 Then
                    row.Delete()
                End If
            Next
            ' Commits the marked deletions so those rows leave the table and the grid. Nothing is
            ' sent to the backend.
            dtAcMagentoProductBalanceLocation.AcceptChanges()
        Catch ex As Exception
            FuncLib.ShowTrxWarningDialog("New Product Balance Buffer Update Failed!" + vbCrLf + vbCrLf + ex.Message, True)
        End Try
    End Sub
    ''' <summary>
    ''' Removes the grid's current stock/UOM rows from the local table only, leaving them out of the
    ''' next Process. It needs bmSearch, so a search must have run. The matches are taken into an
    ''' array first, so committing inside the loop does not disturb it.
    ''' </summary>
    Private Sub btnDelete_ButtonClick(sender As Object, e As ButtonPressedEventArgs) Handles btnDelete.ButtonClick
        Dim row As DataRow = CType(bmSearch.Current, DataRowView).Row
        Dim dr() As DataRow = dtAcMagentoProductBalanceLocation.Select("AcStockID=" & stQuotedStr(row("AcStockID")) & " and AcStockUOMID=" & stQuotedStr(row("AcStockUOMID")))
        For i As Integer = 0 To dr.Length - 1
            Dim drDEL As DataRow = dr(i)
            drDEL.Delete()
            dtAcMagentoProductBalanceLocation.AcceptChanges()
        Next
    End Sub
    ''' <summary>
    ''' Switching to percent mode starts the value at 100, which makes every QuantityToMagento 0
    ''' (for example, 57 - 57). Switching back to quantity mode starts it at 0, which Process
    ''' rejects until the user enters a value.
    ''' </summary>
    Private Sub rgBufferOption_SelectedIndexChanged(sender As Object, e As EventArgs) Handles rgBufferOption.SelectedIndexChanged
        If rgBufferOption.SelectedIndex = 1 Then
            txtValue.Text = 100
        Else
            txtValue.Text = 0
        End If
    End Sub


End Class
