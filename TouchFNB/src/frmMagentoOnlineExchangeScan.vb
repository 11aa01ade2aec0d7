' Looks up a delivered online order on the download server by its order number, lists its lines
' with how many of each can still be refunded, and lets the cashier pick quantities to return.
' SearchOnlineOrder checks the order header and its status, then ProcessLoadExchangeList loads the
' lines into GridView1 and fills the public customer fields. btnExchange_Click turns the chosen
' quantities into negative lines on frmMain's current sale through CheckSaveItem and
' UpdateItemPrice, and collects matching refund-count update statements in sbCmd_DM for frmMain.
' AddNew then stamps the sale header. The grid's focused row is shared state: each per-row step
' reads whichever row is focused.
Imports System.Text
Imports DevExpress.XtraEditors.Controls
Public Class frmMagentoOnlineExchangeScan
    ''' <summary>
    ''' Customer and order details copied from the first row of the loaded order. They stay empty
    ''' until ProcessLoadExchangeList succeeds and are public so other code can read them after the
    ''' search.
    ''' </summary>
    Public sAddress1 As String = ""
    Public sAddress2 As String = ""
    Public sFirstName As String = ""
    Public sLastName As String = ""
    Public sIncardNo As String = ""
    Public sMobileNo As String = ""
    Public sMGOrderID As String = ""
    ''' <summary>
    ''' Holds one update statement per refunded line, built during CheckSaveItem. It is cleared at
    ''' the start of each exchange, and only its text is handed to frmMain; nothing here executes
    ''' it.
    ''' </summary>
    Private sbCmd_DM As New StringBuilder

    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()
        ' Themed colours are applied only when a non-default system theme is set.
        If DefaultSetting.sSysTheme <> "Default" Then
            LoadCustomTheme()
        End If

    End Sub
    Public Sub LoadCustomTheme()
        Me.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.TopMainPanel)
        PanelControl1.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.TopMainPanel)

        Panel3.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.PanelType1)
        Panel5.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.PanelType1)

    End Sub
    Private Sub btnOK_Click(sender As Object, e As EventArgs) Handles btnOK.Click
        SearchOnlineOrder(txtOrderNumber.Text)
    End Sub

    Private Sub txtOrderNumber_KeyDown(sender As Object, e As KeyEventArgs) Handles txtOrderNumber.KeyDown
        ' Enter runs the search, and selecting the text first lets the next scan or typed number
        ' replace it.
        If e.KeyCode = Keys.Enter Then
            Me.txtOrderNumber.SelectAll()
            SearchOnlineOrder(txtOrderNumber.Text)
        End If
    End Sub

    Public Sub SearchOnlineOrder(OrderNo As String)
        ' The empty check reads the text box while the query uses OrderNo. Both callers pass the
        ' text box value, so the two match.
        If txtOrderNumber.Text = "" Then
            ShowWaitDialog("Order Number cannot be Empty.", True, "")
            Exit Sub
        End If

        Try
            ShowWaitDialog("Getting Order Information from Server........", False, "")
            ' Each search reconnects and logs in to the download host, so the query below runs
            ' against that server's database.
            SmartIMSConnectionLib.SmartIMSSocket.Instance.InitSocketInstance(String.Format("{0}:{1}/bin", DefaultSetting.sDownHost, DefaultSetting.sDownPort))
            SmartIMSConnectionLib.SmartIMSSocket.Instance.LoginWithEncryptPassword(DefaultSetting.sDownUserName, DefaultSetting.sDownPassword, DefaultSetting.sDownDBName)

            Dim errmsg As New SmartIMSConnectionLib.SmartAccErrMsgList
            Dim DataTbl As DataTable
            Dim SqlCmd As SmartIMSConnectionLib.SmartCommand

            Dim sSql As String = "Select * from AcMagentoOrderM where MG_Increment_ID = " + stQuotedStr(OrderNo)
            SqlCmd = New SmartIMSConnectionLib.SmartCommand(sSql)
            DataTbl = SqlCmd.ExecuteDataTable(errmsg)

            ' Nothing with messages is reported as a query error, while Nothing without messages
            ' gets a generic retry notice. Both cases clear the form.
            If DataTbl Is Nothing Then
                If errmsg.Count > 0 Then
                    CloseWaitDialog(frmDialog)
                    CatchError(99000, "Query-Error", errmsg.Text)
                    ClearSearch()
                    Exit Sub
                Else
                    CloseWaitDialog(frmDialog)
                    ShowWaitDialog("Fail to Search Online Order, Please try again later.", True, "")
                    ClearSearch()
                    Exit Sub
                End If
            End If

            If DataTbl.Rows.Count > 0 Then
                ' Only the status "delivered" passes. For example, a "processing" order is
                ' rejected and the form is cleared.
                If DataTbl.Rows(0).Item("MG_Status").ToString <> "delivered" Then
                    CloseWaitDialog(frmDialog)
                    ShowWaitDialog("Order Not Completed Yet, Cannot Process Exchange.", True, "")
                    ClearSearch()
                Else
                    CloseWaitDialog(frmDialog)
                    ' The wait dialog is closed before loading because ProcessLoadExchangeList
                    ' opens no dialog of its own.
                    ProcessLoadExchangeList(OrderNo)
                End If
            Else
                CloseWaitDialog(frmDialog)
                ShowWaitDialog("Order Not Found.", True, "")
                ClearSearch()
            End If

        Catch ex As Exception
            CloseWaitDialog(frmDialog)
            CatchError(99001, "Error Searching Online Order", "SearchOnlineOder() - " & ex.ToString)
            ClearSearch()
        End Try
    End Sub
    Public Sub ProcessLoadExchangeList(OrderNo As String)
        Try
            SmartIMSConnectionLib.SmartIMSSocket.Instance.InitSocketInstance(String.Format("{0}:{1}/bin", DefaultSetting.sDownHost, DefaultSetting.sDownPort))
            SmartIMSConnectionLib.SmartIMSSocket.Instance.LoginWithEncryptPassword(DefaultSetting.sDownUserName, DefaultSetting.sDownPassword, DefaultSetting.sDownDBName)

            Dim errmsg As New SmartIMSConnectionLib.SmartAccErrMsgList
            Dim DataTbl As DataTable
            Dim SqlCmd As SmartIMSConnectionLib.SmartCommand

            ' Returns one row per order line, joined to its header and pickup store, and only for
            ' delivered orders that have a pickup store. QtyCanRefund is ordered minus
            ' online-refunded minus POS-refunded, e.g. 5 - 1 - 2 = 2. QtyToRefund starts at 0 for
            ' the cashier to edit. ShipAddress2 joins city, postcode and region as "City,Postcode
            ' Region".
            Dim sSql As String = "SELECT a.AcMagentoOrderDID ,a.AcMagentoOrderMID " &
                ",b.MG_Customer_Email as ShipAttention" &
                ",b.MG_Customer_Firstname as FirstName" &
                ",b.MG_Customer_Lastname as LastName" &
                ",b.MG_CRM_Incard_User_ID as IncardID" &
                ",b.MG_CRM_Card_Number  as IncardNo" &
                ",b.MG_Address_Street as ShipAddress1" &
                ",b.MG_Address_City + ',' + b.MG_Address_Postcode + ' ' + b.MG_Address_Region as ShipAddress2 " &
                ",b.MG_Address_Telephone  as ShipTel1" & vbNewLine &
                ",b.MG_Increment_ID as OnlineInvoiceNo" &
                ",a.MG_Base_Price as Price" &
                ",a.MG_Discount_Amount as Discount" &
                ",a.MG_Base_Row_Total as SumTotal" &
                ",a.MG_Base_Row_Total_Incl_Tax as SumTotalWTax" &
                ",a.MG_Qty_Ordered as OnlineOrderedQty" &
                ",a.MG_Qty_Refunded as OnlineRefundedQty" &
                ",a.AcStockID,a.AcStockUOMID,a.MG_Name as Notes " &
                ",b.MG_Status" &
                ", (a.MG_Qty_Ordered - a.MG_Qty_Refunded - a.POS_Refunded_Qty) as QtyCanRefund" &
                ", 0 as QtyToRefund" &
                ", c.AcLocationID,c.StoreName" &
                ", b.POS_Collection_DateTime" & vbNewLine &
                "  FROM AcMagentoOrderD a" & vbNewLine &
                "  left join AcMagentoOrderM b on a.MG_Order_ID = b.MG_Order_ID " & vbNewLine &
                "Left Join AcMagentoLocationAs c on b.MG_Ext_Pickup_Store_ID = c.StoreLocationID" & vbNewLine &
                "  where b.MG_Status IN ('delivered') and isnull(b.MG_Ext_Pickup_Store_ID,'') <> ''" &
                "  and MG_Increment_ID = " + stQuotedStr(OrderNo)
            SqlCmd = New SmartIMSConnectionLib.SmartCommand(sSql)
            DataTbl = SqlCmd.ExecuteDataTable(errmsg)
            ' Header fields repeat on every line row, so the first row supplies them.
            lblCollectionDate.Text = DataTbl.Rows(0)("POS_Collection_DateTime").ToString()
            txtInvoiceNo.Text = DataTbl.Rows(0)("OnlineInvoiceNo").ToString()
            lblCustomerName.Text = DataTbl.Rows(0)("FirstName").ToString() & " " & DataTbl.Rows(0)("LastName").ToString()
            lblCustomerEmail.Text = DataTbl.Rows(0)("ShipAttention").ToString()
            sAddress1 = DataTbl.Rows(0)("ShipAddress1").ToString()
            sAddress2 = DataTbl.Rows(0)("ShipAddress2").ToString()
            sFirstName = DataTbl.Rows(0)("FirstName").ToString()
            sLastName = DataTbl.Rows(0)("LastName").ToString()
            sIncardNo = DataTbl.Rows(0)("IncardNo").ToString()
            sMobileNo = DataTbl.Rows(0)("ShipTel1").ToString()
            sMGOrderID = DataTbl.Rows(0)("OnlineInvoiceNo").ToString()
            lblCollectionLocation.Text = DataTbl.Rows(0)("StoreName").ToString() & "(" & DataTbl.Rows(0)("AcLocationID").ToString() & ")"
            GridControl1.DataSource = DataTbl
            ' The order box is emptied and the exchange button is shown, so the next step is
            ' choosing quantities in the grid.
            txtOrderNumber.Text = ""
            btnExchange.Visible = True

        Catch ex As Exception
            CatchError(30001, "Fail to get Online Sales info.", "ProcessLoadExchangeList() - " & ex.ToString)
        End Try
    End Sub

    Private Sub btnExchange_Click(sender As Object, e As EventArgs) Handles btnExchange.Click
        Dim IsItem As Boolean = False
        ' Walks every row by moving the focus, because cell values are read from the focused row.
        ' Any quantity above zero marks the exchange as having items.
        GridView1.MoveFirst()
        Dim iChildCount = GridView1.RowCount

        For iRow As Integer = 1 To iChildCount
            If CDbl(GridView1.GetFocusedRowCellValue("QtyToRefund").ToString()) > 0 Then
                IsItem = True
            End If
            GridView1.MoveNext()
        Next

        Try
            If IsItem Then
                ShowWaitDialog("Retrieveing Information.....", False, "")
                ' Order matters here. The flag must be set before CheckSaveItem so that it appends
                ' update statements. The current sale is undone before lines are added. The
                ' collected SQL text is handed to frmMain before this form is disposed.
                frmMain.bRefundFromDM = True
                sbCmd_DM.Clear()
                frmMain.UndoNewSales()
                CheckSaveItem()
                frmMain.sbCmdUpdateRefundQty_DM = sbCmd_DM.ToString
                frmMain.CalDetail()
                ' AddNew runs after CalDetail and does nothing if no lines were added.
                AddNew()
                CloseWaitDialog(frmDialog)
                Me.Dispose()
            Else
                ShowWaitDialog("No Item Selected for Refund!", True, "")
            End If
        Catch ex As Exception
            CatchError(30001, "Fail to get Online Sales info.", "btnExchange_Click() - " & ex.ToString)
        End Try
    End Sub
    Private Sub CheckSaveItem()
        Dim iSubCurrent As Integer
        Dim datarow As DataRow = CType(frmMain.BSAccsm.Current, DataRowView).Row
        GridView1.MoveFirst()
        ' When a card number is present, the header row takes the customer name and card number.
        ' The card customer form is then shown, its search button is clicked programmatically, and
        ' the form is closed again.
        If sIncardNo <> "" Then
            datarow.Item("InCardName") = lblCustomerName.Text
            datarow.Item("InCardNo") = sIncardNo
            frmIncardCustomer.Show()
            frmIncardCustomer.btnSearch2.PerformClick()
            frmIncardCustomer.Close()
        End If
        ' Each row is handled while focused, and UpdateItemPrice reads that same focused row, so
        ' MoveNext must come after it.
        For iSubCurrent = 0 To GridView1.RowCount - 1
            If CDec(GridView1.GetFocusedRowCellValue("QtyToRefund").ToString()) <> 0 Then
                ' The barcode is found from the stock code and unit of measure. If none matches,
                ' the row is skipped with a notice and the loop continues.
                Dim dt As DataTable = OpenSql("Select BarCode from AcStkall where Code = " + stQuotedStr(GridView1.GetFocusedRowCellValue("AcStockID").ToString()) + " and UOM = " + stQuotedStr(GridView1.GetFocusedRowCellValue("AcStockUOMID").ToString()))
                If dt.Rows.Count > 0 Then
                    Try
                        ' Zero-price skipping is turned off only around SetItem and is restored on
                        ' both success and failure.
                        frmMain.bIsSkipZeroPriceItem = False
                        ' The item is added with quantity 1, and UpdateItemPrice then replaces
                        ' that with the negative refund quantity.
                        frmMain.SetItem(dt.Rows(0)("BarCode").ToString(), 1)
                        UpdateItemPrice()

                        frmMain.bIsSkipZeroPriceItem = True

                        If frmMain.bRefundFromDM Then
                            ' For example, QtyToRefund 2 yields a statement raising
                            ' POS_Refunded_Qty by 2 for that order line. Once executed, this
                            ' lowers QtyCanRefund in later lookups of the order.
                            sbCmd_DM.AppendLine("Update AcMagentoOrderD Set POS_Refunded_Qty=POS_Refunded_Qty+" + GridView1.GetFocusedRowCellValue("QtyToRefund").ToString() + " Where AcMagentoOrderDID=" + stQuotedStr(GridView1.GetFocusedRowCellValue("AcMagentoOrderDID").ToString()) + " And AcMagentoOrderMID=" + stQuotedStr(GridView1.GetFocusedRowCellValue("AcMagentoOrderMID").ToString()))
                        End If
                    Catch ex As Exception
                        frmMain.bIsSkipZeroPriceItem = True
                        CatchError(30001, "Fail to get Online Sales info.", "CheckSaveItem() - " & ex.ToString)
                    End Try
                Else
                    ShowWaitDialog("Stock Not Found, Please Check again!", True, "")
                End If
            End If


            GridView1.MoveNext()
        Next
    End Sub
    Private Sub AddNew()
        ' With no detail lines, the header is left untouched.
        If frmMain.BSAccsD.Count = 0 Then Exit Sub
        Try
            Dim datarow As DataRow = CType(frmMain.BSAccsm.Current, DataRowView).Row
            datarow.BeginEdit()
            ' The document number comes from GetLastDocNo for this terminal and the ARCSH type.
            ' The remark and refund receipt number tie the sale to the online invoice.
            datarow("DocumentNo") = GetLastDocNo(DefaultSetting.sTerminal, "ARCSH")
            datarow("Remark") = "Exchange" & " - " & txtInvoiceNo.Text
            datarow("RefundreceiptNo") = txtInvoiceNo.Text
            datarow.EndEdit()
            ' Totals are recalculated after the header edits are committed.
            frmMain.CalAllDetail()

        Catch Ex As Exception
            CatchError(50007, "Error Adding New Record", Ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Resets the search results and hides the exchange button, so no exchange can start without a
    ''' loaded order.
    ''' </summary>
    Public Sub ClearSearch()
        btnExchange.Visible = False
        GridControl1.DataSource = Nothing
        txtOrderNumber.Text = ""
        txtInvoiceNo.Text = ""
        lblCustomerEmail.Text = ""
        lblCustomerName.Text = ""
    End Sub
    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Me.Dispose()
    End Sub

    Private Sub btnKeyboard_Click(sender As Object, e As EventArgs) Handles btnKeyboard.Click
        txtOrderNumber.Select()
        ShowKeyboard("Online Order Exchange", False)
    End Sub
    ''' <summary>
    ''' Caps the quantity editor at QtyCanRefund for the focused row and disables it when nothing is
    ''' left to refund. For example, with 2 refundable the spin box stops at 2.
    ''' </summary>
    Private Sub GridView1_ShownEditor(sender As Object, e As EventArgs) Handles GridView1.ShownEditor
        Dim View As DevExpress.XtraGrid.Views.Grid.GridView = CType(sender, DevExpress.XtraGrid.Views.Grid.GridView)
        If View.FocusedColumn.FieldName = "QtyToRefund" Then

            Dim row As DataRow = View.GetDataRow(View.FocusedRowHandle)
            Dim iAvailForRefund As Integer = CInt(row("QtyCanRefund").ToString)

            CType(View.ActiveEditor, DevExpress.XtraEditors.SpinEdit).Properties.MaxValue = iAvailForRefund

            If iAvailForRefund = 0 Then
                CType(View.ActiveEditor, DevExpress.XtraEditors.SpinEdit).Enabled = False
            Else
                CType(View.ActiveEditor, DevExpress.XtraEditors.SpinEdit).Enabled = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' When the editor is capped at zero, the click does nothing. Otherwise the number from
    ''' InputNumber is written in, and Enter is sent to commit it to the grid.
    ''' </summary>
    Private Sub txtQtyToRefund_Click(sender As Object, e As EventArgs) Handles txtQtyToRefund.Click
        Dim txtQty As DevExpress.XtraEditors.SpinEdit = CType(sender, DevExpress.XtraEditors.SpinEdit)

        If txtQty.Properties.MaxValue = 0 Then
        Else
            Dim i As Integer = InputNumber()
            txtQty.Text = i.ToString
            SendKeys.Send("{Enter}")
        End If
    End Sub


    Private Sub frmMagentoOnlineExchangeScan_Load(sender As Object, e As EventArgs) Handles Me.Load
        txtOrderNumber.Select()
    End Sub

    ''' <summary>
    ''' Turns whatever detail line is current in frmMain.BSAccsD into a refund line priced from the
    ''' online order's focused grid row.
    ''' </summary>
    Public Sub UpdateItemPrice()
        Dim datarow As DataRow = CType(frmMain.BSAccsD.Current, DataRowView).Row
        Try
            If frmMain.BSAccsD.Count > 0 Then
                datarow.BeginEdit()

                ' A negative quantity marks a return, e.g. refunding 2 gives UomQty -2.
                datarow("UomQty") = CDec(GridView1.GetFocusedRowCellValue("QtyToRefund").ToString()) * -1

                ' The unit price paid online is the line total over the ordered quantity, e.g. 90
                ' / 3 = 30.
                Dim decPrice As Decimal = CDec(GridView1.GetFocusedRowCellValue("SumTotal")) / CDec(GridView1.GetFocusedRowCellValue("OnlineOrderedQty"))
                Dim decOriPrice As Decimal = CDec(datarow.Item("ItemPriceDefault"))

                datarow.Item("IsManualChangePrice") = "Y"
                datarow.Item("IsManualDiscount") = "Y"
                datarow.Item("IsRefund") = "Y"
                ' If the online price exceeds the default price, it becomes the input price with
                ' no discount. Otherwise the default price stays and the gap becomes a discount.
                ' Example: default 35 and paid 30 give PriceInput 35, ItemDiscValue 5 and
                ' DiscountUser 5 x -2 = -10.
                If decPrice > decOriPrice Then
                    datarow.Item("PriceInput") = decPrice
                    datarow.Item("DiscountUser") = 0
                    datarow.Item("IsDiscPrice") = "Y"
                    datarow.Item("ItemDiscValue") = 0
                Else
                    datarow.Item("PriceInput") = decOriPrice
                    datarow.Item("DiscountUser") = (decOriPrice - decPrice) * CDec(datarow.Item("UomQty"))
                    datarow.Item("IsDiscPrice") = "Y"
                    datarow.Item("ItemDiscValue") = decOriPrice - decPrice
                End If


                ' When item prices include tax, Price is the online unit price net of tax. For
                ' example, 30 at 6% gives 30 / 1.06, rounded by stRound to 28.30.
                If DefaultSetting.sItemIncludeTax = "Y" And CDec(datarow.Item("TaxPerc")) <> 0 Then
                    datarow.Item("Price") = stRound(decPrice / ((100 + CDec(datarow.Item("TaxPerc"))) / 100), 2)
                Else
                    datarow.Item("Price") = datarow.Item("PriceInput")
                End If

                ' The incomplete-sales check table is updated only when keeping incomplete sales
                ' is enabled.
                If DefaultSetting.sKeepIncompleteSales = "Y" Then
                    If frmMain.BSAccsD.Count > 0 Then
                        frmMain.UpdateAcCSDCheckTable()
                    End If
                End If

                ' Edits are committed before CalDetail recalculates, and the changed line is then
                ' passed to PrintRowWithModifyMark.
                datarow.EndEdit()
                frmMain.CalDetail()
                SmartCCTVPrint.Instance.PrintRowWithModifyMark(datarow)
            End If
        Catch Ex As Exception
            CatchError(50083, "Error Setting Price.", Ex.Message)
        End Try

    End Sub
    Private Sub Panel3_Paint(sender As Object, e As PaintEventArgs) Handles Panel3.Paint

    End Sub
End Class
