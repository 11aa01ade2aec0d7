Imports System.Data.SqlClient
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraGrid.Views.Grid

''' <summary>
''' The web shop's store-pickup orders (AcMagentoOrderM), kept in step with the shop by the back
''' office. The S2S page lists orders without a pickup store, the W2S page those the customer
''' collects at a store (MG_Ext_Pickup_Store_ID set). The POS moves POS_Status through New,
''' Processing, ReadyToCollect and Completed, or Cancelled; a completed or cancelled order stays so.
''' </summary>
Partial Public Class frmMagentoOnlineOrder

    ''' <summary>
    ''' The status whose orders the S2S page shows. It holds an OrderStatusEnum name, so it can be
    ''' compared directly with the POS_Status text in the filter, the tile check and FindOrder.
    ''' </summary>
    Private _statusS2S As String = OrderStatusEnum.[New].ToString
    Private _statusW2S As String = OrderStatusEnum.[New].ToString

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        components = New System.ComponentModel.Container()
        pnlTop = New PanelControl With {.Dock = DockStyle.Top, .Height = 110}
        lblFormText = New LabelControl With {.Text = "Online Orders", .Dock = DockStyle.Left, .Width = 200}
        btnKeyboard = New LabelControl With {.Text = "Keyboard", .Dock = DockStyle.Right, .Width = 80}
        tileBarMainS2S = New DevExpress.XtraBars.Navigation.TileBar With {.Dock = DockStyle.Fill}
        tileBarMainW2S = New DevExpress.XtraBars.Navigation.TileBar With {.Dock = DockStyle.Fill, .Visible = False}
        tbgMainS2S = New DevExpress.XtraBars.Navigation.TileBarGroup()
        tbgMainW2S = New DevExpress.XtraBars.Navigation.TileBarGroup()
        tbiS2SOrderNew = NewTile("New") : tbiS2SOrderProcessing = NewTile("Processing") : tbiS2SOrderReadyToCollect = NewTile("Ready To Collect")
        tbiS2SOrderCompleted = NewTile("Completed") : tbiS2SOrderCancelled = NewTile("Cancelled")
        tbiW2SOrderNew = NewTile("New") : tbiW2SOrderReadyToCollect = NewTile("Ready To Collect")
        tbiW2SOrderCompleted = NewTile("Completed") : tbiW2SOrderCancelled = NewTile("Cancelled")
        For Each t In {tbiS2SOrderNew, tbiS2SOrderProcessing, tbiS2SOrderReadyToCollect, tbiS2SOrderCompleted, tbiS2SOrderCancelled}
            tbgMainS2S.Items.Add(t)
        Next
        For Each t In {tbiW2SOrderNew, tbiW2SOrderReadyToCollect, tbiW2SOrderCompleted, tbiW2SOrderCancelled}
            tbgMainW2S.Items.Add(t)
        Next
        tileBarMainS2S.Groups.Add(tbgMainS2S)
        tileBarMainW2S.Groups.Add(tbgMainW2S)
        pnlTop.Controls.AddRange({tileBarMainS2S, tileBarMainW2S, lblFormText, btnKeyboard})

        dsMasterS2S = New DataSet : dtAcMagentoOrderM = New DataTable(FTableMaster) : dsMasterS2S.Tables.Add(dtAcMagentoOrderM)
        dsMasterW2S = New DataSet : dtAcMagentoOrderM_W2S = New DataTable(FTableMaster) : dsMasterW2S.Tables.Add(dtAcMagentoOrderM_W2S)
        bsAcMagentoOrderMS2S = New BindingSource(components) With {.DataSource = dtAcMagentoOrderM}
        bsAcMagentoOrderMW2S = New BindingSource(components) With {.DataSource = dtAcMagentoOrderM_W2S}
        gvAcMagentoOrderMS2S = New GridView() : gvAcMagentoOrderMW2S = New GridView()
        grdAcMagentoOrderMS2S = New DevExpress.XtraGrid.GridControl With {.Dock = DockStyle.Fill, .MainView = gvAcMagentoOrderMS2S, .DataSource = bsAcMagentoOrderMS2S}
        grdAcMagentoOrderMW2S = New DevExpress.XtraGrid.GridControl With {.Dock = DockStyle.Fill, .MainView = gvAcMagentoOrderMW2S, .DataSource = bsAcMagentoOrderMW2S}
        pnlS2S = New PanelControl With {.Dock = DockStyle.Fill} : pnlS2S.Controls.Add(grdAcMagentoOrderMS2S)
        pnlW2S = New PanelControl With {.Dock = DockStyle.Fill} : pnlW2S.Controls.Add(grdAcMagentoOrderMW2S)
        xtpS2S = New DevExpress.XtraTab.XtraTabPage With {.Text = "S2S"} : xtpS2S.Controls.Add(pnlS2S)
        xtpW2S = New DevExpress.XtraTab.XtraTabPage With {.Text = "W2S"} : xtpW2S.Controls.Add(pnlW2S)
        xtcMain = New DevExpress.XtraTab.XtraTabControl With {.Dock = DockStyle.Fill}
        xtcMain.TabPages.AddRange({xtpS2S, xtpW2S})

        pnlBottom = New PanelControl With {.Dock = DockStyle.Bottom, .Height = 70}
        btnRefreshData = NewButton("Refresh") : btnSetToNew = NewButton("New") : btnSetToProcessing = NewButton("Processing")
        btnSetToReadyToCollect = NewButton("Ready To Collect") : btnSetToCompleted = NewButton("Completed") : btnSetToCancelled = NewButton("Cancelled")
        btnPrintOrder = NewButton("Print") : btnFunctions = NewButton("Functions") : btnClose = NewButton("Close")
        txtScanBarcodeOrderNumber = New ButtonEdit With {.Dock = DockStyle.Left, .Width = 220}
        txtScanBarcodeOrderNumber.Properties.Buttons.Add(New EditorButton())
        Panel1 = New Panel With {.Dock = DockStyle.Left, .Width = 160}
        rdBrowse = New RadioButton With {.Text = "Browse", .Dock = DockStyle.Top, .Checked = True}
        rdView = New RadioButton With {.Text = "View", .Dock = DockStyle.Top}
        Panel1.Controls.AddRange({rdView, rdBrowse})
        pnlBottom.Controls.AddRange({btnClose, btnFunctions, btnPrintOrder, btnSetToCancelled, btnSetToCompleted, btnSetToReadyToCollect,
                                     btnSetToProcessing, btnSetToNew, btnRefreshData, Panel1, txtScanBarcodeOrderNumber})

        BarManager1 = New BarManager(components) With {.Form = Me}
        btnOrderSetNew = New BarLargeButtonItem With {.Caption = "Set to New"}
        btnOrderSetProcessing = New BarLargeButtonItem With {.Caption = "Set to Processing"}
        btnOrderSetReadyToCollect = New BarLargeButtonItem With {.Caption = "Set to Ready To Collect"}
        btnOrderDesign = New BarButtonItem With {.Caption = "Design Order"}
        btnOrderPreview = New BarButtonItem With {.Caption = "Preview Order"}
        btnOrderPrint = New BarButtonItem With {.Caption = "Print Order"}
        BarManager1.Items.AddRange({btnOrderSetNew, btnOrderSetProcessing, btnOrderSetReadyToCollect, btnOrderDesign, btnOrderPreview, btnOrderPrint})
        popAction = New PopupMenu(components) With {.Manager = BarManager1}
        popAction.LinksPersistInfo.AddRange({New LinkPersistInfo(btnOrderSetNew), New LinkPersistInfo(btnOrderSetProcessing), New LinkPersistInfo(btnOrderSetReadyToCollect),
                                             New LinkPersistInfo(btnOrderDesign, True), New LinkPersistInfo(btnOrderPreview), New LinkPersistInfo(btnOrderPrint)})

        Controls.AddRange({xtcMain, pnlBottom, pnlTop})
        Name = "frmMagentoOnlineOrder"
        Text = "Online Orders"
        ClientSize = New Size(1024, 700)
        KeyPreview = True
    End Sub

    ''' <summary>
    ''' Name keeps the bare caption because ApplyFilter rebuilds Text from Name plus a count on
    ''' every refresh; if Name changed, the tile captions would change with it.
    ''' </summary>
    Private Shared Function NewTile(caption As String) As DevExpress.XtraBars.Navigation.TileBarItem
        Dim tile As New DevExpress.XtraBars.Navigation.TileBarItem With {.Name = caption}
        tile.Elements.Add(New TileItemElement With {.Text = caption})
        Return tile
    End Function

    ''' <summary>
    ''' Every button docks right, so the order of pnlBottom's AddRange decides their left-to-right
    ''' placement.
    ''' </summary>
    Private Shared Function NewButton(caption As String) As SimpleButton
        Return New SimpleButton With {.Text = caption, .Dock = DockStyle.Right, .Width = 100}
    End Function

    ''' <summary>
    ''' The theme is applied before the first load, so the grids are themed when they first fill.
    ''' </summary>
    Private Sub frmMagentoOnlineOrder_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ThemeManager.ChangeTheme(DefaultSetting.sSysTheme, Me)
        LoadData()
    End Sub

#Region "Data"

    ''' <summary>
    ''' Any page other than W2S counts as S2S here.
    ''' </summary>
    Private ReadOnly Property CurrentView As GridView
        Get
            Return If(xtcMain.SelectedTabPage Is xtpW2S, gvAcMagentoOrderMW2S, gvAcMagentoOrderMS2S)
        End Get
    End Property

    ''' <summary>Reloads the orders of both pages and shows each page's chosen status.</summary>
    Private Sub LoadData()
        ' One query fills both pages. Each table is cleared and then merged with the same rows, so
        ' a refresh replaces the rows instead of adding to them.
        Dim all As New DataTable
        Using adapter As New SqlDataAdapter("SELECT * FROM AcMagentoOrderM", frmLogin.ConnectionString)
            adapter.Fill(all)
        End Using
        dtAcMagentoOrderM.Clear()
        dtAcMagentoOrderM_W2S.Clear()
        dtAcMagentoOrderM.Merge(all)
        dtAcMagentoOrderM_W2S.Merge(all)
        ApplyFilter()
    End Sub

    Private Sub ApplyFilter()
        ' The pages split on whether a pickup store is set; a null or empty store counts as S2S.
        ' For example, S2S on New gives "ISNULL(MG_Ext_Pickup_Store_ID, '') = '' AND POS_Status =
        ' 'New'".
        bsAcMagentoOrderMS2S.Filter = "ISNULL(MG_Ext_Pickup_Store_ID, '') = '' AND POS_Status = '" & _statusS2S & "'"
        bsAcMagentoOrderMW2S.Filter = "ISNULL(MG_Ext_Pickup_Store_ID, '') <> '' AND POS_Status = '" & _statusW2S & "'"
        ' Tiles and Statuses pair up by index. W2S has no Processing tile, so its arrays are one
        ' shorter.
        For Each page In {New With {.Tiles = {tbiS2SOrderNew, tbiS2SOrderProcessing, tbiS2SOrderReadyToCollect, tbiS2SOrderCompleted, tbiS2SOrderCancelled},
                                    .Statuses = {OrderStatusEnum.[New], OrderStatusEnum.Processing, OrderStatusEnum.ReadyToCollect, OrderStatusEnum.Completed, OrderStatusEnum.Cancelled},
                                    .Current = _statusS2S, .Where = "ISNULL(MG_Ext_Pickup_Store_ID, '') = ''"},
                          New With {.Tiles = {tbiW2SOrderNew, tbiW2SOrderReadyToCollect, tbiW2SOrderCompleted, tbiW2SOrderCancelled},
                                    .Statuses = {OrderStatusEnum.[New], OrderStatusEnum.ReadyToCollect, OrderStatusEnum.Completed, OrderStatusEnum.Cancelled},
                                    .Current = _statusW2S, .Where = "ISNULL(MG_Ext_Pickup_Store_ID, '') <> ''"}}
            For i = 0 To page.Tiles.Length - 1
                ' Counts come from dtAcMagentoOrderM for both pages, which works because both
                ' tables hold the same rows. Grid column filters do not affect the counts.
                Dim count = dtAcMagentoOrderM.Select(page.Where & " AND POS_Status = '" & page.Statuses(i).ToString & "'").Length
                ' For example, a tile named "New" with three matching orders reads "New (3)".
                page.Tiles(i).Text = String.Format("{0} ({1})", page.Tiles(i).Name, count)
                ' Only the tile of the page's current status is checked.
                page.Tiles(i).Checked = page.Statuses(i).ToString = page.Current
            Next
        Next
    End Sub

    ''' <summary>
    ''' Moves the selected orders of the current page to status. A completed or cancelled order is
    ''' refused and left as it is.
    ''' </summary>
    Private Sub SetOrderStatus(status As OrderStatusEnum)
        ' The selection is read from whichever page is showing, so the other page's selection is
        ' ignored.
        Dim view = CurrentView
        Dim rows = view.GetSelectedRows()
        If rows.Length = 0 Then
            ShowTrxDialog("No order is selected.", True)
            Exit Sub
        End If
        ' One connection serves all the selected rows. Each row's update runs as its own command.
        Using conn As New SqlConnection(frmLogin.ConnectionString)
            conn.Open()
            For Each r In rows
                Dim orderNo = view.GetRowCellValue(r, "MG_Increment_ID").ToString
                Dim current = view.GetRowCellValue(r, "POS_Status").ToString
                ' A completed or cancelled order gets its own warning and is skipped, while the
                ' other selected orders are still updated.
                If current = OrderStatusEnum.Completed.ToString OrElse current = OrderStatusEnum.Cancelled.ToString Then
                    ShowTrxWarningDialog(String.Format("Order {0} is {1} and cannot be changed.", orderNo, current), True)
                    Continue For
                End If
                ' The row is matched by its increment number, so every row with that number takes
                ' the new status.
                Using cmd As New SqlCommand("UPDATE AcMagentoOrderM SET POS_Status = @status WHERE MG_Increment_ID = @orderNo", conn)
                    cmd.Parameters.AddWithValue("@status", status.ToString)
                    cmd.Parameters.AddWithValue("@orderNo", orderNo)
                    cmd.ExecuteNonQuery()
                End Using
            Next
        End Using
        ' The reload moves changed orders off the current status page and updates the tile counts.
        LoadData()
    End Sub

    ''' <summary>Shows the order with this number on its page and status.</summary>
    Private Sub FindOrder(orderNo As String)
        ' Apostrophes are doubled so the number cannot break the Select expression; for example,
        ' O'1 becomes 'O''1'.
        Dim found = dtAcMagentoOrderM.Select("MG_Increment_ID = '" & orderNo.Replace("'", "''") & "'")
        If found.Length = 0 Then
            ShowTrxWarningDialog("Order " & orderNo & " is not found.", True)
            Exit Sub
        End If
        ' This uses the same test as the page filters, since a DBNull store gives "" through
        ' ToString.
        Dim isW2S = found(0)("MG_Ext_Pickup_Store_ID").ToString <> ""
        ' The page switches to the order's own status, otherwise the filter would hide the order.
        If isW2S Then _statusW2S = found(0)("POS_Status").ToString Else _statusS2S = found(0)("POS_Status").ToString
        ' Changing the tab raises SelectedPageChanged, which shows the matching tile bar.
        xtcMain.SelectedTabPage = If(isW2S, xtpW2S, xtpS2S)
        ApplyFilter()
        Dim bs = If(isW2S, bsAcMagentoOrderMW2S, bsAcMagentoOrderMS2S)
        ' The position is set after ApplyFilter because the filter decides which rows the binding
        ' source holds.
        bs.Position = bs.Find("MG_Increment_ID", orderNo)
    End Sub

#End Region

#Region "Handlers"

    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Close()
    End Sub

    Private Sub btnFunctions_Click(sender As Object, e As EventArgs) Handles btnFunctions.Click
        ' The Functions menu opens at the pointer rather than at the button.
        popAction.ShowPopup(Cursor.Position)
    End Sub

    Private Sub btnKeyboard_Click(sender As Object, e As EventArgs) Handles btnKeyboard.Click
        ShowKeyboard("Online Order - Order Number", False)
    End Sub

    Private Sub btnOrderDesign_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnOrderDesign.ItemClick
        ' "1" asks DoPrintPreviewOrder for the report designer.
        DoPrintPreviewOrder("1")
    End Sub

    Private Sub btnRefreshData_Click(sender As Object, e As EventArgs) Handles btnRefreshData.Click
        LoadData()
    End Sub

    Private Sub btnSetStatus_Click(sender As Object, e As EventArgs) Handles btnSetToNew.Click, btnSetToProcessing.Click, btnSetToReadyToCollect.Click, btnSetToCompleted.Click, btnSetToCancelled.Click
        Dim buttons = {btnSetToNew, btnSetToProcessing, btnSetToReadyToCollect, btnSetToCompleted, btnSetToCancelled}
        ' The button's index in this array is cast straight to OrderStatusEnum, so the array must
        ' follow the enum's order; for example, index 2 gives ReadyToCollect.
        SetOrderStatus(CType(Array.IndexOf(buttons, sender), OrderStatusEnum))
    End Sub

    Private Sub btnOrderSetStatus_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnOrderSetNew.ItemClick, btnOrderSetProcessing.ItemClick, btnOrderSetReadyToCollect.ItemClick
        Dim items As BarItem() = {btnOrderSetNew, btnOrderSetProcessing, btnOrderSetReadyToCollect}
        ' The menu offers only the first three statuses, with indexes 0 to 2 giving New,
        ' Processing and ReadyToCollect.
        SetOrderStatus(CType(Array.IndexOf(items, e.Item), OrderStatusEnum))
    End Sub

    ''' <summary>New orders stand out until someone takes them up.</summary>
    Private Sub gvAcMagentoOrderM_RowStyle(sender As Object, e As RowStyleEventArgs) Handles gvAcMagentoOrderMS2S.RowStyle, gvAcMagentoOrderMW2S.RowStyle
        ' The value is checked for Nothing before ToString because it may be missing for the row
        ' handle being styled.
        Dim status = CType(sender, GridView).GetRowCellValue(e.RowHandle, "POS_Status")
        If status IsNot Nothing AndAlso status.ToString = OrderStatusEnum.[New].ToString Then e.Appearance.BackColor = Color.LightYellow
    End Sub

    ''' <summary>The status buttons act on a selection only.</summary>
    Private Sub gvAcMagentoOrderM_SelectionChanged(sender As Object, e As EventArgs) Handles gvAcMagentoOrderMS2S.SelectionChanged, gvAcMagentoOrderMW2S.SelectionChanged
        ' Both grids share one set of buttons, so the grid whose selection changed last decides
        ' whether they are enabled.
        Dim any = CType(sender, GridView).SelectedRowsCount > 0
        For Each b In {btnSetToNew, btnSetToProcessing, btnSetToReadyToCollect, btnSetToCompleted, btnSetToCancelled, btnPrintOrder}
            b.Enabled = any
        Next
    End Sub

    ''' <summary>Browse selects several orders at a time; View looks at one.</summary>
    Private Sub rdBrowse_CheckedChanged(sender As Object, e As EventArgs) Handles rdBrowse.CheckedChanged, rdView.CheckedChanged
        ' Both radios raise this handler, and both grids always take the same mode.
        gvAcMagentoOrderMS2S.OptionsSelection.MultiSelect = rdBrowse.Checked
        gvAcMagentoOrderMW2S.OptionsSelection.MultiSelect = rdBrowse.Checked
    End Sub

    Private Sub tbiS2SOrder_ItemClick(sender As Object, e As TileItemEventArgs) Handles tbiS2SOrderNew.ItemClick, tbiS2SOrderProcessing.ItemClick, tbiS2SOrderReadyToCollect.ItemClick, tbiS2SOrderCompleted.ItemClick, tbiS2SOrderCancelled.ItemClick
        Dim tiles = {tbiS2SOrderNew, tbiS2SOrderProcessing, tbiS2SOrderReadyToCollect, tbiS2SOrderCompleted, tbiS2SOrderCancelled}
        ' As with the status buttons, the tile's index is cast to the enum, so the tile order must
        ' match it.
        _statusS2S = CType(Array.IndexOf(tiles, sender), OrderStatusEnum).ToString
        ' Column filters are cleared so the new status shows all of its orders.
        DoClearGridViewColumnFilter_S2S()
        ApplyFilter()
    End Sub

    Private Sub tbiW2SOrder_ItemClick(sender As Object, e As TileItemEventArgs) Handles tbiW2SOrderNew.ItemClick, tbiW2SOrderReadyToCollect.ItemClick, tbiW2SOrderCompleted.ItemClick, tbiW2SOrderCancelled.ItemClick
        Dim tiles = {tbiW2SOrderNew, tbiW2SOrderReadyToCollect, tbiW2SOrderCompleted, tbiW2SOrderCancelled}
        ' W2S lacks Processing, so its tile index cannot be cast directly; the ReadyToCollect tile
        ' at index 1 maps through this array to ReadyToCollect.
        Dim statuses = {OrderStatusEnum.[New], OrderStatusEnum.ReadyToCollect, OrderStatusEnum.Completed, OrderStatusEnum.Cancelled}
        _statusW2S = statuses(Array.IndexOf(tiles, sender)).ToString
        DoClearGridViewColumnFilter_W2S()
        ApplyFilter()
    End Sub

    Private Sub xtcMain_SelectedPageChanged(sender As Object, e As DevExpress.XtraTab.TabPageChangedEventArgs) Handles xtcMain.SelectedPageChanged
        ' Both tile bars fill the same top panel, so exactly one is shown, matching the tab.
        tileBarMainS2S.Visible = xtcMain.SelectedTabPage Is xtpS2S
        tileBarMainW2S.Visible = Not tileBarMainS2S.Visible
    End Sub

    Private Sub txtScanBarcodeOrderNumber_ButtonClick(sender As Object, e As ButtonPressedEventArgs) Handles txtScanBarcodeOrderNumber.ButtonClick
        ' The number is trimmed first, and blank input does nothing.
        If txtScanBarcodeOrderNumber.Text.Trim <> "" Then FindOrder(txtScanBarcodeOrderNumber.Text.Trim)
    End Sub

    Private Sub txtScanBarcodeOrderNumber_KeyDown(sender As Object, e As KeyEventArgs) Handles txtScanBarcodeOrderNumber.KeyDown
        ' Enter does the same as the button, which lets a scanner that ends with Enter look up the
        ' order.
        If e.KeyCode = Keys.Enter AndAlso txtScanBarcodeOrderNumber.Text.Trim <> "" Then FindOrder(txtScanBarcodeOrderNumber.Text.Trim)
    End Sub

#End Region

End Class
