' Handles four actions on the receipt selected in the search grid: starting an item exchange,
' resending an eReceipt, re-running the search when the filter changes, and re-awarding coupons.
' The exchange, eReceipt and coupon handlers read the selected row through bsSearchItem.Current
' and do nothing when the grid has no rows. For an exchange, a cross-outlet receipt (bDMCashSales)
' is fetched from the download server through SmartIMSConnectionLib and imported into frmRefund's
' dataset. A local receipt is first checked for membership and refund rules, then loaded with
' frmBillViewer's table adapters. Both exchange paths set frmRefund.bIsExchange, show frmRefund
' modally, and close this form once it returns.
Imports System.Text
Imports TouchFNB.FuncLib
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Filtering
Partial Public Class frmReprintReceipt
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Starts an exchange for the selected receipt by preloading frmRefund's dataset with that
    ''' receipt's header and lines. Which loader is used depends on whether the receipt came from
    ''' another outlet.
    ''' </summary>
    Private Sub btnExchange_Click(sender As Object, e As EventArgs) Handles btnExchange.Click
        If gvSearch.DataRowCount > 0 Then
            ' Every query and check below is keyed on this row's ReceiptNo.
            With CType(bsSearchItem.Current, DataRowView).Row
                ' Cross-outlet path: the receipt is not in the local database, so it is read from
                ' the download server.
                If bDMCashSales = True Then
                    If CheckUserAccess("10060") = False Then
                        Exit Sub
                    End If

                    ' An exchange cannot start while the main form's current transaction still has
                    ' detail lines. The cashier must hold or undo that transaction first.
                    If frmMain.FNBDataSet.AcCSD.Count > 0 Then
                        ShowWaitDialog("Please Hold or Undo the Current Transaction before Refund Sale.", True, "")
                        Exit Sub
                    End If

                    Try
                        'Do Bind Get DocumentNo Details
                        SmartIMSConnectionLib.SmartIMSSocket.Instance().InitSocketInstance(String.Format("{0}:{1}/bin", DefaultSetting.sDownHost, DefaultSetting.sDownPort))
                        SmartIMSConnectionLib.SmartIMSSocket.Instance().LoginWithEncryptPassword(DefaultSetting.sDownUserName, DefaultSetting.sDownPassword, DefaultSetting.sDownDBName)

                        Dim strSqlCmdCSM As New StringBuilder
                        Dim strSqlCmdCSD As New StringBuilder
                        Dim strSqlCmdCSDPromotionType As New StringBuilder

                        ' The aliases rename the server's AcCSM columns to the local AcCSM column
                        ' names. Columns with no server source are filled with constants, for
                        ' example IsSync 'Y', Void 'N' and Status 'C'. When there is no
                        ' AcCsmMemberPoint row, PointAmount and Points default to 1 and AllowPoint
                        ' defaults to 'N'. InCardNo and InCardName are filled only when the
                        ' customer has a non-empty AcINCardPackageID.
                        strSqlCmdCSM.AppendLine("SELECT m.DocumentNo, m.AcCustomerID as CardID, m.DocumentDate, m.AcSalesmanID as SalesPerson, c.AcAreaID as Area, ShipToShipVia as ShipVia, ShipToAttention as ShipAttention, ShipToAddress1 as ShipAddress1, ShipToAddress2 as ShipAddress2, ShipToAddress3 as ShipAddress3, ShipToAddress4 as ShipAddress4, ShipToPhone1 as  ShipTel1, ShipToPhone2 as ShipTel2, m.AmountGross as Amount, m.AmountDiscount as Discount, AmountGovernmentTax as Tax, m.DocumentRemark as Remark, m.CreateBy, m.CreateDate, m.EditBy, ")
                        strSqlCmdCSM.AppendLine("m.EditDate, AcLocationID as Counter, 'Y' as IsSync, AcTerminalID as Terminal, AmountCash as Cash, AcPersonalID as Cashier, AmountChange as Change, DocumentTime, AmountCard as Card, AmountOther as Other,'' as CardNo, m.AmountBankCharge as BankCharges,'' as ApprovalCode,'' as CardType,'' as CardAccount, TableNo, m.AmountServiceCharge as Tax1, '' as BankChargesType, isnull(mp.PointMethod,0) as PointMethod, isnull(mp.PointAmount,1) as PointAmount, isnull(mp.AllowPoint,'N') as AllowPoint, ")
                        strSqlCmdCSM.AppendLine("isnull(mp.PointExcludeDiscount,'N') as PointExcludeDiscount, null as UploadDate, '' as SupervisorLogin, 'N' as Void, 'N' as IsVoidSync, m.AcTerminalID as TermID, '' as JobNo, '' as DeleteLogin, Point4, '' as VoidLogin, '' as DiscountLogin, 0.00 as ItemDiscount, m.AmountNet as NetAmount, isnull(mp.PointCollect,0) as PointCollect, 'C' as Status, isnull(mp.PointRate,1) as Points, 0 as Pax, m.DocumentNo as ReceiptNo, 'N' as IsHold, ")
                        strSqlCmdCSM.AppendLine("m.AmountCentBalance as CentBalance, null as TableOriginal, 0.00 as Entertainment, null as RefHoldSales, m.RefundReceiptNo, 0.00 as deposit, 0.00 as DepositCash, 0.00 as DepositCard, 0.00 as DepositOther, AcDiscountCode, null as Reason, IsDepositTransaction, null as DepositCollectionDate, 'N' as IsDepositVoid, ")
                        strSqlCmdCSM.AppendLine("null as DepositRemark, 'N' as IsDepositRefund, 0 as TotalQty, case when c.AcINCardPackageID<>'' then c.MemberNo else '' end as InCardNo, case when c.AcINCardPackageID<>'' then c.AcCustomerName else '' end as InCardName, 0 as InCardOpenPointBalance, 0 as InCardPointBalance, 0 as InCardAmountAvailable,'' as InCardSaleApprovalNo, 0 as InCardPointCollect,'' as InCardRedeemApprovalNo, ")
                        strSqlCmdCSM.AppendLine("0 as InCardRedeemAmount, 0 as InCardPointRedeem, m.IsEnableGST as IsGSTReg, m.AmountGST as fGSTAmt, m.AmountGSTExclusive as fGSTAmtExc, m.AmountServiceChargeGSTAmount as Tax1fGSTAmt, m.AmountServiceChargeWithGSTAmount as Tax1WGST, m.AmountServiceChargeWithoutGSTAmount Tax1WOGST, 0.00 as fGSTAmtDep, m.IsServiceChargeCompoundTax as IsTax1CompoundTax, m.AcTaxIDServiceCharge as Tax1AcGstTaxCode, 0 as fGstRate, 0 as InCardOpenCreditBalance,  ")
                        strSqlCmdCSM.AppendLine("c.AcCustomerName as CustomerName, '' as IncardRemark1, '' as IncardRemark2, IsEnableSVT, IsEnableSLT, 'NA' as ParcelHandlingMethod, ")
                        strSqlCmdCSM.AppendLine("POSMallCustCardNo,POSMallCustMobile,AcReferralID,0 as InCard_MXP,0 as InCard_OXP,0 as InCard_BXP,TotalItemBasePoint,0 as TotalItemBonusPoint,IsStaffPurchase,MAPPurchaseLImit,MAPPercent ")
                        strSqlCmdCSM.AppendLine("From AcCSM m")
                        strSqlCmdCSM.AppendLine("Left Join AcCsmMemberPoint mp on mp.DocumentNo=m.DocumentNo")
                        strSqlCmdCSM.AppendLine("Left Join AcCustomer c on c.AcCustomerID=m.AcCustomerID")
                        strSqlCmdCSM.AppendLine("WHERE m.DocumentNo=" & stQuotedStr(.Item("ReceiptNo")))

                        ' Selects the receipt's lines with server columns aliased to local AcCSD
                        ' names and local-only fields set to constants. ItemDiscValue is the
                        ' per-unit discount rounded to 2 places, for example 5.00 / 3 =
                        ' 1.6666666667 becomes 1.67. sIsGSTCom is the inverse of
                        ' ItemIsGSTExclusive: 'Y' gives 'N', and any other value gives 'Y'.
                        strSqlCmdCSD.AppendLine("Select DocumentNo, ItemNo, AcStockID As StockID, StockBarcode As Barcode, ItemCost As Cost, ItemPrice As Price, ItemDiscount1Amount As Discount, ItemQuantity As UomQty, ItemNotes As Notes, CreateBy, CreateDate, EditBy, EditDate, AcStockUOMID As UOM, 0 As StkPointMethod, 'N' as IsWeight, 'N' as IsPwp, '' as MixID, 'N' as IsSent, 'N' as IsStkQty, 'N' as IsFreeOne, 'N' as FOC, '' as MinPriceLogin,")
                        strSqlCmdCSD.AppendLine("ItemAmount, ItemTotal, '' as NegativeQtyLogin, 0.00 as DiscPercent, '' as DiscountLogin, 0.00 as StkPoint4, 0.00 as StkPoints, 0.00 as StkPointAmt, 'N' as IsWeightItem, 0.00 as StkDiscQty, 0.00 as StkDiscount, 0.00 as DiscountPromo, 0.00 as DiscountQtyDisc, 0.00 as DiscountMixMatch, 0.00 as DiscountPWP, ")
                        strSqlCmdCSD.AppendLine("0.00 As MixDiscount, ItemDiscount1Amount As DiscountUser, 0 As FreeOneQty, 0.00 As PwpPrice, 0.00 As PwpAmount, 0.00 As StkGroupPoints, 0.00 As StkGroupPointAmount, 0.00 As  MinimumPrice, ItemPromotionPrice As PromoPrice, 'N' as IsPrint, 'Take Away' as Type, '' as OrderTerminal, RecNo, itemno as PositionNo, ItemGSTAmount as fGSTAmt, ItemGSTPercent as TaxPerc, 'N' as DiscQtyIsValue, null as Printer,")
                        strSqlCmdCSD.AppendLine("'' as TableNo, 'N' as IsCookDone, null as RefHoldSales, RefundQty, AcSalesmanID as SmCode, null as ModifierGroup, 'Y' as IsDiscPrice, cast(Round(cast(ItemDiscount1Amount/ItemQuantity as decimal(24,10)),2) as decimal(18,2)) as ItemDiscValue, 0.00 as CardGroupDiscount, 0.00 as FreeDiffItemQty, 'N' as IsStkGiveFreeDiffItem, 'N' as IsFreeDiffItem, null as IsRangeDisc, 0.00 as RangeDiscAmt, ")
                        strSqlCmdCSD.AppendLine("0 as IsRangeDiscPercent, 0.00 as RangeDiscValue, null as RangeDiscNo, case ItemIsGSTExclusive when 'Y' then 'N' else 'Y' end as sIsGSTCom, ItemGSTAmount as GSTComAmt, AcDiscountCode, 'N' as NotAllowDiscount, null as Reason, VoidReason, IsTradeIn, ItemPriceWithGST as PriceWGST, ItemPriceWithoutGST as PriceWOGST, ItemDiscountAmountWithGST as DiscountWGST, ItemDiscountAmountWithoutGST as DiscountWOGST, ItemTotalWithGST as ItemTotalWGST,")
                        strSqlCmdCSD.AppendLine("ItemIsGSTExclusive as IsGstTaxExc, AcTaxID As AcGstTaxCode, ItemPriceInput As PriceInput, ItemGSTPercent As fGstRate, 'N' as StockIsSerialNumber, 'N' as IsManualChangedPromo,0.00 as MixNoOfItem, null as IsPriceExclusive, ")
                        strSqlCmdCSD.AppendLine("ItemBasePoint, 0 as ItemBonusPoint, 0 as ItemBonusPointMultiplier, POSPrice, ")
                        strSqlCmdCSD.AppendLine("Z001,Z001DiscPerQty,Z001PromoPrice,Z002,Z002DiscPerQty,Z002PromoPrice,Z003,Z003BuyID,Z003GetID,Z003DiscPerQty,Z003PromoPrice,Z003PromoQty,Z004,Z004FixDiscAmt,Z004HighestPromoPrice,Z004PromoQty,Z004Tier,Z004TierDiscPerQty,Z004TierPromoPrice,Z004TierPromoQty,Z005,Z005BuyID,Z005GetID,Z005DiscPerQty,Z005PromoPrice,Z005PromoQty, ")
                        strSqlCmdCSD.AppendLine("Z006,Z006BuyID,Z006GetID,Z006PromoQty,ItemPromoQty,StockPriceGlobal,StockPriceGlobalTotal,PosCost,PromotionType,Z007,Z007FixDiscAmt,Z008,Z008GetID,Z008DiscPerQty,Z008PromoPrice,Z008PromoQty,Z007Auto,Z007AutoFixDiscAmt,Z004GetID,IsManualDiscount,IsManualChangePrice,ItemPriceDefault,Z006BuyQty,Z003BuyQty ")
                        strSqlCmdCSD.AppendLine("From AcCSD")
                        strSqlCmdCSD.AppendLine("Where DocumentNo=" & stQuotedStr(.Item("ReceiptNo")))
                        ' Ordering by ItemNo keeps the imported lines in their original receipt
                        ' sequence.
                        strSqlCmdCSD.AppendLine("Order By ItemNo")

                        ' NEWID gives each promotion row a newly generated AcCSDPromotionTypeID
                        ' rather than the ID stored on the server.
                        strSqlCmdCSDPromotionType.AppendLine("select NEWID() AS AcCSDPromotionTypeID,DocumentNo,ItemNo,AcPromotionSettingID,PromotionPlanID,PromotionSchID,PromotionBatchID,DiscountValue, 'N' as VoucherNonCoExists, 'N' as VoucherRedeemAtSales ")
                        strSqlCmdCSDPromotionType.AppendLine("From AcCSDPromotionType ")
                        strSqlCmdCSDPromotionType.AppendLine("Where DocumentNo = " & stQuotedStr(.Item("ReceiptNo")))
                        strSqlCmdCSDPromotionType.AppendLine("Order By ItemNo")


                        ' One error list is shared by all three queries. Any error in it is thrown
                        ' to the Catch below, so nothing is imported.
                        Dim errList As New SmartIMSConnectionLib.SmartAccErrMsgList
                        Dim db As SmartIMSConnectionLib.SmartCommand
                        Dim dtCSM As DataTable
                        Dim db1 As SmartIMSConnectionLib.SmartCommand
                        Dim dtCSD As DataTable

                        Dim db2 As SmartIMSConnectionLib.SmartCommand
                        Dim dtCSDPromotionType As DataTable

                        db = New SmartIMSConnectionLib.SmartCommand(strSqlCmdCSM.ToString)
                        dtCSM = db.ExecuteDataTable(errList)

                        db1 = New SmartIMSConnectionLib.SmartCommand(strSqlCmdCSD.ToString)
                        dtCSD = db1.ExecuteDataTable(errList)

                        db2 = New SmartIMSConnectionLib.SmartCommand(strSqlCmdCSDPromotionType.ToString)
                        dtCSDPromotionType = db2.ExecuteDataTable(errList)
                        If errList.Count > 0 Then Throw New Exception(errList.Text)

                        ' If no header row is found, nothing is imported, no message is shown, and
                        ' this form stays open.
                        If dtCSM.Rows.Count > 0 Then
                            ' All three target tables are cleared first, so rows from an earlier
                            ' refund or exchange are not mixed with this receipt.
                            frmRefund.FNBDataSet.AcCSM.Clear()
                            frmRefund.FNBDataSet.AcCSD.Clear()
                            frmRefund.FNBDataSet.AcCSDPromotionType.Clear()

                            ' Only the first header row is imported. DataTable.ImportRow copies
                            ' values by matching column names, which is why the queries alias
                            ' every column to its local name.
                            frmRefund.FNBDataSet.AcCSM.ImportRow(dtCSM.Rows(0))
                            For Each dr As DataRow In dtCSD.Rows
                                frmRefund.FNBDataSet.AcCSD.ImportRow(dr)
                            Next

                            For Each dr As DataRow In dtCSDPromotionType.Rows
                                frmRefund.FNBDataSet.AcCSDPromotionType.ImportRow(dr)
                            Next

                            'Set Flag 
                            frmMain.bRefundFromDM = True

                            frmRefund.bIsExchange = True
                            ' ShowDialog blocks until frmRefund closes, and only then does this
                            ' form close.
                            frmRefund.ShowDialog()

                            Me.Close()

                        End If


                    Catch ex As Exception
                        ' Any failure from the connection, the queries or the import is shown as a
                        ' message, and no form is opened.
                        ShowWaitDialog(ex.Message, True, "")
                    End Try

                Else
                    ' Local path: StaffMeal and Credit Sales receipts are rejected before the
                    ' access and pending-transaction checks.
                    If DDReceiptGroup.Text = "StaffMeal" Then
                        ShowWaitDialog("Not allowed to perform refund for Staff Meal", True, "")
                    ElseIf DDReceiptGroup.Text = "Credit Sales" Then
                        ShowWaitDialog("Not allowed to perform refund for Credit Sales", True, "")
                    Else

                        If CheckUserAccess("10060") = False Then
                            Exit Sub
                        End If

                        If frmMain.FNBDataSet.AcCSD.Count > 0 Then
                            ShowWaitDialog("Please Hold or Undo the Current Transaction before Refund Sale.", True, "")
                            Exit Sub
                        End If

                        ' A member receipt with no sale approval number is checked further. If its
                        ' card is an IN card, the receipt must have a prepaid or stamp transaction
                        ' that carries an approval number; otherwise the exchange is blocked.
                        If .Item("InCardNo").ToString <> "" And .Item("InCardSaleApprovalNo").ToString = "" Then
                            Dim dt1 As DataTable = OpenSql("Select InCardCardType from AcCard where IsINCard='Y' and Code = " & stQuotedStr(.Item("CardID").ToString))

                            If dt1.Rows.Count > 0 Then
                                If OpenSql("select documentNo from AcCSMInCardPrepaidTrx " &
                                           "Where documentno =" & stQuotedStr(.Item("ReceiptNo").ToString) & " and IsNull(InCardCreditApprovalNo,'') <> '' " &
                                           "Union select documentNo from AcCSMInCardStampTrx " &
                                           "Where documentno =" & stQuotedStr(.Item("ReceiptNo").ToString) & " and IsNull(InCardStampApprovalNo,'') <> ''").Rows.Count = 0 Then
                                    ShowWaitDialog("This Transaction Haven't Submit for Point Awarding. Cannot Process Item Exchange!", True, "")
                                    Exit Sub
                                End If
                            End If
                        End If

                        ' With an empty ReceiptNo nothing is loaded and the form stays open.
                        If .Item("ReceiptNo").ToString <> "" Then
                            Dim dt As DataTable = OpenSql("Select RefundReceiptNo from ACCSm Where DocumentNo = " & stQuotedStr(.Item("ReceiptNo").ToString))
                            If dt.Rows.Count > 0 Then
                                ' A RefundReceiptNo of "" or "0" marks an ordinary sale. Any other
                                ' value means the selected receipt is itself a refund, so it
                                ' cannot be exchanged. If no AcCSM row exists, this check passes
                                ' and loading continues.
                                If dt.Rows(0).Item("RefundReceiptNo").ToString = "" Or dt.Rows(0).Item("RefundReceiptNo").ToString = "0" Then

                                Else
                                    ShowWaitDialog("This is a REFUND Bill, You cannot Process Item Exchange!", True, "")
                                    Exit Sub
                                End If

                            End If

                            ' Unlike the cross-outlet path, only the header and the lines are
                            ' loaded here. AcCSDPromotionType and frmMain.bRefundFromDM are not
                            ' touched.
                            frmBillViewer.TAAcCSM.Fill(frmRefund.FNBDataSet.AcCSM, .Item("ReceiptNo").ToString)
                            frmBillViewer.TAAcCSD.Fill(frmRefund.FNBDataSet.AcCSD, .Item("ReceiptNo").ToString)

                            frmRefund.bIsExchange = True
                            frmRefund.ShowDialog()

                            Me.Close()
                        End If
                    End If

                End If

            End With
        End If
    End Sub

    ''' <summary>
    ''' Resends the eReceipt for the selected receipt to its member. Cross-outlet receipts are
    ''' refused outright, with no exception for the own outlet.
    ''' </summary>
    Private Sub btnResendEReceipt_Click(sender As Object, e As EventArgs) Handles btnResendEReceipt.Click
        If gvSearch.DataRowCount < 1 Then Return

        If bDMCashSales Then
            ShowWaitDialog("This function is not allowed for Cross Outlet Receipt.", True, "")
            Return
        End If

        Dim dr = CType(bsSearchItem.Current, DataRowView).Row

        Dim inCardNo = dr("InCardNo").ToString().Trim()
        ' A blank card number or the literal "CASH" is treated as a non-member sale.
        If String.IsNullOrWhiteSpace(inCardNo) OrElse inCardNo = "CASH" Then
            ShowWaitDialog("Selected sales is not made by an Member.", True, "")
            Return
        End If

        ' The wait dialog is opened without the flag passed to the message dialogs elsewhere in
        ' this file. SendEReceiptMail closes it on its access-denied path and after a send
        ' attempt.
        ShowWaitDialog("Sending eReceipt...", False, "")
        Dim documentNo = dr("ReceiptNo").ToString().Trim()
        SendEReceiptMail(inCardNo, documentNo)

    End Sub

    ''' <summary>
    ''' Checks access, confirms the member opted in, sends the mail through
    ''' frmPayment_eReceiptMailController, then reports success or failure.
    ''' </summary>
    Private Sub SendEReceiptMail(inCardNo As String, documentNo As String)
        If CheckUserAccess("10253") = False Then
            CloseWaitDialog(Me)
            Exit Sub
        End If
        Dim ctlr As New frmPayment_eReceiptMailController

        Dim memberData As SmartIncardManager.INCardMemberList = Nothing
        ' memberData starts as Nothing and is read only after the opt-in check returns True, so
        ' that check must supply it in that case.
        Dim isOptin = ctlr.CheckInCardMemberOptInEReceipt(inCardNo, memberData)

        If Not isOptin Then
            ShowWaitDialog("User did not opt in for eReceipt.", True, "")
            Return
        End If

        Dim isSuccess As Boolean = False
        ' A thrown exception is logged through CatchError with code 98000 and the full exception
        ' text. isSuccess then stays False, so the FAILED message is shown.
        Try
            isSuccess = ctlr.SendMail(documentNo, DefaultSetting.sCompanyName, memberData.CardCustomerName, memberData.Email)
        Catch ex As Exception
            Dim errMsg As String = "Failed to sent EReceipt Email."
            Dim errDetailMsg As String = "EReceipt Mailing error. Unable to sent receipt to customer. See detail for more info." &
                vbCrLf & vbCrLf & ex.ToString()
            CatchError(98000, errMsg, errDetailMsg)
        Finally
            ' The wait dialog is closed whether the send succeeds or throws, and before the result
            ' message appears.
            CloseWaitDialog(Me)
        End Try

        If isSuccess Then
            ShowWaitDialog("SUCCESS - EReceipt have successfully sent to customer.", True, "")
        Else
            ShowWaitDialog("FAILED - EReceipt email failed to sent to customer.", True, "")
        End If
    End Sub

    ''' <summary>
    ''' Re-runs the search whenever the filter selection changes, with an empty search value.
    ''' </summary>
    Private Sub cboFilter_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboFilter.SelectedIndexChanged

        ' IsUseFilter is True only while the search button's click runs, letting the search code
        ' tell a filter change from a manual search. It is reset afterwards so later manual
        ' searches see False.
        IsUseFilter = True
        txtValue.Text = ""
        btnSearch.PerformClick()
        IsUseFilter = False

    End Sub

    ''' <summary>
    ''' Re-awards pending coupons for the selected receipt and, on success, reprints it. A
    ''' cross-outlet receipt is allowed only when bIsOwnOutletCashSales reports it as this outlet's
    ''' own sale.
    ''' </summary>
    Private Sub btnAwardCoupon_Click(sender As Object, e As EventArgs) Handles btnAwardCoupon.Click
        If bDMCashSales Then
            If bIsOwnOutletCashSales() = False Then
                ShowWaitDialog("This function is not allowed for Cross Outlet Receipt.", True, "")
                Exit Sub
            End If
        End If

        ' The cross-outlet check runs before this empty-grid check, so its message can appear even
        ' when no row is selected.
        If gvSearch.DataRowCount < 1 Then Exit Sub

        Dim dr = CType(bsSearchItem.Current, DataRowView).Row
        ' A coupon award counts as pending when its AwardStatus is NULL or is anything other than
        ' 'COMPLETE'.
        Dim sql = "Select * from accsmcouponaward where DocumentNo = " & stQuotedStr(dr("ReceiptNo").ToString) & " and (AwardStatus IS NULL OR AwardStatus != 'COMPLETE')"
        Dim dt = OpenSql(sql)
        If dt.Rows.Count > 0 Then
            ' When the re-award returns False, no message is shown here and no reprint happens.
            If SmartIncardManager.DoINCardCouponReAward(dr("ReceiptNo").ToString, True) Then
                If DDReceiptGroup.Text = "StaffMeal" Then
                    GenStaffMealReport(dr("ReceiptNO").ToString, 2)
                ElseIf DDReceiptGroup.Text = " " Or DDReceiptGroup.Text = Nothing Or DDReceiptGroup.Text = "Receipt" Then
                    GenReport(dr("ReceiptNO").ToString, 2, CashSalesTerminalConnectionStr)
                ElseIf DDReceiptGroup.Text = "Credit Sales" Then
                    GenCreditSalesReport(dr("ReceiptNO").ToString, 2)
                End If
                ' For any other group text nothing is reprinted, but the success message is still
                ' shown.
                ShowWaitDialog("Coupon has been awarded.", True, "")
            End If
        Else
            ShowWaitDialog("No Records Available for Awarding.", True, "")
        End If
    End Sub
End Class
