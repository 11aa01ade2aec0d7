' Duplicates one line of an existing receipt into the sale being built in frmMain's data set.
' GenItem reads the current rows of BSAcCSD (receipt line) and BSAcCSM (receipt header). It
' refuses INCard prepaid top-up items by undoing the new sale; otherwise it copies the line into a
' new AcCSD row under the document number from GetLastDocNo. It then recomputes points, applies
' SST or GST to the added row, and copies the line's stock remarks from dtRemark and its serial
' numbers from dtSerial or dtSerialMatch. Both binding sources must be positioned on the receipt
' and line to copy before each call.
Imports System.Data.SqlClient
Imports TouchFNB.SmartPOSDBDLL


Partial Public Class frmReprintReceipt
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' iRecno becomes the new row's RecNo only when the source line has an empty ModifierGroup;
    ''' modifier lines keep the column's default RecNo.
    ''' </summary>
    Private Sub GenItem(ByVal iRecno As Integer)
        Dim drCSD As DataRow = CType(BSAcCSD.Current, DataRowView).Row
        Dim drCSM As DataRow = CType(BSAcCSM.Current, DataRowView).Row
        Dim drNew As DataRow = frmMain.FNBDataSet.AcCSD.NewRow
        drNew.BeginEdit()
        ' Every row this method creates (line, remarks, serials) is tagged with the number
        ' GetLastDocNo returns for this terminal and the ARCSH type, tying them to the new sale
        ' rather than the source receipt.
        drNew("DocumentNo") = GetLastDocNo(sTerminal, "ARCSH")
        drNew("ItemNo") = drCSD("ItemNo")
        drNew("PositionNO") = drCSD("PositionNo")
        If drCSD("ModifierGroup").ToString = "" Then drNew("RecNo") = iRecno
        'Check for INCARD Renewal
        Dim scCardInfo As New SmartPOSCommand("Select top 1 * from AcIncardPrepaidStockAs where AcStockID = @AcStockID#s and AcStockUOMID = @AcStockUOMID#s")
        ' Prepaid top-up stock is matched on both stock code and UOM, so the same stock sold in
        ' another UOM is not blocked.
        scCardInfo.SetParameter("AcStockID", drCSD("StockId").ToString, True)
        scCardInfo.SetParameter("AcStockUOMID", drCSD("Uom").ToString, True)
        Dim dtCardInfo As DataTable = scCardInfo.ExecuteDataTable()
        If dtCardInfo.Rows.Count > 0 Then
            ShowWaitDialog("This is a INCard Top Up Item, You cannot Duplicate this Bill", True, "")
            ' The new sale is undone before leaving, and drNew has not yet been added to AcCSD, so
            ' no part of this item remains in the data set.
            frmMain.UndoNewSales()
            Exit Sub
        End If
        ' A match here marks an INCard renewal item and its PosPrice is kept on frmMain; a miss
        ' resets the flag to False and the price to 0, so values from a previously duplicated item
        ' never carry over.
        scCardInfo = New SmartPOSCommand("Select top 1 * from AcINCardStockAs a left join AcStkAll b on a.AcStockID = b.Code where AcStockID = @AcStockID#s and AcStockUOMID = @AcStockUOMID#s and Uom = @AcStockUOMID#s")
        scCardInfo.SetParameter("AcStockID", drCSD("StockId").ToString, True)
        scCardInfo.SetParameter("AcStockUOMID", drCSD("Uom").ToString, True)
        dtCardInfo = scCardInfo.ExecuteDataTable()
        If dtCardInfo.Rows.Count > 0 Then
            frmMain.bIsSmartInCardRenew = True
            frmMain.dSmartInCardItemPrice = CDec(dtCardInfo.Rows(0)("PosPrice"))
        Else
            frmMain.bIsSmartInCardRenew = False
            frmMain.dSmartInCardItemPrice = 0
        End If

        ' Promotion defaults are applied first, so any promotion column that is also copied below
        ' ends up with the source line's value.
        POSPromotionManager.PromotionDefaultValue(drNew)
        drNew("StockId") = drCSD("StockId")
        drNew("BarCode") = drCSD("BarCode")
        drNew("Notes") = drCSD("Notes")
        drNew("Cost") = drCSD("Cost")
        drNew("Uom") = drCSD("Uom")
        drNew("Price") = drCSD("Price")
        drNew("UomQty") = CDec(drCSD("UomQty"))
        drNew("TaxPerc") = drCSD("TaxPerc")
        drNew("Discount") = drCSD("Discount")
        ' DiscountUser is taken from the source Discount column, not from a DiscountUser column.
        drNew("DiscountUser") = drCSD("Discount")
        drNew("CreateBy") = frmLogin.sCashier
        drNew("EditBy") = frmLogin.sCashier
        drNew("CreateDate") = Date.Now
        drNew("EditDate") = Date.Now

        drNew("StockGroup") = drCSD("StockGroup")
        drNew("StkPoints") = drCSD("StkPoints")
        drNew("StkGroupPoints") = drCSD("StkGroupPoints")
        drNew("StkGroupPointAmount") = drCSD("StkGroupPointAmount")
        drNew("DiscountPromo") = drCSD("DiscountPromo")

        drNew("PicturePath") = drCSD("PicturePath")
        drNew("OrderTerminal") = drCSD("OrderTerminal")
        drNew("Printer") = drCSD("Printer")
        drNew("Type") = drCSD("Type")
        drNew("IsWeight") = drCSD("IsWeight")
        drNew("SMCode") = drCSD("SMCode")
        drNew("PromoPrice") = drCSD("Promoprice")


        drNew("StockIsSerialNumber") = drCSD("StockIsSerialNumber")
        drNew("GSTComAmt") = FuncLib.stRound(CDec(drCSD("GSTComAmt")), 2)
        drNew("sIsGSTCom") = drCSD("sIsGSTCom").ToString
        drNew("fGSTAmt") = drCSD("fGSTAmt")
        drNew("AcGSTTaxCode") = drCSD("AcGSTTaxCode").ToString
        drNew("fGSTRate") = drCSD("fGSTRate").ToString

        If GstMalaysia.Instance.GSTEnableAndEffective = True Then
            ' For a header that is not GST registered while GST is enabled and effective, the tax
            ' values copied just above are overwritten with a zero amount, zero rate and code OS.
            If drCSM("isGstReg") = "N" Then
                drNew("fGSTAmt") = 0
                drNew("AcGSTTaxCode") = "OS"
                drNew("fGSTRate") = 0
            End If
        End If

        drNew("PriceWGST") = drCSD("PriceWGST").ToString
        drNew("PriceWOGST") = drCSD("PriceWOGST").ToString
        drNew("DiscountWGST") = drCSD("DiscountWGST").ToString
        drNew("DiscountWOGST") = drCSD("DiscountWOGST").ToString
        drNew("PriceInput") = drCSD("PriceInput").ToString
        drNew("ItemPriceDefault") = drCSD("ItemPriceDefault").ToString
        drNew("IsManualDiscount") = drCSD("IsManualDiscount").ToString
        drNew("IsManualChangePrice") = drCSD("IsManualChangePrice").ToString

        drNew("ItemAmount") = drCSD("ItemAmount").ToString
        drNew("ItemTotal") = drCSD("ItemTotal").ToString
        drNew("ItemTotalWGST") = drCSD("ItemTotalWGST").ToString

        drNew("ModifierGroup") = drCSD("ModifierGroup")
        drNew("ItemDiscValue") = drCSD("ItemDiscValue")

        Dim dt As DataTable = OpenSql("Exec dbo.pfGetItemBonusPoint " & stSqlDateTime(sBusinessCutOffDate.Date) & "," & stQuotedStr(CStr(drCSD("StockId"))) & "," & stQuotedStr(CStr(drCSD("Uom"))))
        drNew("ItemBonusPointMultiplier") = drCSD("ItemBonusPointMultiplier")
        ' Base points are ItemTotal times Points over PointAmount from the header, rounded to 2
        ' places; for example a total of 25 with 1 point per 10 gives 2.5. The header's
        ' PointAmount must be non-zero, since Decimal division by zero throws.
        drNew("ItemBasePoint") = stRound(CDec(drNew("ItemTotal")) * CDec(drCSM("Points")) / CDec(drCSM("PointAmount")), 2)
        ' The bonus is the base scaled by the copied multiplier, so 2.5 base points with a
        ' multiplier of 2 gives 5.
        drNew("ItemBonusPoint") = stRound(CDec(drNew("ItemBasePoint")) * CDec(drNew("ItemBonusPointMultiplier")), 2)

        drNew("StockPriceGlobal") = drCSD("StockPriceGlobal")
        ' The global price total is recomputed from the copied quantity, for example 3.50 × 2 =
        ' 7.00.
        drNew("StockPriceGlobalTotal") = stRound(CDec(drCSD("StockPriceGlobal") * drNew("UomQty")), 2)

        drNew("PosCost") = drCSD("PosCost")
        drNew("IsPriceExclusive") = drCSD("IsPriceExclusive")
        drNew("POSPrice") = drCSD("POSPrice")

        frmMain.FNBDataSet.AcCSD.Rows.Add(drNew)
        ' The row is added to AcCSD before the tax update runs on it, and SST takes precedence
        ' whenever it is enabled and effective, with GST as the fallback.
        If SSTMalaysia.Instance.SSTEnableAndEffective = True Then
            SSTMalaysia.UpdateGSTAcCSD(drNew)
        Else
            GstMalaysia.UpdateGSTAcCSD(drNew)
        End If

        If dtRemark.Rows.Count > 0 Then
            ' Remarks are matched on the source ItemNo and keep that ItemNo, which equals the new
            ' line's ItemNo, so they stay attached to the duplicated line.
            For Each drSMC As DataRow In dtRemark.Select("ItemNo='" + drCSD("ItemNo").ToString + "'")
                Dim drNewSMC As DataRow = frmMain.FNBDataSet.AcCSDStockRemark.NewRow
                drNewSMC("DocumentNo") = GetLastDocNo(sTerminal, "ARCSH")
                drNewSMC("ItemNo") = drCSD("ItemNo")
                drNewSMC("AcStockRemarkTemplateDID") = drSMC("AcStockRemarkTemplateDID")
                drNewSMC("AcStockRemarkTemplateMID") = drSMC("AcStockRemarkTemplateMID")
                drNewSMC("ParamValue") = drSMC("ParamValue")
                frmMain.FNBDataSet.AcCSDStockRemark.Rows.Add(drNewSMC)
            Next
        End If

        If dtSerial.Rows.Count > 0 Then
            ' The command only builds a DataTable filter text: it selects serials of the source
            ' receipt's DocumentNo and this ItemNo once GenerateScript fills in the parameters.
            Dim scSerial As New SmartPOSCommand("DocumentNo=@DocumentNo#s And ItemNo=@ItemNo#s")
            scSerial.SetParameter("DocumentNo", drCSD("DocumentNo").ToString, True)
            scSerial.SetParameter("ItemNo", drNew("ItemNo"))
            Dim drMatch() As DataRow = dtSerialMatch.Select(scSerial.GenerateScript(scSerial.SQL))
            ' One timestamp is shared by all serial rows created for this line.
            Dim dtServerTime As Date = Now()
            ' When the whole quantity of the line was refunded and dtSerialMatch holds nothing for
            ' it, the serials come from dtSerial; otherwise only the matched rows are copied.
            If CDec(drCSD("RefundQty")) = CDec(drCSD("UomQty")) And drMatch.Length = 0 Then
                Dim drSerial() As DataRow = dtSerial.Select(scSerial.GenerateScript(scSerial.SQL))
                For Each drNewSerial As DataRow In drSerial
                    Dim drCSDSerial As DataRow = frmMain.FNBDataSet.AcCSDSerial.NewRow
                    drCSDSerial("SerialID") = Guid.NewGuid.ToString
                    drCSDSerial("DocumentNo") = GetLastDocNo(sTerminal, "ARCSH")
                    drCSDSerial("ItemNo") = drNew("ItemNo")
                    drCSDSerial("ItemDisplaySeq") = 0
                    drCSDSerial("AcStockID") = drNew("StockId")
                    drCSDSerial("AcStockUOMID") = drNew("Uom")
                    drCSDSerial("StockSerialNumber") = drNewSerial("StockSerialNumber")
                    ' Each serial row records a quantity of -1.
                    drCSDSerial("ItemQuantity") = -1
                    drCSDSerial("CreateBy") = sCashier
                    drCSDSerial("CreateDate") = dtServerTime
                    drCSDSerial("EditBy") = sCashier
                    drCSDSerial("EditDate") = dtServerTime
                    drCSDSerial("Stamp") = 0
                    frmMain.FNBDataSet.AcCSDSerial.Rows.Add(drCSDSerial)
                Next
            Else
                For Each drNewSerial As DataRow In drMatch
                    ' Matched rows already marked deleted are skipped, so serials removed from the
                    ' match table are not carried into the new sale.
                    If drNewSerial.RowState <> DataRowState.Deleted Then
                        Dim drCSDSerial As DataRow = frmMain.FNBDataSet.AcCSDSerial.NewRow
                        drCSDSerial("SerialID") = Guid.NewGuid.ToString
                        drCSDSerial("DocumentNo") = GetLastDocNo(sTerminal, "ARCSH")
                        drCSDSerial("ItemNo") = drNew("ItemNo")
                        drCSDSerial("ItemDisplaySeq") = 0
                        drCSDSerial("AcStockID") = drNew("StockId")
                        drCSDSerial("AcStockUOMID") = drNew("Uom")
                        drCSDSerial("StockSerialNumber") = drNewSerial("StockSerialNumber")
                        drCSDSerial("ItemQuantity") = -1
                        drCSDSerial("CreateBy") = sCashier
                        drCSDSerial("CreateDate") = dtServerTime
                        drCSDSerial("EditBy") = sCashier
                        drCSDSerial("EditDate") = dtServerTime
                        drCSDSerial("Stamp") = 0
                        frmMain.FNBDataSet.AcCSDSerial.Rows.Add(drCSDSerial)
                    End If
                Next
            End If
        End If
    End Sub


End Class
