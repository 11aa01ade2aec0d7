' Lets a cashier find completed receipts for the current terminal and start a refund of the
' selected one. Receipts are looked up in the local database and, as a fallback for a document
' number, in a backend Cash Sales database reached through SmartIMSConnectionLib. btnSearch_Click
' builds three parallel queries (cash sales, staff meal, credit sales) and runs the one that
' matches the receipt group into dsSearchItem. On an empty result it may call SearchDMCashSales,
' which replaces the results with one backend row and sets bDMCashSales. btnRefund_Click reads
' that flag to decide whether frmRefund's dataset is filled from the backend or from local tables,
' then shows frmRefund modally and closes this form, so a search must run before a refund.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraBars

Partial Public Class frmReprintReceipt
    Inherits System.Windows.Forms.Form

#Region "Search"

    Private Sub btnSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearch.Click
        ' Each new search starts by marking the results as local; only a successful backend
        ' fallback sets bDMCashSales again, so the refund path always matches the latest search.
        bDMCashSales = False
        CashSalesTerminalConnectionStr = ""
        ' All three queries use the same aliases (ReceiptNo, Date, Total, HoldReceipt and so on),
        ' so the grid binds the same columns whichever one runs. Total adds CentBalance to
        ' NetAmount: a net of 10.03 with a cent balance of -0.03 shows 10.00. Only status 'C' rows
        ' for this terminal are returned, and for AcCSM and AcCIM only rows whose deposit is not
        ' voided.
        Dim StrSQL As String = "Select DocumentNo as ReceiptNo, DocumentDate as Date, DocumentTime,CardId,CustomerName,(NetAmount+CentBalance)as Total, Deposit, Remark, ReceiptNo as HoldReceipt,RefundReceiptNo,TableNo,CreateBy,SalesPerson,IsNull(InCardNo,'') as InCardNo,IsNull(InCardSaleApprovalNo,'') as InCardSaleApprovalNo , IncardRemark1,IncardRemark2, CustomerName,ShipTel1  from AcCSM where Status = 'C' and IsDepositVoid = 'N' and Terminal = " & stQuotedStr(DefaultSetting.sTerminal)
        Dim StrSQL2 As String = "Select DocumentNo as ReceiptNo, DocumentDate as Date,DocumentTime,CardId,(NetAmount+CentBalance)as Total, Deposit,  Remark, ReceiptNo as HoldReceipt,TableNo,CreateBy,SalesPerson from AcCSMStaffMeal where Status = 'C'  and Terminal = " & stQuotedStr(DefaultSetting.sTerminal)
        Dim StrSQL3 As String = "Select DocumentNo as ReceiptNo, DocumentDate as Date,DocumentTime,CardId,(NetAmount+CentBalance)as Total, Deposit, Remark, ReceiptNo as HoldReceipt,TableNo,CreateBy,SalesPerson,IsNull(InCardNo,'') as InCardNo,IsNull(InCardSaleApprovalNo,'') as InCardSaleApprovalNo, CustomerName  from AcCIM where Status = 'C' and IsDepositVoid = 'N' and Terminal = " & stQuotedStr(DefaultSetting.sTerminal)
        ' The same criterion is appended to all three queries because the receipt group that picks
        ' which one runs is read only afterwards. An index outside 0 to 6 adds no criterion and
        ' lists every matching row for the terminal.
        Select Case cboSearchBy.SelectedIndex
            Case 0
                ' Prefix match: typing "A001" also finds "A0012".
                StrSQL = StrSQL & " and DocumentNo Like " & stQuotedStr(txtValue.Text & "%")
                StrSQL2 = StrSQL2 & " and DocumentNo Like " & stQuotedStr(txtValue.Text & "%")
                StrSQL3 = StrSQL3 & " and DocumentNo Like " & stQuotedStr(txtValue.Text & "%")
            Case 1
                ' This compares the ReceiptNo column, which the select shows as HoldReceipt; the
                ' displayed ReceiptNo is DocumentNo.
                StrSQL = StrSQL & " and ReceiptNo = " & stQuotedStr(txtValue.Text)
                StrSQL2 = StrSQL2 & " and ReceiptNo = " & stQuotedStr(txtValue.Text)
                StrSQL3 = StrSQL3 & " and ReceiptNo = " & stQuotedStr(txtValue.Text)
            Case 2
                StrSQL = StrSQL & " and TableNo = " & stQuotedStr(txtValue.Text)
                StrSQL2 = StrSQL2 & " and TableNo = " & stQuotedStr(txtValue.Text)
                StrSQL3 = StrSQL3 & " and TableNo = " & stQuotedStr(txtValue.Text)
            Case 3
                StrSQL = StrSQL & " and CardId = " & stQuotedStr(txtValue.Text)
                StrSQL2 = StrSQL2 & " and CardId = " & stQuotedStr(txtValue.Text)
                StrSQL3 = StrSQL3 & " and CardId = " & stQuotedStr(txtValue.Text)
            Case 4
                StrSQL = StrSQL & " and CreateBy = " & stQuotedStr(txtValue.Text)
                StrSQL2 = StrSQL2 & " and CreateBy = " & stQuotedStr(txtValue.Text)
                StrSQL3 = StrSQL3 & " and CreateBy = " & stQuotedStr(txtValue.Text)
            Case 5
                StrSQL = StrSQL & " and SalesPerson = " & stQuotedStr(txtValue.Text)
                StrSQL2 = StrSQL2 & " and SalesPerson = " & stQuotedStr(txtValue.Text)
                StrSQL3 = StrSQL3 & " and SalesPerson = " & stQuotedStr(txtValue.Text)
            Case 6
                ' A correlated EXISTS against AcCard matches the prefix of the card holder's name.
                ' Each query has to name its own table in the correlation, which is why the three
                ' strings differ here.
                StrSQL = StrSQL & " and EXISTS (SELECT 1 FROM AcCard b WHERE AcCSM.CardID = b.Code AND b.Name Like " & stQuotedStr(txtValue.Text & "%") & ")"
                StrSQL2 = StrSQL2 & " and EXISTS (SELECT 1 FROM AcCard b WHERE AcCSMStaffMeal.CardID = b.Code AND b.Name Like " & stQuotedStr(txtValue.Text & "%") & ")"
                StrSQL3 = StrSQL3 & " and EXISTS (SELECT 1 FROM AcCard b WHERE AcCIM.CardID = b.Code AND b.Name Like " & stQuotedStr(txtValue.Text & "%") & ")"
        End Select

        ' The date filter applies only when IsUseFilter is set, and index 0 adds nothing. Case 1
        ' compares with today's date from the client clock, while cases 2 to 5 use the server's
        ' GetDate().
        If IsUseFilter Then
            Select Case cboFilter.SelectedIndex
                Case 1
                    StrSQL = StrSQL & " and DocumentDate = " & stSqlDateTime(Today.Date)
                    StrSQL2 = StrSQL2 & " and DocumentDate = " & stSqlDateTime(Today.Date)
                    StrSQL3 = StrSQL3 & " and DocumentDate = " & stSqlDateTime(Today.Date)
                Case 2
                    ' DATEDIFF in days counts midnight boundaries crossed, so any document dated
                    ' yesterday gives 1, whatever its time.
                    StrSQL = StrSQL & " and Datediff(dd,DocumentDate,GetDate())=1"
                    StrSQL2 = StrSQL2 & " and Datediff(dd,DocumentDate,GetDate())=1"
                    StrSQL3 = StrSQL3 & " and Datediff(dd,DocumentDate,GetDate())=1"
                Case 3
                    ' A difference of up to 7 covers today plus the previous seven days. Because
                    ' the difference is negative for future-dated rows, those rows pass too.
                    StrSQL = StrSQL & " and Datediff(dd,DocumentDate,GetDate())<=7"
                    StrSQL2 = StrSQL2 & " and Datediff(dd,DocumentDate,GetDate())<=7"
                    StrSQL3 = StrSQL3 & " and Datediff(dd,DocumentDate,GetDate())<=7"
                Case 4
                    StrSQL = StrSQL & " and Month(DocumentDate) = Month(GetDate()) and Year(DocumentDate) = Year(GetDate())"
                    StrSQL2 = StrSQL2 & " and Month(DocumentDate) = Month(GetDate()) and Year(DocumentDate) = Year(GetDate())"
                    StrSQL3 = StrSQL3 & " and Month(DocumentDate) = Month(GetDate()) and Year(DocumentDate) = Year(GetDate())"
                Case 5
                    StrSQL = StrSQL & " and Year(DocumentDate) = Year(GetDate())"
                    StrSQL2 = StrSQL2 & " and Year(DocumentDate) = Year(GetDate())"
                    StrSQL3 = StrSQL3 & " and Year(DocumentDate) = Year(GetDate())"

            End Select
        End If
        ' Newest receipts come first by DocumentTime.
        StrSQL = StrSQL & " order by documentTime Desc"
        StrSQL2 = StrSQL2 & " order by documentTime Desc"
        StrSQL3 = StrSQL3 & " order by documentTime Desc"
        ' The adapter is created with the cash sales query and its command text is then swapped by
        ' the group's display text. Any group other than the two named ones runs the cash sales
        ' query.
        Dim da As New SqlClient.SqlDataAdapter(StrSQL, frmLogin.ConnectionString)
        If DDReceiptGroup.Text = "Credit Sales" Then
            da.SelectCommand.CommandText = StrSQL3
        ElseIf DDReceiptGroup.Text = "StaffMeal" Then
            da.SelectCommand.CommandText = StrSQL2
        Else
            da.SelectCommand.CommandText = StrSQL
        End If

        ' Clearing first keeps rows from an earlier search out of the grid, because Fill adds rows
        ' into SearchItem and creates that table on the first fill.
        dsSearchItem.Clear()
        da.Fill(dsSearchItem, "SearchItem")

        If dsSearchItem.Tables("SearchItem").Rows.Count = 0 Then
            ' The backend fallback runs only when nothing was found locally, the group is
            ' unselected or one of the first two entries, and the search is by document number.
            ' The raw text is passed on, so the backend lookup is an exact match, not a prefix
            ' match.
            If (DDReceiptGroup.SelectedIndex = -1 Or DDReceiptGroup.SelectedIndex = 0 Or DDReceiptGroup.SelectedIndex = 1) And cboSearchBy.SelectedIndex = 0 Then
                SearchDMCashSales(txtValue.Text)
            End If
        Else
            CashSalesTerminalConnectionStr = ""
        End If

        ' Because the adapter was given a connection string, Fill opens and closes its own
        ' connection; only the adapter remains to dispose.
        da.Dispose()

    End Sub

    ''' <summary>
    ''' Looks up one document number in the backend AcCSM. When the number is found, its first row
    ''' replaces the search results and bDMCashSales is set, so btnRefund_Click takes the backend
    ''' path. Any exception is shown to the user and leaves the empty local results in place.
    ''' </summary>
    Private Sub SearchDMCashSales(sDocumentNo As String)
        Try
            ' The socket is pointed at host:port/bin and logged in on every call, using the
            ' download settings in DefaultSetting.
            SmartIMSConnectionLib.SmartIMSSocket.Instance().InitSocketInstance(String.Format("{0}:{1}/bin", DefaultSetting.sDownHost, DefaultSetting.sDownPort))
            SmartIMSConnectionLib.SmartIMSSocket.Instance().LoginWithEncryptPassword(DefaultSetting.sDownUserName, DefaultSetting.sDownPassword, DefaultSetting.sDownDBName)

            Dim SQL As New Text.StringBuilder

            ' Backend columns are aliased to the local search's names so the grid binds them.
            ' Deposit is fixed at 0, HoldReceipt repeats DocumentNo, and InCardNo is the
            ' customer's MemberNo only when the customer has a non-empty package ID; the other
            ' InCard fields are blank.
            SQL.AppendLine("Select m.DocumentNo As ReceiptNo, m.DocumentDate As Date, m.DocumentTime, m.AcCustomerID As CardId,c.AcCustomerName As CustomerName,(m.AmountNet+m.AmountCentBalance)As Total, 0 As Deposit, m.DocumentRemark As Remark, m.DocumentNo As HoldReceipt,m.RefundReceiptNo,m.TableNo,m.CreateBy,m.AcSalesmanID As SalesPerson,Case When c.AcINCardPackageID<>'' then c.MemberNo else '' end as InCardNo,'' as InCardSaleApprovalNo , '' as IncardRemark1,'' as IncardRemark2")
            SQL.AppendLine("From AcCSM m")
            ' The left join keeps the receipt even when no customer row exists; CustomerName is
            ' then null.
            SQL.AppendLine("Left Join AcCustomer c on c.AcCustomerID=m.AcCustomerID")
            SQL.AppendLine("WHERE m.DocumentNo=" & stQuotedStr(sDocumentNo))

            Dim moError As New SmartIMSConnectionLib.SmartAccErrMsgList
            Dim moConn As New SmartIMSConnectionLib.SmartCommand(SQL.ToString)
            ' moError is not inspected here; only the row count decides whether backend results
            ' are shown.
            Dim DT As DataTable = moConn.ExecuteDataTable(moError)

            If DT.Rows.Count > 0 Then
                bDMCashSales = True
                dsSearchItem.Clear()
                Dim NewRow As DataRow = dsSearchItem.Tables("SearchItem").NewRow
                ' Only the first row is imported. ImportRow copies values into the columns of
                ' SearchItem whose names match, and the other columns are dropped.
                dsSearchItem.Tables("SearchItem").ImportRow(DT.Rows(0))
            Else
            End If
        Catch ex As Exception
            ShowWaitDialog("Failed to search Backend Cash Sales transaction." + vbCrLf + ex.ToString)
        End Try

    End Sub

#End Region

    Private Sub frmPreviewReport_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        ' Focus starts in the search value box, so a scan or typed value goes straight into it.
        txtValue.Focus()
    End Sub

#Region "Shortcut Key"

    Private Sub btnKeyboard_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnKeyboard.Click
        ShowKeyboard("Reprint Receipt", False)
    End Sub

    Private Sub frmReprintReceipt_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode
            Case Keys.B 'Keyboard
                ' Comparing ModifierKeys for equality means Control alone must be held:
                ' Ctrl+Shift+B does not open the keyboard. Ctrl+R works the same way below.
                If Control.ModifierKeys = Keys.Control Then
                    btnKeyboard_Click(sender, e)
                End If
            Case Keys.Escape
                btnClose_Click(sender, e)
            Case Keys.F7
                btnDesign_Click(sender, e)
            Case Keys.F8
                btnPreview_Click(sender, e)
            Case Keys.F6
                btnPrint_Click(sender, e)
            Case Keys.R  'Redo/Refund
                If Control.ModifierKeys = Keys.Control Then
                    btnRefund_Click(sender, e)
                End If
            Case Keys.F10
                btnSearch_Click(sender, e)
            Case Keys.V
                If Control.ModifierKeys = Keys.Shift Then
                    ' Shift+V only makes the Design button visible; F7 calls the design handler
                    ' whether or not the button is shown.
                    btnDesign.Visible = True
                End If
        End Select
    End Sub

#End Region

#Region "Refund"

    ''' <summary>
    ''' A refund acts on the current row of bsSearchItem and needs at least one row in the grid.
    ''' bDMCashSales, set by the last search, chooses between the backend path and the local path.
    ''' </summary>
    Private Sub btnRefund_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRefund.Click

        If gvSearch.DataRowCount > 0 Then


            Dim Row As DataRow = CType(bsSearchItem.Current, DataRowView).Row

            If bDMCashSales = True Then
                ' Both paths return silently when CheckUserAccess refuses this access code.
                If CheckUserAccess("10060") = False Then
                    Exit Sub
                End If

                ' A refund is refused while frmMain's AcCSD still holds lines of an open sale, so
                ' the user must hold or undo that sale first.
                If frmMain.FNBDataSet.AcCSD.Count > 0 Then
                    ShowWaitDialog("Please Hold Or Undo the Current Transaction before Refund Sale.")
                    Exit Sub
                End If

                Try
                    ' The backend login is repeated here instead of reusing the search's session.
                    SmartIMSConnectionLib.SmartIMSSocket.Instance().InitSocketInstance(String.Format("{0}:{1}/bin", DefaultSetting.sDownHost, DefaultSetting.sDownPort))
                    SmartIMSConnectionLib.SmartIMSSocket.Instance().LoginWithEncryptPassword(DefaultSetting.sDownUserName, DefaultSetting.sDownPassword, DefaultSetting.sDownDBName)
                    Dim moError As New SmartIMSConnectionLib.SmartAccErrMsgList
                    Dim SQL2 As New Text.StringBuilder
                    Dim SQL3 As New Text.StringBuilder
                    Dim SQL4 As New Text.StringBuilder

                    ' SQL2 reshapes the backend header into the local AcCSM column layout, so
                    ' ImportRow into frmRefund's table carries the values across by column name.
                    ' Fields that exist only locally get constants (Status 'C', Void 'N', IsSync
                    ' 'Y', zero deposits). Point settings come from AcCsmMemberPoint, with
                    ' defaults when that row is absent (PointAmount 1, Points 1, AllowPoint 'N').
                    SQL2.AppendLine("SELECT m.DocumentNo, m.AcCustomerID as CardID, m.DocumentDate, m.AcSalesmanID as SalesPerson, c.AcAreaID as Area, ShipToShipVia as ShipVia, ShipToAttention as ShipAttention, ShipToAddress1 as ShipAddress1, ShipToAddress2 as ShipAddress2, ShipToAddress3 as ShipAddress3, ShipToAddress4 as ShipAddress4, ShipToPhone1 as  ShipTel1, ShipToPhone2 as ShipTel2, m.AmountGross as Amount, m.AmountDiscount as Discount, AmountGovernmentTax as Tax, m.DocumentRemark as Remark, m.CreateBy, m.CreateDate, m.EditBy, ")
                    SQL2.AppendLine("m.EditDate, AcLocationID as Counter, 'Y' as IsSync, AcTerminalID as Terminal, AmountCash as Cash, AcPersonalID as Cashier, AmountChange as Change, DocumentTime, AmountCard as Card, AmountOther as Other,'' as CardNo, m.AmountBankCharge as BankCharges,'' as ApprovalCode,'' as CardType,'' as CardAccount, TableNo, m.AmountServiceCharge as Tax1, '' as BankChargesType, isnull(mp.PointMethod,0) as PointMethod, isnull(mp.PointAmount,1) as PointAmount, isnull(mp.AllowPoint,'N') as AllowPoint, ")
                    SQL2.AppendLine("isnull(mp.PointExcludeDiscount,'N') as PointExcludeDiscount, null as UploadDate, '' as SupervisorLogin, 'N' as Void, 'N' as IsVoidSync, m.AcTerminalID as TermID, '' as JobNo, '' as DeleteLogin, Point4, '' as VoidLogin, '' as DiscountLogin, 0.00 as ItemDiscount, m.AmountNet as NetAmount, isnull(mp.PointCollect,0) as PointCollect, 'C' as Status, isnull(mp.PointRate,1) as Points, 0 as Pax, m.DocumentNo as ReceiptNo, 'N' as IsHold, ")
                    SQL2.AppendLine("m.AmountCentBalance as CentBalance, null as TableOriginal, 0.00 as Entertainment, null as RefHoldSales, m.RefundReceiptNo, 0.00 as deposit, 0.00 as DepositCash, 0.00 as DepositCard, 0.00 as DepositOther, AcDiscountCode, null as Reason, IsDepositTransaction, null as DepositCollectionDate, 'N' as IsDepositVoid, ")
                    SQL2.AppendLine("null as DepositRemark, 'N' as IsDepositRefund, 0 as TotalQty, case when c.AcINCardPackageID<>'' then c.MemberNo else '' end as InCardNo, case when c.AcINCardPackageID<>'' then c.AcCustomerName else '' end as InCardName, 0 as InCardOpenPointBalance, 0 as InCardPointBalance, 0 as InCardAmountAvailable,'' as InCardSaleApprovalNo, 0 as InCardPointCollect,'' as InCardRedeemApprovalNo, ")
                    SQL2.AppendLine("0 as InCardRedeemAmount, 0 as InCardPointRedeem, m.IsEnableGST as IsGSTReg, m.AmountGST as fGSTAmt, m.AmountGSTExclusive as fGSTAmtExc, m.AmountServiceChargeGSTAmount as Tax1fGSTAmt, m.AmountServiceChargeWithGSTAmount as Tax1WGST, m.AmountServiceChargeWithoutGSTAmount Tax1WOGST, 0.00 as fGSTAmtDep, m.IsServiceChargeCompoundTax as IsTax1CompoundTax, m.AcTaxIDServiceCharge as Tax1AcGstTaxCode, 0 as fGstRate, 0 as InCardOpenCreditBalance,  ")
                    SQL2.AppendLine("c.AcCustomerName as CustomerName, '' as IncardRemark1, '' as IncardRemark2, IsEnableSVT, IsEnableSLT, 'NA' as ParcelHandlingMethod, ")
                    SQL2.AppendLine("POSMallCustCardNo,POSMallCustMobile,AcReferralID,0 as InCard_MXP,0 as InCard_OXP,0 as InCard_BXP,TotalItemBasePoint,0 as TotalItemBonusPoint,IsStaffPurchase,MAPPurchaseLImit,MAPPercent ")
                    SQL2.AppendLine("From AcCSM m")
                    SQL2.AppendLine("Left Join AcCsmMemberPoint mp on mp.DocumentNo=m.DocumentNo")
                    SQL2.AppendLine("Left Join AcCustomer c on c.AcCustomerID=m.AcCustomerID")
                    SQL2.AppendLine("WHERE m.DocumentNo=" & stQuotedStr(Row.Item("ReceiptNo")))

                    ' SQL3 maps backend lines onto the local AcCSD columns, ordered by ItemNo.
                    ' ItemDiscValue is the discount per unit rounded to 2 places: a discount of
                    ' 1.00 over quantity 3 gives 0.3333333333 and then 0.33.
                    SQL3.AppendLine("Select DocumentNo, ItemNo, AcStockID As StockID, StockBarcode As Barcode, ItemCost As Cost, ItemPrice As Price, ItemDiscount1Amount As Discount, ItemQuantity As UomQty, ItemNotes As Notes, CreateBy, CreateDate, EditBy, EditDate, AcStockUOMID As UOM, 0 As StkPointMethod, 'N' as IsWeight, 'N' as IsPwp, '' as MixID, 'N' as IsSent, 'N' as IsStkQty, 'N' as IsFreeOne, 'N' as FOC, '' as MinPriceLogin,")
                    SQL3.AppendLine("ItemAmount, ItemTotal, '' as NegativeQtyLogin, 0.00 as DiscPercent, '' as DiscountLogin, 0.00 as StkPoint4, 0.00 as StkPoints, 0.00 as StkPointAmt, 'N' as IsWeightItem, 0.00 as StkDiscQty, 0.00 as StkDiscount, 0.00 as DiscountPromo, 0.00 as DiscountQtyDisc, 0.00 as DiscountMixMatch, 0.00 as DiscountPWP, ")
                    SQL3.AppendLine("0.00 As MixDiscount, ItemDiscount1Amount As DiscountUser, 0 As FreeOneQty, 0.00 As PwpPrice, 0.00 As PwpAmount, 0.00 As StkGroupPoints, 0.00 As StkGroupPointAmount, 0.00 As  MinimumPrice, ItemPromotionPrice As PromoPrice, 'N' as IsPrint, 'Take Away' as Type, '' as OrderTerminal, RecNo, itemno as PositionNo, ItemGSTAmount as fGSTAmt, ItemGSTPercent as TaxPerc, 'N' as DiscQtyIsValue, null as Printer,")
                    SQL3.AppendLine("'' as TableNo, 'N' as IsCookDone, null as RefHoldSales, RefundQty, AcSalesmanID as SmCode, null as ModifierGroup, 'Y' as IsDiscPrice, cast(Round(cast(ItemDiscount1Amount/ItemQuantity as decimal(24,10)),2) as decimal(18,2)) as ItemDiscValue, 0.00 as CardGroupDiscount, 0.00 as FreeDiffItemQty, 'N' as IsStkGiveFreeDiffItem, 'N' as IsFreeDiffItem, null as IsRangeDisc, 0.00 as RangeDiscAmt, ")
                    SQL3.AppendLine("0 as IsRangeDiscPercent, 0.00 as RangeDiscValue, null as RangeDiscNo, case ItemIsGSTExclusive when 'Y' then 'N' else 'Y' end as sIsGSTCom, ItemGSTAmount as GSTComAmt, AcDiscountCode, 'N' as NotAllowDiscount, null as Reason, VoidReason, IsTradeIn, ItemPriceWithGST as PriceWGST, ItemPriceWithoutGST as PriceWOGST, ItemDiscountAmountWithGST as DiscountWGST, ItemDiscountAmountWithoutGST as DiscountWOGST, ItemTotalWithGST as ItemTotalWGST,")
                    SQL3.AppendLine("ItemIsGSTExclusive as IsGstTaxExc, AcTaxID As AcGstTaxCode, ItemPriceInput As PriceInput, ItemGSTPercent As fGstRate, 'N' as StockIsSerialNumber, 'N' as IsManualChangedPromo,0.00 as MixNoOfItem, null as IsPriceExclusive, ")
                    SQL3.AppendLine("ItemBasePoint, 0 as ItemBonusPoint, 0 as ItemBonusPointMultiplier, POSPrice, ")
                    SQL3.AppendLine("Z001,Z001DiscPerQty,Z001PromoPrice,Z002,Z002DiscPerQty,Z002PromoPrice,Z003,Z003BuyID,Z003GetID,Z003DiscPerQty,Z003PromoPrice,Z003PromoQty,Z004,Z004FixDiscAmt,Z004HighestPromoPrice,Z004PromoQty,Z004Tier,Z004TierDiscPerQty,Z004TierPromoPrice,Z004TierPromoQty,Z005,Z005BuyID,Z005GetID,Z005DiscPerQty,Z005PromoPrice,Z005PromoQty, ")
                    SQL3.AppendLine("Z006,Z006BuyID,Z006GetID,Z006PromoQty,ItemPromoQty,StockPriceGlobal,StockPriceGlobalTotal,PosCost,PromotionType,Z007,Z007FixDiscAmt,Z008,Z008GetID,Z008DiscPerQty,Z008PromoPrice,Z008PromoQty,Z007Auto,Z007AutoFixDiscAmt,Z004GetID,IsManualDiscount,IsManualChangePrice,ItemPriceDefault,Z006BuyQty,Z003BuyQty ")
                    SQL3.AppendLine("From AcCSD")
                    SQL3.AppendLine("Where DocumentNo=" & stQuotedStr(Row.Item("ReceiptNo")))
                    SQL3.AppendLine("Order By ItemNo")

                    ' Each promotion row gets a new NEWID key on every load instead of the
                    ' backend's row key.
                    SQL4.AppendLine("select NEWID() AS AcCSDPromotionTypeID,DocumentNo,ItemNo,AcPromotionSettingID,PromotionPlanID,PromotionSchID,PromotionBatchID,DiscountValue, 'N' as VoucherNonCoExists, 'N' as VoucherRedeemAtSales ")
                    SQL4.AppendLine("From AcCSDPromotionType ")
                    SQL4.AppendLine("Where DocumentNo = " & stQuotedStr(Row.Item("ReceiptNo")))
                    SQL4.AppendLine("Order By ItemNo")

                    Dim moConn As New SmartIMSConnectionLib.SmartCommand(SQL2.ToString)
                    Dim DT As DataTable = moConn.ExecuteDataTable(moError)
                    Dim moConn1 As New SmartIMSConnectionLib.SmartCommand(SQL3.ToString)
                    Dim DT1 As DataTable = moConn1.ExecuteDataTable(moError)
                    Dim moConn2 As New SmartIMSConnectionLib.SmartCommand(SQL4.ToString)
                    Dim DT2 As DataTable = moConn2.ExecuteDataTable(moError)
                    ' All three queries share one error list. An error from any of them aborts
                    ' before frmRefund's tables are touched, and the catch shows its message.
                    If moError.Count > 0 Then Throw New Exception(moError.Text)

                    ' When the header is missing nothing is loaded and no form opens. All three
                    ' tables are cleared first so the refund form holds only this receipt.
                    If DT.Rows.Count > 0 Then
                        frmRefund.FNBDataSet.AcCSM.Clear()
                        frmRefund.FNBDataSet.AcCSD.Clear()
                        frmRefund.FNBDataSet.AcCSDPromotionType.Clear()

                        frmRefund.FNBDataSet.AcCSM.ImportRow(DT.Rows(0))
                        For Each dr As DataRow In DT1.Rows
                            frmRefund.FNBDataSet.AcCSD.ImportRow(dr)
                        Next

                        For Each dr As DataRow In DT2.Rows
                            frmRefund.FNBDataSet.AcCSDPromotionType.ImportRow(dr)
                        Next

                        ' bRefundFromDM tells frmMain the refund came from the backend. ShowDialog
                        ' blocks until the refund form closes, and then this form closes.
                        frmMain.bRefundFromDM = True
                        frmRefund.bIsExchange = False
                        frmRefund.ShowDialog()
                        Me.Close()

                    End If
                Catch ex As Exception
                    ShowWaitDialog(ex.Message, True, "")
                End Try
            Else
                ' On the local path, staff meal and credit sales receipts are rejected by the
                ' group's display text before the access check.
                If DDReceiptGroup.Text = "StaffMeal" Then
                    ShowWaitDialog("Not allowed To perform refund For Staff Meal")
                    Exit Sub
                ElseIf DDReceiptGroup.Text = "Credit Sales" Then
                    ShowWaitDialog("Not allowed To perform refund For Credit Sales")
                    Exit Sub
                End If
                If CheckUserAccess("10060") = False Then
                    Exit Sub
                End If

                If frmMain.FNBDataSet.AcCSD.Count > 0 Then
                    ShowWaitDialog("Please Hold Or Undo the Current Transaction before Refund Sale.")
                    Exit Sub
                End If

                ' While sales submission is active, the receipt needs a submission record with
                ' both a remote document number and a response status; otherwise it cannot be
                ' refunded.
                If IsXilnexSubmitActive() = True Then
                    Dim dtXilnexDetail As DataTable = OpenSql("Select * from AcXilnexSalesSubmit where DocumentNo = " & stQuotedStr(Row.Item("ReceiptNo")) & " and IsNull(XilnexDocumentNo,'') <> '' and IsNull(ResponseStatus,'') <> '' ")
                    If dtXilnexDetail.Rows.Count = 0 Then
                        ShowWaitDialog("This Transaction Haven't Submit to Xilnex. Cannot Refund This Bill")
                        Exit Sub
                    End If
                End If

                ' When the receipt has an InCard number but no sale approval and its card is
                ' marked as an IN card, the receipt needs an approved prepaid-credit or stamp
                ' record from either table in the union. Only groups whose query returns InCardNo
                ' reach this point, because the staff meal group exits above.
                If (Row.Item("InCardNo").ToString <> "" And Row.Item("InCardSaleApprovalNo").ToString = "") Then
                    If (OpenSql("Select InCardCardType from AcCard where IsINCard='Y' and Code = " & stQuotedStr(Row.Item("CardID").ToString)).Rows.Count > 0) Then
                        If (OpenSql("select documentNo from AcCSMInCardPrepaidTrx Where documentno =" & stQuotedStr(Row.Item("ReceiptNo").ToString) & " and IsNull(InCardCreditApprovalNo,'') <> '' " & "Union " & "select documentNo from AcCSMInCardStampTrx Where documentno =" & stQuotedStr(Row.Item("ReceiptNo").ToString) & " and IsNull(InCardStampApprovalNo,'') <> ''").Rows.Count = 0) Then
                            ShowWaitDialog("This Transaction Haven't Submit for Point Awarding. Cannot Refund This Bill")
                            Exit Sub
                        End If
                    End If
                End If

                ' Nothing happens for a row with a blank receipt number.
                If Row.Item("ReceiptNo").ToString <> "" Then
                    Dim dt As DataTable = OpenSql("Select RefundReceiptNo from ACCSm Where DocumentNo = " & stQuotedStr(Row.Item("ReceiptNo").ToString))
                    If dt.Rows.Count > 0 Then
                        ' An empty or "0" RefundReceiptNo marks an original sale. Any other value
                        ' marks a refund bill, which cannot be refunded again. If no AcCSM row is
                        ' found, the check is skipped and the refund goes ahead.
                        If dt.Rows(0).Item("RefundReceiptNo").ToString = "" Or dt.Rows(0).Item("RefundReceiptNo").ToString = "0" Then
                        Else
                            ShowWaitDialog("This is a REFUND Bill, You cannot Refund/ Void this Bill")
                            Exit Sub
                        End If
                    End If
                    ' The header and lines are filled into frmRefund's dataset through
                    ' frmBillViewer's table adapters. Unlike the backend path, no promotion rows
                    ' are loaded here.
                    frmBillViewer.TAAcCSM.Fill(frmRefund.FNBDataSet.AcCSM, Row.Item("ReceiptNo").ToString)
                    frmBillViewer.TAAcCSD.Fill(frmRefund.FNBDataSet.AcCSD, Row.Item("ReceiptNo").ToString)
                    ' A false flag marks the refund as coming from local data; as on the backend
                    ' path, exchange mode is off and this form closes once the refund dialog
                    ' returns.
                    frmMain.bRefundFromDM = False

                    frmRefund.bIsExchange = False
                    frmRefund.ShowDialog()
                    Me.Close()
                Else
                End If
            End If
        End If

    End Sub

#End Region

End Class
