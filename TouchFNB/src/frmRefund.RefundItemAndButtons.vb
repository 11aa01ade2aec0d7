' Builds the refund lines for the refund form and handles its Save, Cancel and row-navigation
' buttons. GenItem reads the original sale line at BSAcCSD.Current and the header at
' BSAcCSM.Current, so the caller must position the binding source on that line first. It adds a
' matching negative-quantity AcCSD row to frmMain.FNBDataSet under an ARCSH document number,
' scaling discounts and promotion values by the refund quantity, and copies the line's remarks,
' serial numbers and promotion types. It also overwrites frmMain's in-card top-up and renewal
' flags on every call. btnSave confirms that at least one line has a refund quantity before
' calling SaveRecord.
Imports DevExpress.XtraGrid.Views.Base
Imports SmartPOS.POSLib

Partial Public Class frmRefund
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' iRecNo is stored only on lines without a ModifierGroup; modifier lines keep the new row's
    ''' default RecNo.
    ''' </summary>
    Private Sub GenItem(iRecNo As Integer)
        Dim drAcCSD As DataRow = CType(BSAcCSD.Current, DataRowView).Row
        Dim drAcCSM As DataRow = CType(BSAcCSM.Current, DataRowView).Row

        ' The row is filled while in edit mode and only joins the AcCSD table further down, so it
        ' is not in the table while its values are set.
        Dim drItem As DataRow = frmMain.FNBDataSet.AcCSD.NewRow
        drItem.BeginEdit()

        ' Every line generated gets its document number from GetLastDocNo for this terminal and
        ' the "ARCSH" type, not the original sale's number.
        drItem("DocumentNo") = GetLastDocNo(sTerminal, "ARCSH")
        drItem("ItemNo") = drAcCSD("ItemNo")
        drItem("PositionNO") = drAcCSD("PositionNo")
        If drAcCSD("ModifierGroup").ToString = "" Then
            drItem("RecNo") = iRecNo
        End If
        '-----manage smart in-card prepaid top up-----
        'for smart in-card prepaid topup, keep the topup value to print on the refund bill
        Dim sSql As New SmartPOSCommand("Select top 1 * from AcIncardPrepaidStockAs a left join AcStkAll b on a.acStockid = b.code  " +
                                        " where AcStockID = @AcStockID#s and AcStockUOMID = @AcStockUOMID#s")
        ' Both lookups match on the original line's stock and UOM and take only the first matching
        ' row.
        sSql.SetParameter("AcStockID", drAcCSD("StockId").ToString, True)
        sSql.SetParameter("AcStockUOMID", drAcCSD("Uom").ToString, True)
        Dim dtIncardPrepadiTopup As DataTable = sSql.ExecuteDataTable()
        If dtIncardPrepadiTopup.Rows.Count > 0 Then
            ' These frmMain fields are set in both branches on every call, so after several lines
            ' they reflect only the most recently generated item.
            frmMain.isInCardPrepaidTopupRefund = True 'for if use this itm/s for topup online order incard,only 1 item
            frmMain.dInCardPrepaidTopupValue = dtIncardPrepadiTopup.Rows(0)("PrePaidValue")

            frmMain.dSmartInCardTopUpItemPrice = dtIncardPrepadiTopup.Rows(0)("PosPrice")

        Else
            frmMain.isInCardPrepaidTopupRefund = False
            frmMain.dInCardPrepaidTopupValue = 0
            frmMain.dSmartInCardTopUpItemPrice = 0
        End If
        ' Unlike the top-up lookup, this one also requires the joined stock's Uom to equal the
        ' same UOM id.
        Dim sSql2 As New SmartPOSCommand("Select top 1 * from AcINCardStockAs a left join AcStkAll b on a.AcStockID = b.Code" +
                                     " where AcStockID = @AcStockID#s and AcStockUOMID = @AcStockUOMID#s and Uom = @AcStockUOMID#s")
        '' SmartInCard Renewal to refund
        sSql2.SetParameter("AcStockID", drAcCSD("StockId").ToString, True)
        sSql2.SetParameter("AcStockUOMID", drAcCSD("Uom").ToString, True)
        Dim dtSmartInCard As DataTable = sSql2.ExecuteDataTable()
        If dtSmartInCard.Rows.Count > 0 Then
            frmMain.bIsSmartInCardRenewRefund = True
            frmMain.dSmartInCardItemPrice = dtSmartInCard.Rows(0)("PosPrice")
        Else
            frmMain.bIsSmartInCardRenewRefund = False
            frmMain.dSmartInCardItemPrice = 0
        End If
        drItem("StockId") = drAcCSD("StockId")
        drItem("BarCode") = drAcCSD("BarCode")
        drItem("Notes") = drAcCSD("Notes")
        drItem("Cost") = drAcCSD("Cost")
        drItem("Uom") = drAcCSD("Uom")
        drItem("Price") = drAcCSD("Price")
        ' The quantity is negated, so a RefundQty of 2 becomes UomQty -2.
        drItem("UomQty") = CDec(drAcCSD("RefundQty")) * -1
        drItem("TaxPerc") = drAcCSD("TaxPerc")
        drItem("ItemPriceDefault") = drAcCSD("ItemPriceDefault")
        drItem("IsManualDiscount") = drAcCSD("IsManualDiscount")
        drItem("IsManualChangePrice") = drAcCSD("IsManualChangePrice")

        ' The copied IsManualDiscount value is replaced here, so refund lines always carry "Y".
        drItem("IsManualDiscount") = "Y"
        drItem("IsRefund") = "Y"
        ' A zero original quantity gives zero discount and avoids dividing by zero. Otherwise the
        ' discount is prorated: Discount 6 on UomQty 3 with RefundQty 2 gives 6 / 3 × 2 = 4.00,
        ' kept positive.
        If drAcCSD("UomQty") = "0" Then
            drItem("Discount") = 0
            drItem("DiscountUser") = 0
        Else
            drItem("Discount") = FuncLib.stRound((CDec(drAcCSD("Discount")) / CDec(drAcCSD("UomQty"))) * CDec(drAcCSD("RefundQty")), 2)
            drItem("DiscountUser") = FuncLib.stRound((CDec(drAcCSD("Discount")) / CDec(drAcCSD("UomQty"))) * CDec(drAcCSD("RefundQty")), 2)
        End If
        drItem("CreateBy") = frmLogin.sCashier
        drItem("EditBy") = frmLogin.sCashier
        drItem("CreateDate") = DateTime.Now
        drItem("EditDate") = DateTime.Now

        drItem("StockGroup") = drAcCSD("StockGroup")
        drItem("StkPoints") = drAcCSD("StkPoints")
        drItem("StkGroupPoints") = drAcCSD("StkGroupPoints")
        drItem("StkGroupPointAmount") = drAcCSD("StkGroupPointAmount")
        drItem("DiscountPromo") = drAcCSD("DiscountPromo")
        drItem("PicturePath") = drAcCSD("PicturePath")
        drItem("OrderTerminal") = drAcCSD("OrderTerminal")
        drItem("Printer") = drAcCSD("Printer")
        drItem("Type") = drAcCSD("Type")
        drItem("IsWeight") = drAcCSD("IsWeight")
        drItem("SMCode") = drAcCSD("SMCode")
        drItem("PromoPrice") = drAcCSD("Promoprice")
        drItem("StockIsSerialNumber") = drAcCSD("StockIsSerialNumber")

        ' The GST component amount is negated, rounded to 2 places.
        drItem("GSTComAmt") = -stRound(drAcCSD("GSTComAmt"), 2)
        drItem("sIsGSTCom") = drAcCSD("sIsGSTCom").ToString
        ' A null or empty GST amount becomes 0; any other value is negated.
        If String.IsNullOrEmpty(drAcCSD("fGSTAmt").ToString) Then
            drItem("fGSTAmt") = 0
        Else
            drItem("fGSTAmt") = drAcCSD("fGSTAmt") * -1
        End If
        drItem("AcGSTTaxCode") = drAcCSD("AcGSTTaxCode").ToString
        drItem("fGSTRate") = drAcCSD("fGSTRate").ToString

        ' With GST enabled and effective, a header not registered for GST forces the line to tax
        ' code "OS" with zero rate and amount.
        If GstMalaysia.Instance.GSTEnableAndEffective Then
            If drAcCSM("isGstReg") = "N" Then
                drItem("fGSTAmt") = 0
                drItem("AcGSTTaxCode") = "OS"
                drItem("fGSTRate") = 0
            End If
        End If

        drItem("PriceWGST") = drAcCSD("PriceWGST").ToString
        drItem("PriceWOGST") = drAcCSD("PriceWOGST").ToString
        drItem("DiscountWGST") = drAcCSD("DiscountWGST").ToString
        drItem("DiscountWOGST") = drAcCSD("DiscountWOGST").ToString
        drItem("PriceInput") = drAcCSD("PriceInput").ToString

        ' ItemAmount is the negated refunded quantity times the price without GST: 2 × 10.50 =
        ' 21.00 gives -21.00.
        drItem("ItemAmount") = -FuncLib.stRound((CDec(drAcCSD("RefundQty")) * CDec(drItem("Pricewogst"))), 2)

        If drAcCSD("UomQty") = "0" Then
            drItem("ItemTotal") = 0
            drItem("ItemTotalWGST") = 0
        Else
            ' The total adds the prorated positive discount to the negated amount: price 10.50,
            ' RefundQty 2, Discount 6 on UomQty 3 gives -21.00 + 4.00 = -17.00. The with-GST total
            ' uses DiscountWGST the same way.
            drItem("ItemTotal") = -FuncLib.stRound((CDec(drAcCSD("RefundQty")) * CDec(drItem("Pricewogst"))), 2) _
                                  + FuncLib.stRound(CDbl(drAcCSD("Discount")) / CDbl(drAcCSD("UomQty")) * CDbl(drAcCSD("RefundQty")), 2)

            drItem("ItemTotalWGST") = -FuncLib.stRound((CDec(drAcCSD("RefundQty")) * CDec(drItem("PriceWGst"))), 2) _
                                      + FuncLib.stRound(CDbl(drAcCSD("DiscountWGst")) / CDbl(drAcCSD("UomQty")) * CDbl(drAcCSD("RefundQty")), 2)
        End If

        drItem("ModifierGroup") = drAcCSD("ModifierGroup")
        drItem("ItemDiscValue") = drAcCSD("ItemDiscValue")
        drItem("ItemBonusPointMultiplier") = drAcCSD("ItemBonusPointMultiplier")
        drItem("ItemBasePoint") = drAcCSD("ItemBasePoint")
        ' Bonus points are recomputed from base points times the multiplier, rounded to 2 places.
        drItem("ItemBonusPoint") = FuncLib.stRound(CDec(drItem("ItemBasePoint")) * CDec(drItem("ItemBonusPointMultiplier")), 2)
        drItem("StockPriceGlobal") = drAcCSD("StockPriceGlobal")
        ' Uses the already negated UomQty, so this total comes out negative.
        drItem("StockPriceGlobalTotal") = FuncLib.stRound(drAcCSD("StockPriceGlobal") * drItem("UomQty"), 2)
        drItem("PosCost") = drAcCSD("PosCost")
        drItem("IsPriceExclusive") = drAcCSD("IsPriceExclusive")
        drItem("POSPrice") = drAcCSD("POSPrice")
        drItem("AcINCardPointExemptID") = drAcCSD("AcINCardPointExemptID")

        '----- Copy values from dataRows
        POSPromotionManager.PromotionDefaultValue(drItem)
        '----- Copy values from dataRows

        If frmMain.bRefundFromDM Then
            ' For refunds from DM, an update statement is collected in sbCmd_DM. It adds this
            ' line's UomQty, which is negative, to RefundQty of the original line matched by the
            ' label's document number and item number.
            sbCmd_DM.AppendLine("Update AcCSD Set RefundQty=RefundQty+" & drItem("UomQty").ToString & " Where DocumentNo=" & stQuotedStr(lblCSNo.Text) & " And ItemNo=" & drItem("ItemNo").ToString)
        End If
        frmMain.FNBDataSet.AcCSD.Rows.Add(drItem)

        '--UPDATE GST INFO
        If SSTMalaysia.Instance.SSTEnableAndEffective Then
            ' The tax fields are updated after the row is in the table. SST takes precedence over
            ' GST when it is enabled and effective.
            SSTMalaysia.UpdateGSTAcCSD(drItem)
        Else
            GstMalaysia.UpdateGSTAcCSD(drItem)
        End If
        '--REFUND : REMARK AND SERIAL
        If dtRemark.Rows.Count > 0 Then
            ' Remarks are matched by the original ItemNo and copied under the new document number.
            For Each drRemark As DataRow In dtRemark.Select("ItemNo='" & drAcCSD("ItemNo").ToString & "'")
                Dim drCSDStockRemark As DataRow = frmMain.FNBDataSet.AcCSDStockRemark.NewRow
                drCSDStockRemark("DocumentNo") = drItem("DocumentNo")
                drCSDStockRemark("ItemNo") = drAcCSD("ItemNo")
                drCSDStockRemark("AcStockRemarkTemplateDID") = drRemark("AcStockRemarkTemplateDID")
                drCSDStockRemark("AcStockRemarkTemplateMID") = drRemark("AcStockRemarkTemplateMID")
                drCSDStockRemark("ParamValue") = drRemark("ParamValue")
                frmMain.FNBDataSet.AcCSDStockRemark.Rows.Add(drCSDStockRemark)
            Next
        End If
        If dtSerial.Rows.Count > 0 Then
            ' One filter on the original document number and item number selects rows from both
            ' dtSerialMatch and dtSerial.
            Dim sSqlMatch As New SmartPOSCommand("DocumentNo=@DocumentNo#s And ItemNo=@ItemNo#s")
            sSqlMatch.SetParameter("DocumentNo", drAcCSD("DocumentNo").ToString, True)
            sSqlMatch.SetParameter("ItemNo", drItem("ItemNo"), True)
            Dim drMatch As DataRow() = dtSerialMatch.Select(sSqlMatch.GenerateScript(sSqlMatch.SQL))

            ' All serial rows created for this line share one timestamp.
            Dim dtDateTime = Now

            ' When the full original quantity is refunded and no serials were picked in
            ' dtSerialMatch, every serial of the original line is copied. Otherwise only the
            ' picked serials are copied, skipping deleted ones. Each copy has ItemQuantity -1.
            If CDec(drAcCSD("RefundQty")) = CDec(drAcCSD("UomQty")) And CDec(drMatch.Length) = 0 Then
                For Each drSerial As DataRow In dtSerial.Select(sSqlMatch.GenerateScript(sSqlMatch.SQL))
                    Dim drAcCSDSerial As DataRow = frmMain.FNBDataSet.AcCSDSerial.NewRow

                    drAcCSDSerial("SerialID") = Guid.NewGuid().ToString
                    drAcCSDSerial("DocumentNo") = drItem("DocumentNo").ToString
                    drAcCSDSerial("ItemNo") = drItem("ItemNo")
                    drAcCSDSerial("ItemDisplaySeq") = 0
                    drAcCSDSerial("AcStockID") = drItem("StockId")
                    drAcCSDSerial("AcStockUOMID") = drItem("Uom")
                    drAcCSDSerial("StockSerialNumber") = drSerial("StockSerialNumber")
                    drAcCSDSerial("ItemQuantity") = -1
                    drAcCSDSerial("CreateBy") = DefaultSetting.sCashier
                    drAcCSDSerial("CreateDate") = dtDateTime
                    drAcCSDSerial("EditBy") = DefaultSetting.sCashier
                    drAcCSDSerial("EditDate") = dtDateTime
                    drAcCSDSerial("Stamp") = 0

                    frmMain.FNBDataSet.AcCSDSerial.Rows.Add(drAcCSDSerial)
                Next
            Else
                For Each drMatchSerial As DataRow In drMatch
                    If drMatchSerial.RowState <> DataRowState.Deleted Then
                        Dim drAcCSDSerial As DataRow = frmMain.FNBDataSet.AcCSDSerial.NewRow

                        drAcCSDSerial("SerialID") = Guid.NewGuid().ToString
                        drAcCSDSerial("DocumentNo") = drItem("DocumentNo").ToString
                        drAcCSDSerial("ItemNo") = drItem("ItemNo")
                        drAcCSDSerial("ItemDisplaySeq") = 0
                        drAcCSDSerial("AcStockID") = drItem("StockId")
                        drAcCSDSerial("AcStockUOMID") = drItem("Uom")
                        drAcCSDSerial("StockSerialNumber") = drMatchSerial("StockSerialNumber")
                        drAcCSDSerial("ItemQuantity") = -1
                        drAcCSDSerial("CreateBy") = DefaultSetting.sCashier
                        drAcCSDSerial("CreateDate") = dtDateTime
                        drAcCSDSerial("EditBy") = DefaultSetting.sCashier
                        drAcCSDSerial("EditDate") = dtDateTime
                        drAcCSDSerial("Stamp") = 0

                        frmMain.FNBDataSet.AcCSDSerial.Rows.Add(drAcCSDSerial)
                    End If
                Next
            End If
        End If
        If dtAcCSDPromotionType.Rows.Count > 0 Then

            ' Promotion rows for the same ItemNo are copied field by field from the source row,
            ' DocumentNo included, with a new GUID id.
            For Each drPromotionType As DataRow In dtAcCSDPromotionType.Select("ItemNo='" & drAcCSD("ItemNo").ToString & "'")

                Dim drAcCSDPromotionType As DataRow = frmMain.FNBDataSet.AcCSDPromotionType.NewRow

                drAcCSDPromotionType("AcCSDPromotionTypeID") = Guid.NewGuid().ToString
                drAcCSDPromotionType("DocumentNo") = drPromotionType("DocumentNo")
                drAcCSDPromotionType("ItemNo") = drPromotionType("ItemNo")
                drAcCSDPromotionType("AcPromotionSettingID") = drPromotionType("AcPromotionSettingID")
                drAcCSDPromotionType("PromotionPlanID") = drPromotionType("PromotionPlanID")
                drAcCSDPromotionType("PromotionSchID") = drPromotionType("PromotionSchID")
                drAcCSDPromotionType("PromotionBatchID") = drPromotionType("PromotionBatchID")
                If drAcCSD("UomQty") = "0" Then
                    drAcCSDPromotionType("DiscountValue") = 0
                Else
                    ' The discount is prorated like the line discount: 9 on UomQty 3 with
                    ' RefundQty 1 gives 3.00.
                    drAcCSDPromotionType("DiscountValue") = FuncLib.stRound((CDec(drPromotionType("DiscountValue")) / CDec(drAcCSD("UomQty"))) * CDec(drAcCSD("RefundQty")), 2)
                End If
                drAcCSDPromotionType("AcStockIDVoucher") = drPromotionType("AcStockIDVoucher")
                drAcCSDPromotionType("AcStockUOMIDVoucher") = drPromotionType("AcStockUOMIDVoucher")
                drAcCSDPromotionType("VoucherValue") = drPromotionType("VoucherValue")
                ' Only the "Z007" setting marks the voucher as redeemed at sales; other settings
                ' leave the field unset.
                If drPromotionType("AcPromotionSettingID").ToString = "Z007" Then
                    drAcCSDPromotionType("VoucherRedeemAtSales") = "Y"
                End If
                frmMain.FNBDataSet.AcCSDPromotionType.Rows.Add(drAcCSDPromotionType)

            Next


        End If
    End Sub
    ''' <summary>
    ''' Cancelling discards the pending sale through frmMain before closing the form.
    ''' </summary>
    Private Sub btnCancel_Click(sender As System.Object, e As System.EventArgs) Handles btnCancel.Click
        frmMain.UndoNewSales()
        Me.Close()
    End Sub

    ''' <summary>
    ''' This handler and btnUp_Click have no Handles clause, so they run only if wired up elsewhere.
    ''' Each moves the detail binding source one row.
    ''' </summary>
    Private Sub btnDown_Click(sender As System.Object, e As System.EventArgs)
        Me.BSAcCSD.MoveNext()
    End Sub

    Private Sub btnUp_Click(sender As System.Object, e As System.EventArgs)
        Me.BSAcCSD.MovePrevious()
    End Sub

    ''' <summary>
    ''' Walks every BSAcCSD row from the first by moving Current, so the binding source ends on the
    ''' last row. A row counts if its refund quantity is non-empty and nonzero and the grid's
    ''' current cell is not AliceBlue.
    ''' </summary>
    Private Sub btnSave_Click(sender As System.Object, e As System.EventArgs) Handles btnSave.Click
        Dim drAcCSD As DataRow
        Dim bSave As Boolean = False
        Me.BSAcCSD.MoveFirst()
        For i As Integer = 0 To Me.BSAcCSD.Count - 1
            drAcCSD = CType(Me.BSAcCSD.Current, DataRowView).Row
            If drAcCSD("RefundQty").ToString <> "" AndAlso CDec(drAcCSD("RefundQty")) <> 0 AndAlso dgDetail.CurrentCell.Style.BackColor <> Color.AliceBlue Then
                bSave = True
            End If
            Me.BSAcCSD.MoveNext()
        Next
        If bSave = False Then

            ' With no qualifying row, a message is shown and nothing is saved.
            Call FuncLib.ShowWaitDialog("No Items Selected for Refund! ", True, "")
            Exit Sub
        End If

        Dim sMsg As String
        ' The prompt is chosen in priority order: the online-order in-card top-up flag first, then
        ' exchange, then a plain refund.
        If frmMain.bIsOnlineOrderDocument_RefundByItemAsInCardPrepaidTopUp Then
            sMsg = "Are You Sure to Save the Refund By Item Bill as INCard Prepaid Top Up?"
        ElseIf bIsExchange Then
            sMsg = "Are You Sure to Process the Item/s Exchange?"
        Else
            sMsg = "Are You Sure to Save the Refund Bill?"
        End If
        ' SaveRecord runs only when the user answers Yes.
        If ShowConfirmDialog(sMsg) = Windows.Forms.DialogResult.Yes Then SaveRecord()
    End Sub


End Class
