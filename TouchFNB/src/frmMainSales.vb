Imports System.Data.SqlClient
Imports DevExpress.XtraEditors

''' <summary>
''' The sales screen's own actions that its other parts call: starting and saving a sale, the
''' category and item pages, the keypad and line buttons, the customer, modifier and price level.
''' </summary>
Partial Public Class frmMain

    ''' <summary>Images and colours a theme sets for this screen.</summary>
    Public Property MainScreenPromotionAvailableLogo As Image = My.Resources.PromotionYes_48
    Public Property MainScreenScanBarcodeItemImage As Image
    Public Property MainScreenHighlightedCategoryBackground As Image = My.Resources.A5Greenbox115x48
    Public Property MainScreenMultiMenuButtonColour As Color = Color.Empty

    ''' <summary>The item page shown for the current category.</summary>
    Private iItemPage As Integer = 1

    ''' <summary>State of a Mifare theme park sale that frmMifareThemePark works through.</summary>
    Public bIsMifareThemeParkActivation As Boolean
    Public bIsMifareThemeParkTopUp As Boolean
    Public bIsMifareThemeParkRedeem As Boolean
    Public bIsMifareThemeParkRefundCredit As Boolean
    Public bIsMifareThemeParkRefundCreditItem As Boolean
    Public dMifareThemeParkTopUpValue As Decimal
    Public dMifareThemeParkRedeemCreditValue As Decimal
    Public dMifareThemeParkRefundCredit As Decimal
    Public iMifareThemeParkCardTotalNo As Integer
    Public iMifareThemeParkActivationDay As Integer

    ''' <summary>Set once the current sale is paid and saved; a new sale clears it.</summary>
    Public bIsPaymentCompleted As Boolean

    ''' <summary>The sale a refund is taken against.</summary>
    Public sSalesDocumentNo_ForRefund As String = ""

#Region "New sale and save"

    ''' <summary>
    ''' Starts a new sale: a header row under the next ARCSH number of this terminal, for the
    ''' default customer, dated on the business date.
    ''' </summary>
    Public Sub AddNew()
        Try
            Dim dr As DataRow = FNBDataSet.AcCSM.NewRow()
            dr("DocumentNo") = GetLastDocNo(DefaultSetting.sTerminal, "ARCSH")
            dr("Status") = ""
            dr("CardID") = DefaultSetting.sDefaultCardId
            dr("Cashier") = frmLogin.sCashier
            dr("CreateBy") = frmLogin.sCashier
            dr("EditBy") = frmLogin.sCashier
            dr("CreateDate") = Date.Now
            dr("EditDate") = Date.Now
            dr("DocumentDate") = DefaultSetting.sBusinessCutOffDate.Date
            dr("DocumentTime") = Date.Now
            dr("Terminal") = DefaultSetting.sTerminal
            dr("Counter") = DefaultSetting.sUpCounter
            dr("TableNo") = Label33.Text
            dr("SalesPerson") = ""
            dr("IsSync") = "N"
            dr("IsStaffPurchase") = "N"
            dr("MAPPercent") = 0
            dr("IsQuotation") = "N"
            dr("deposit") = 0
            dr("Void") = "N"
            dr("Tax") = 0
            dr("Tax1") = 0
            dr("NetAmount") = 0
            dr("Points") = DefaultSetting.fPoints
            dr("PointAmount") = DefaultSetting.fPointAmount
            dr("AllowPoint") = DefaultSetting.sAllowPoint
            dr("PointMethod") = If(DefaultSetting.cDefPointMethod = "", "1", DefaultSetting.cDefPointMethod)
            dr("PointExcludeDiscount") = DefaultSetting.sPointExcludeDiscount
            dr("IsStaffPurchase") = "N" : dr("MAPPercent") = 0
            FNBDataSet.AcCSM.Rows.Add(dr)
            BSAccsm.Position = BSAccsm.Count - 1
            bIsPaymentCompleted = False

            txtMemberNo.Text = DefaultSetting.sDefaultCardId
            sIsMember = "N"
            iPriceCode = 1
            fCustomerDiscount1 = 0 : fCustomerDiscount2 = 0 : fCustomerDiscount3 = 0 : fCustomerDiscount4 = 0
            sStockPriceBookMID = ""
        Catch ex As Exception
            CatchError(50007, "Error Adding New Record", ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Saves the sale and its lines. bUpdateDocNo advances the document number of sDocType;
    ''' bIsPayment marks a paid cash sale, which is then queued for the instant sync.
    ''' </summary>
    Public Sub SaveRecord(ByVal sDocType As String, ByVal bUpdateDocNo As Boolean, ByVal bIsPayment As Boolean)
        Dim sDocumentNo As String = ""
        Try
            BSAccsm.EndEdit()
            BSAccsD.EndEdit()
            If BSAccsm.Count > 0 Then sDocumentNo = CType(BSAccsm.Current, DataRowView).Row("DocumentNo").ToString
            AcCSMTableAdapter.Update(FNBDataSet.AcCSM)
            AcCSDTableAdapter.Update(FNBDataSet.AcCSD)
            TAAccsdStockRemark.Update(FNBDataSet.AcCSDStockRemark)
            TAAccsdSerial.Update(FNBDataSet.AcCSDSerial)
            TAAccsdPromotionType.Update(FNBDataSet.AcCSDPromotionType)
            TAAcPromotionTransaction.Update(FNBDataSet.AcPromotionTransaction)
            TAAcCSDItemBonusPointPlan.Update(FNBDataSet.AcCSDItemBonusPointPlan)
        Catch ex As Exception
            If ex.ToString.Contains("System.Data.SqlClient.SqlException: A network-related or instance-specific error occurred while establishing a connection to SQL Server") Then
                CatchError(50001, "Error Connecting to Server. Please Check network connection", ex.Message)
                Exit Sub
            Else
                CatchError(50018, "Error Saving Record.", ex.Message)
            End If
        End Try

        If bUpdateDocNo Then UpdateLastDocNo(DefaultSetting.sTerminal, sDocType)
        If bIsPayment And sDocumentNo <> "" Then GenTriggerInstantSync("CashSales", sDocumentNo)
        If bIsPayment Then bIsPaymentCompleted = True
    End Sub

    ''' <summary>
    ''' A staff purchase is kept as a staff meal: the sale and its lines go to AcCSMStaffMeal and
    ''' AcCSDStaffMeal under the STF number.
    ''' </summary>
    Public Sub saveRecordStaff(ByVal sDocType As String, ByVal bUpdateDocNo As Boolean)
        Try
            CopySale(FNBDataSet.AcCSMStaffMeal, FNBDataSet.AcCSDStaffMeal)
            AcCSMStaffMealTableAdapter.Update(FNBDataSet.AcCSMStaffMeal)
            AcCSDStaffMealTableAdapter.Update(FNBDataSet.AcCSDStaffMeal)
        Catch ex As Exception
            CatchError(50018, "Error Saving Record.", ex.Message)
            Exit Sub
        End Try
        If bUpdateDocNo Then UpdateLastDocNo(DefaultSetting.sTerminal, sDocType)
        bIsPaymentCompleted = True
    End Sub

    ''' <summary>
    ''' Numbers a credit sale in the invoice series: with iType 1 the sale and its lines take the
    ''' next number of sDocType, with iType 0 they keep theirs. sLastDocNo reports the number.
    ''' </summary>
    Public Sub SetDocumentNoCreditSales(ByVal sDocType As String, ByVal iType As Integer)
        Try
            Dim drDoc As DataRow = CType(BSAccsm.Current, DataRowView).Row
            sHoldDocNo = drDoc("DocumentNo").ToString
            If iType <> 1 Then
                sLastDocNo = sHoldDocNo
                Exit Sub
            End If
            sLastDocNo = GetLastDocNo(DefaultSetting.sTerminal, sDocType)
            drDoc.BeginEdit()
            drDoc("DocumentNo") = sLastDocNo
            drDoc.EndEdit()
            For Each dr As DataRow In FNBDataSet.AcCSD.Select("DocumentNo <> ''")
                dr("DocumentNo") = sLastDocNo
            Next
            Using conn As New SqlConnection(frmLogin.ConnectionString)
                Dim cmd As New SqlCommand("Update AcAuditTrack Set DocumentNo = @NewDocNo Where DocumentNo = @OldDocNo", conn)
                cmd.Parameters.AddWithValue("@NewDocNo", sLastDocNo)
                cmd.Parameters.AddWithValue("@OldDocNo", sHoldDocNo)
                conn.Open()
                cmd.ExecuteNonQuery()
            End Using
        Catch ex As Exception
            CatchError(50017, "Error Setting Document No", ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' A credit sale is kept as an invoice: the sale and its lines go to AcCIM and AcCID.
    ''' </summary>
    Public Sub SaveRecordCreditSales(ByVal sDocType As String, ByVal bUpdateDocNo As Boolean)
        Try
            CopySale(FNBDataSet.AcCIM, FNBDataSet.AcCID)
            AcCIMTableAdapter1.Update(FNBDataSet.AcCIM)
            AcCIDTableAdapter1.Update(FNBDataSet.AcCID)
        Catch ex As Exception
            CatchError(50018, "Error Saving Record.", ex.Message)
            Exit Sub
        End Try
        If bUpdateDocNo Then UpdateLastDocNo(DefaultSetting.sTerminal, sDocType)
        bIsPaymentCompleted = True
    End Sub

    ''' <summary>
    ''' Adds the current sale and its lines to another pair of tables, column by column name.
    ''' </summary>
    Private Sub CopySale(ByVal dtMaster As DataTable, ByVal dtDetail As DataTable)
        BSAccsm.EndEdit()
        BSAccsD.EndEdit()
        CopyRow(CType(BSAccsm.Current, DataRowView).Row, dtMaster)
        For Each drD As DataRow In FNBDataSet.AcCSD.Rows
            If drD.RowState <> DataRowState.Deleted Then CopyRow(drD, dtDetail)
        Next
    End Sub

    Private Sub CopyRow(ByVal drSource As DataRow, ByVal dtTarget As DataTable)
        Dim drNew As DataRow = dtTarget.NewRow()
        For Each col As DataColumn In dtTarget.Columns
            If drSource.Table.Columns.Contains(col.ColumnName) AndAlso Not col.ReadOnly Then drNew(col.ColumnName) = drSource(col.ColumnName)
        Next
        dtTarget.Rows.Add(drNew)
    End Sub

    ''' <summary>
    ''' After a sale is put on hold, the screen starts a new one.
    ''' </summary>
    Public Sub holdsales()
        UndoNewSales()
        FuncLib.CustomerDisplay(DefaultSetting.sDisplay1, DefaultSetting.sDisplay2)
    End Sub

    ''' <summary>
    ''' Lists the held and open sales to take one up again.
    ''' </summary>
    Public Sub showOnHold()
        Timer1.Enabled = False
        ShowDialogWithSplash(Me, frmRetrieve)
        Timer1.Enabled = True
    End Sub

    ''' <summary>
    ''' Puts the sale on hold under the next hold number, as a held sale or, when frmHoldSaleOption
    ''' answers Yes, as a quotation; closing the option screen keeps the sale.
    ''' </summary>
    Private Sub btnHold_Click(sender As Object, e As EventArgs) Handles btnHold.Click
        If BSAccsD.Count = 0 Then Exit Sub
        If CheckUserAccess("10006") = False Then Exit Sub
        If CheckModGroupAllItem() Then Exit Sub
        Dim frmOption As New frmHoldSaleOption
        ShowDialogWithSplash(Me, frmOption)
        If frmOption.DialogResult = DialogResult.Cancel Then Exit Sub
        CType(BSAccsm.Current, DataRowView).Row("IsQuotation") = If(frmOption.DialogResult = DialogResult.Yes, "Y", "N")
        Timer1.Enabled = False
        Dim sCurrentDocumentNo As String = CType(BSAccsm.Current, DataRowView).Row("DocumentNo").ToString
        RemoveRestoreFile(sCurrentDocumentNo)
        CalDetail()
        SetDocumentNo("RN", 0)
        holdsales()
        Timer1.Enabled = True
    End Sub

    Public Sub btnRetrieve_Click(sender As Object, e As EventArgs) Handles btnRetrieve.Click
        If CheckUserAccess("10007") = False Then Exit Sub
        showOnHold()
    End Sub

    Public Sub btnReprint_Click(sender As Object, e As EventArgs) Handles btnReprint.Click
        If CheckUserAccess("10008") = False Then Exit Sub
        Timer1.Enabled = False
        ShowDialogWithSplash(Me, frmReprintReceipt)
        Timer1.Enabled = True
    End Sub

#End Region

#Region "Category and item pages"

    ''' <summary>
    ''' Selects a category: its button is highlighted and the first page of its items is shown.
    ''' </summary>
    Public Sub btnCat1_Click(sender As Object, e As EventArgs) Handles btnCat1.Click, btnCat2.Click, btnCat3.Click, btnCat4.Click, btnCat5.Click, btnCat6.Click, btnCat7.Click, btnCat8.Click, btnCat9.Click
        Dim btn As SimpleButton = CType(sender, SimpleButton)
        For Each b As SimpleButton In {btnCat1, btnCat2, btnCat3, btnCat4, btnCat5, btnCat6, btnCat7, btnCat8, btnCat9}
            b.BackgroundImage = My.Resources.box90x45___roundedgrey
        Next
        btn.BackgroundImage = MainScreenHighlightedCategoryBackground
        sCurrentCat = CStr(btn.Tag)
        iItemPage = 1
        SetItemMenu(DefaultSetting.sMenu, sCurrentCat, iItemPage)
    End Sub

    Public Sub btnCatUp_Click(sender As Object, e As EventArgs) Handles btnCatUp.Click
        If CInt(btnModifier.Text) > 1 Then btnModifier.Text = (CInt(btnModifier.Text) - 1).ToString
        SetCategoryMenu(DefaultSetting.sMenu, CInt(btnModifier.Text))
        btnCat1_Click(btnCat1, e)
    End Sub

    Private Sub btnCatDown_Click(sender As Object, e As EventArgs) Handles btnCatDown.Click
        Dim iNext As Integer = CInt(btnModifier.Text) + 1
        If dtPOSCatMenu.Select("Menu = '" & Replace(DefaultSetting.sMenu, "'", "''") & "' and Page =" & iNext.ToString).Length = 0 Then Exit Sub
        btnModifier.Text = iNext.ToString
        SetCategoryMenu(DefaultSetting.sMenu, iNext)
        btnCat1_Click(btnCat1, e)
    End Sub

    Private Sub btnItemUp_Click(sender As Object, e As EventArgs) Handles btnItemUp.Click
        If iItemPage <= 1 Then Exit Sub
        iItemPage -= 1
        SetItemMenu(DefaultSetting.sMenu, sCurrentCat, iItemPage)
    End Sub

    Private Sub btnItemDown_Click(sender As Object, e As EventArgs) Handles btnItemDown.Click
        If dtPOSItemMenu.Select("Menu = '" & Replace(DefaultSetting.sMenu, "'", "''") & "' and Page =" & (iItemPage + 1).ToString & " and Category ='" & Replace(sCurrentCat, "'", "''") & "'").Length = 0 Then Exit Sub
        iItemPage += 1
        SetItemMenu(DefaultSetting.sMenu, sCurrentCat, iItemPage)
    End Sub

    ''' <summary>
    ''' An item button adds its stock, by the barcode in its Tag, to the sale.
    ''' </summary>
    Private Sub btnItem1_Click(sender As Object, e As EventArgs) Handles btnItem1.Click, btnItem2.Click, btnItem3.Click, btnItem4.Click, btnItem5.Click, btnItem6.Click, btnItem7.Click, btnItem8.Click, btnItem9.Click, btnItem10.Click, btnItem11.Click, btnItem12.Click, btnItem13.Click, btnItem14.Click, btnItem15.Click, btnItem16.Click, btnItem17.Click, btnItem18.Click, btnItem19.Click, btnItem20.Click, btnItem21.Click, btnItem22.Click, btnItem23.Click, btnItem24.Click
        Dim sBarcode As String = CStr(CType(sender, SimpleButton).Tag)
        If sBarcode = "" Then Exit Sub
        SetItem(sBarcode, 1)
        txtFastBarcode.Focus()
    End Sub

#End Region

#Region "Barcode entry and keypad"

    Private Sub txtBarcode_KeyDown(sender As Object, e As KeyEventArgs) Handles txtBarcode.KeyDown
        txtBarcode.Text = txtBarcode.Text.Replace("'", "")
        If e.KeyCode = Keys.Enter Then
            If txtBarcode.Text = "" Then Exit Sub
            If DefaultSetting.sIsWeighing = "Y" Then
                GetWeighingItem(txtBarcode.Text.Trim)
            ElseIf DefaultSetting.sIsWeighingMethod2 = "Y" Then
                GetWeighingMethod2Item(txtBarcode.Text.Trim)
            Else
                SetItem(txtBarcode.Text.Trim, 1)
            End If
            txtBarcode.Text = ""
        ElseIf e.KeyCode = Keys.Up Then
            btnUp_Click(sender, e)
        ElseIf e.KeyCode = Keys.Down Then
            btnDown_Click(sender, e)
        End If
    End Sub

    ''' <summary>
    ''' The keypad types its button's text (0-9, 00) into the barcode box.
    ''' </summary>
    Private Sub btn0_Click(sender As Object, e As EventArgs) Handles btn0.Click, btn1.Click, btn2.Click, btn3.Click, btn4.Click, btn5.Click, btn6.Click, btn7.Click, btn8.Click, btn9.Click, btnDot.Click
        txtBarcode.Text &= CType(sender, SimpleButton).Text
        txtBarcode.Focus()
    End Sub

    Private Sub btnClear_Click(sender As Object, e As EventArgs) Handles btnClear.Click
        txtBarcode.Text = ""
        txtBarcode.Focus()
    End Sub

    Private Sub btnUp_Click(sender As Object, e As EventArgs) Handles btnUp.Click
        BSAccsD.MovePrevious()
    End Sub

    Private Sub btnDown_Click(sender As Object, e As EventArgs) Handles btnDown.Click
        BSAccsD.MoveNext()
    End Sub

    ''' <summary>
    ''' The quick quantity buttons set the current line's quantity to their number.
    ''' </summary>
    Private Sub btnQty1_Click(sender As Object, e As EventArgs) Handles btnQty1.Click, Button7.Click, Button8.Click, Button9.Click, Button10.Click, Button11.Click, Button13.Click, Button15.Click, Button20.Click
        If BSAccsD.Count = 0 Then Exit Sub
        If CheckUserAccess("10250") = False Then Exit Sub
        Dim dr As DataRow = CType(BSAccsD.Current, DataRowView).Row
        dr.BeginEdit()
        dr("UomQty") = CDec(CType(sender, Button).Text)
        dr.EndEdit()
        CalDetail()
        If DefaultSetting.sKeepIncompleteSales = "Y" Then UpdateAcCSDCheckTable()
    End Sub

    Private Sub btnQuantity_Click(sender As Object, e As EventArgs) Handles btnQuantity.Click
        If BSAccsD.Count = 0 Then Exit Sub
        If CheckUserAccess("10250") = False Then Exit Sub
        ShowLineDialog(frmQty)
    End Sub

    Private Sub btnPrice_Click(sender As Object, e As EventArgs) Handles btnPrice.Click
        If BSAccsD.Count = 0 Then Exit Sub
        If CheckUserAccess("10002") = False Then Exit Sub
        ShowLineDialog(frmPrice)
    End Sub

    Private Sub btnDiscount_Click(sender As Object, e As EventArgs) Handles btnDiscount.Click
        If BSAccsD.Count = 0 Then Exit Sub
        If CheckUserAccess("10003") = False Then Exit Sub
        ShowLineDialog(frmDiscount)
    End Sub

    Private Sub ShowLineDialog(ByVal frm As Form)
        Timer1.Enabled = False
        ShowDialogWithSplash(Me, frm)
        Timer1.Enabled = True
        CalDetail()
    End Sub

    ''' <summary>
    ''' Removes the current line, with its modifiers, after writing it to the audit trail.
    ''' </summary>
    Private Sub btnDelItem_Click(sender As Object, e As EventArgs) Handles btnDelItem.Click, btnDelete.ButtonClick
        If BSAccsD.Count = 0 Then Exit Sub
        If CheckUserAccess("10004") = False Then Exit Sub
        If ShowConfirmDialog("Are You Sure to Delete This Item?") <> DialogResult.Yes Then Exit Sub
        AuditTrail()
        Dim dr As DataRow = CType(BSAccsD.Current, DataRowView).Row
        Dim sPositionNo As String = dr("PositionNo").ToString
        If dr("RecNo").ToString <> "" Then
            For Each drModifier As DataRow In FNBDataSet.AcCSD.Select("RecNo = '' And PositionNo = " & sPositionNo)
                drModifier.Delete()
            Next
        End If
        dr.Delete()
        If BSAccsD.Count > 0 Then
            CalDetail()
        Else
            UndoNewSales()
        End If
    End Sub

    ''' <summary>
    ''' Shows the picture of the line that becomes current. Mono raises this while the lines are
    ''' refilled (a bill taken back) with rows in the list and none current yet, where Current throws.
    ''' </summary>
    Private Sub BSAccsD_PositionChanged(sender As Object, e As EventArgs) Handles BSAccsD.PositionChanged
        If BSAccsD.Position < 0 Then Exit Sub
        Dim sPath As String = CType(BSAccsD.Current, DataRowView).Row("PicturePath").ToString
        If sPath <> "" AndAlso IO.File.Exists(sPath) Then
            PicItem.ImageLocation = sPath
        Else
            PicItem.ImageLocation = ""
            PicItem.Image = PicItem.ErrorImage
        End If
    End Sub

    ''' <summary>
    ''' Keeps the scanner's entry box focused while the screen is in front; it is stopped while a
    ''' dialog is open or the pointer rests on an item button.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        If Form.ActiveForm IsNot Me Then Exit Sub
        If TCSales.SelectedTabIndex = 0 And Not txtFastBarcode.Focused Then
            txtFastBarcode.Focus()
        ElseIf TCSales.SelectedTabIndex = 1 And Not txtBarcode.Focused Then
            txtBarcode.Focus()
        End If
    End Sub

    Private Sub btnFastMenu_Click(sender As Object, e As EventArgs) Handles btnFastMenu.Click
        tiFast.Visible = True
        TCSales.SelectedTabIndex = 0
        txtFastBarcode.Focus()
    End Sub

    Private Sub btnSwitchToBar_Click(sender As Object, e As EventArgs) Handles btnSwitchToBar.Click, tiBarcode.Click
        tiBarcode.Visible = True
        TCSales.SelectedTabIndex = 1
        txtBarcode.Focus()
    End Sub

#End Region

#Region "Customer and price level"

    ''' <summary>
    ''' Puts a customer on the sale; the card's price level, discounts and price book then apply
    ''' to every line; a retrieved bill keeps the name, prices and discounts it was held with.
    ''' </summary>
    Public Sub SetMember(ByVal sCardID As String)
        Dim dt As New DataTable
        Using da As New SqlDataAdapter("Select * From AcCard Where Code = @Code", frmLogin.ConnectionString)
            da.SelectCommand.Parameters.AddWithValue("@Code", sCardID)
            da.Fill(dt)
        End Using
        If dt.Rows.Count = 0 Then Exit Sub
        Dim r As DataRow = dt.Rows(0)
        txtMemberNo.Text = sCardID
        sIsMember = If(r.Table.Columns.Contains("IsMember"), r("IsMember").ToString, "Y")
        iPriceCode = If(r.Table.Columns.Contains("PriceCode") AndAlso Val(r("PriceCode").ToString) > 0, CInt(Val(r("PriceCode").ToString)), 1)
        fCustomerDiscount1 = ReadDecimal(r, "CustomerDiscount1")
        fCustomerDiscount2 = ReadDecimal(r, "CustomerDiscount2")
        fCustomerDiscount3 = ReadDecimal(r, "CustomerDiscount3")
        fCustomerDiscount4 = ReadDecimal(r, "CustomerDiscount4")
        sStockPriceBookMID = If(r.Table.Columns.Contains("AcStockPriceBookMID"), r("AcStockPriceBookMID").ToString, "")
        If bIsRetrieveSales Then
            If BSAccsD.Count > 0 Then CalAllDetail()
            Exit Sub
        End If
        If BSAccsm.Count > 0 Then
            Dim drM As DataRow = CType(BSAccsm.Current, DataRowView).Row
            drM.BeginEdit()
            drM("CardID") = sCardID
            drM("CustomerName") = r("Name").ToString
            drM.EndEdit()
        End If
        CalAllMultiLevelPrice()
        CalAllMultiLevelDiscount()
    End Sub

    Private Function ReadDecimal(ByVal r As DataRow, ByVal sColumn As String) As Decimal
        If Not r.Table.Columns.Contains(sColumn) Then Return 0
        Return CDec(Val(r(sColumn).ToString))
    End Function

    ''' <summary>
    ''' The customer's discounts are taken one after another: 10 then 5 on 100.00 gives 14.50.
    ''' </summary>
    Private Function CalMultilevelDiscount(ByVal dPrice As Decimal) As Decimal
        Dim dNet As Decimal = dPrice
        For Each dPercent As Decimal In {fCustomerDiscount1, fCustomerDiscount2, fCustomerDiscount3, fCustomerDiscount4}
            dNet -= stRound(dNet * dPercent / 100, 2)
        Next
        Return dPrice - dNet
    End Function

    ''' <summary>
    ''' Prices every stock line again at the customer's price level (Price2 to Price5 on the base
    ''' UOM, POSPrice otherwise). Lines priced by hand keep their price.
    ''' </summary>
    Private Sub CalAllMultiLevelPrice()
        For Each drD As DataRow In FNBDataSet.AcCSD.Rows
            If drD.RowState = DataRowState.Deleted OrElse drD("Barcode").ToString = "" OrElse drD("IsManualChangePrice").ToString = "Y" Then Continue For
            Dim dt As New DataTable
            Using da As New SqlDataAdapter("Select IsBaseUom, POSPrice, Price2, Price3, Price4, Price5 From AcStkAll Where Barcode = @Barcode", frmLogin.ConnectionString)
                da.SelectCommand.Parameters.AddWithValue("@Barcode", drD("Barcode").ToString)
                da.Fill(dt)
            End Using
            If dt.Rows.Count = 0 Then Continue For
            Dim priceRow As DataRow = dt.Rows(0)
            drD.BeginEdit()
            If iPriceCode >= 2 And iPriceCode <= 5 And priceRow("IsBaseUom").ToString = "Y" Then
                drD("PriceInput") = priceRow("Price" & iPriceCode.ToString)
            Else
                drD("PriceInput") = priceRow("POSPrice")
            End If
            drD.EndEdit()
        Next
        If BSAccsD.Count > 0 Then CalAllDetail()
    End Sub

    ''' <summary>
    ''' Gives every line the customer's discount on its price, except on a staff purchase.
    ''' </summary>
    Private Sub CalAllMultiLevelDiscount()
        If BSAccsm.Count = 0 Then Exit Sub
        If CType(BSAccsm.Current, DataRowView).Row("IsStaffPurchase").ToString = "Y" Then Exit Sub
        For Each drD As DataRow In FNBDataSet.AcCSD.Rows
            If drD.RowState = DataRowState.Deleted OrElse drD("Barcode").ToString = "" OrElse drD("NotAllowDiscount").ToString = "Y" Then Continue For
            drD.BeginEdit()
            drD("DiscountUser") = CalMultilevelDiscount(CDec(drD("PriceInput")))
            drD("IsManualDiscount") = If(CDec(drD("DiscountUser")) > 0, "Y", "N")
            drD.EndEdit()
        Next
        If BSAccsD.Count > 0 Then CalAllDetail()
    End Sub

    ''' <summary>
    ''' Points earned on an amount: Points for every PointAmount spent. Method 1 counts whole
    ''' steps, 2 keeps two decimals, 3 rounds to the nearest point and 4 rounds up.
    ''' </summary>
    Public Function CalMemberPoint(ByVal iPointMethod As Integer, ByVal sPointExcludeDiscount As String, ByVal dPoints As Decimal, ByVal dPointAmount As Decimal, ByVal dAmount As Decimal) As Decimal
        If dPointAmount <= 0 Then Return 0
        Dim dSteps As Decimal = dAmount / dPointAmount
        Select Case iPointMethod
            Case 2 : Return stRound(dSteps * dPoints, 2)
            Case 3 : Return Math.Round(dSteps * dPoints, MidpointRounding.AwayFromZero)
            Case 4 : Return Math.Ceiling(dSteps * dPoints)
            Case Else : Return Decimal.Truncate(dSteps) * dPoints
        End Select
    End Function

    ''' <summary>
    ''' The take-away part of the sale, which carries no service charge.
    ''' </summary>
    Private Function CheckTax1TakeAway() As Decimal
        Dim dTotal As Decimal = 0
        For Each drD As DataRow In FNBDataSet.AcCSD.Select("Type = 'Take Away'")
            dTotal += CDec(drD("ItemTotal"))
        Next
        Return dTotal
    End Function

#End Region

#Region "Modifier"

    ''' <summary>
    ''' Adds a modifier of the current modifier group to the current dish as its own line: a stock
    ''' modifier (sBarcode) at its modifier price, a text modifier at no charge.
    ''' </summary>
    Private Sub SetModifier(ByVal sModifier As String, ByVal sBarcode As String, ByVal sPrinter As Object)
        If BSAccsD.Count = 0 Then Exit Sub
        Dim drDish As DataRow = CType(BSAccsD.Current, DataRowView).Row
        Dim drM As DataRow = CType(BSAccsm.Current, DataRowView).Row
        BSAccsD.Position = BSAccsD.Count - 1
        Dim iItemNo As Integer = CInt(Val(CType(BSAccsD.Current, DataRowView).Row("MaxItemNo").ToString)) + 1
        Dim dr As DataRow = FNBDataSet.AcCSD.NewRow()
        POSPromotionManager.PromotionDefaultValue(dr)
        dr("DocumentNo") = drM("DocumentNo")
        dr("ItemNo") = iItemNo
        dr("PositionNo") = drDish("PositionNo")
        dr("RecNo") = ""
        ' The promotion engines group every line by its stock and unit.
        dr("StockID") = drDish("StockID")
        dr("UOM") = drDish("UOM")
        dr("TableNo") = drDish("TableNo")
        dr("ModifierGroup") = lblModGroup.Text
        dr("Notes") = sModifier
        dr("BarCode") = sBarcode
        dr("UomQty") = If(sBarcode <> "", If(bModQtyFollowMainQty, CDec(drDish("UomQty")), 1D), 0D)
        dr("PriceInput") = If(sBarcode <> "", ReturnModifierPrice(lblModGroup.Text, sBarcode), 0D)
        dr("Price") = dr("PriceInput")
        dr("PromoPrice") = dr("PriceInput")
        dr("ItemPriceDefault") = dr("PriceInput")
        dr("IsManualDiscount") = "N"
        dr("IsManualChangePrice") = "N"
        dr("StockPriceGlobal") = dr("PriceInput")
        dr("StockPriceGlobalTotal") = dr("PriceInput")
        dr("Discount") = 0
        dr("DiscountUser") = 0
        dr("Printer") = CInt(Val(sPrinter.ToString))
        dr("PosCost") = 0
        dr("ItemBonusPointMultiplier") = 0
        dr("CreateBy") = frmLogin.sCashier
        dr("EditBy") = frmLogin.sCashier
        dr("CreateDate") = Date.Now
        dr("EditDate") = Date.Now
        FNBDataSet.AcCSD.Rows.Add(dr)
        BSAccsD.Position = BSAccsD.Count - 1
        CalDetail()
        CheckModGroupQty(lblModGroup.Text)
    End Sub

#End Region

End Class
