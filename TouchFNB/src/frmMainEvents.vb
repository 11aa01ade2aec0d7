' Turns one scanned barcode into a new detail line of the current sale. SetItem first applies
' out-of-stock and order-state checks to the barcode. It then tries the main barcode, then
' alternate barcodes, then the weighing input barcode, and falls back to a text search when none
' matches. A found item is classed as a Mifare top-up, InCard prepaid top-up or InCard item. It is
' checked against tax-code, alert-level and zero-price rules before an AcCSD row is built with its
' price, tax and quantity. The row is added before the price, quantity, serial and remark dialogs,
' and bonus points, promotions, printing, modifier chaining and top-up payment follow in that
' order, with header data read from BSAccsm and many values passed through form-level fields.
Imports System.Drawing.Printing
Imports SmartAccLibrary

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Adds the item behind sBarCode to the sale, using dQuantity as the starting quantity. A
    ''' positive dUomQtyAutoGen replaces it, and so do the weighing rules when the item was weighed.
    ''' Exits inside the Try block still run the Finally cleanup. An exception inside Try is logged,
    ''' and the whole new sale is undone through UndoNewSales rather than just this line.
    ''' </summary>
    Public Sub SetItem(sBarCode As String, Optional ByVal dQuantity As Decimal = 1)
        ' Both fields are cleared on every scan so a modifier group from the previous item cannot
        ' carry over. sStkModItem is set again further down only when the new item has a
        ' NextModifierGroup.
        sStkModItem = ""
        bModQtyFollowMainQty = False
        ' The out-of-stock list is the AcOutOfStock table keyed by barcode. With
        ' sIsAllowOutOfStockOrder = "N" a listed item is refused outright. With any other setting
        ' a listed item needs the user's confirmation. An unlisted item passes both branches.
        If DefaultSetting.sIsAllowOutOfStockOrder = "N" And stIsCodeValid("AcOutOfStock", "BarCode", sBarCode) = True Then
            'Purpose : if item is Out of Stock disallow the user to add into the Cart
            ShowWaitDialog(sBarCode & " Is Out of Stock.", True, "")
            Exit Sub
        ElseIf stIsCodeValid("AcOutOfStock", "BarCode", sBarCode) = True Then
            'Purpose : if item is Out of Stock allow and show a Confirmation Prompt to the user to add into the Cart
            If ShowConfirmDialog(sBarCode & " Is Out of Stock, Do You Want Add to the Order?") = Windows.Forms.DialogResult.No Then
                Exit Sub
            End If
        End If

        ' Coupon and payment-link guards apply only to cashier scans, not to bIsLalamoveSetItem
        ' scans.
        If Not bIsLalamoveSetItem Then
            If IsCouponApplied() Then
                Exit Sub
            End If
            If IsPaymentLinkOrLalamoveAttached() Then
                Exit Sub
            End If
        End If

        ' These three flags start False and are set only when a lookup below finds the item. They
        ' drive the empty-order checks, the package-upgrade step and which payment flow is started
        ' after the line is added.
        Dim IsMifareTopupItem As Boolean
        Dim isIncardPrepaidTopupItem As Boolean
        Dim isIncardItem As Boolean
        ' drow is the sale header row bound to BSAccsm. The rest of the method reads its
        ' DocumentNo, InCardNo, IsStaffPurchase, MAPPercent and RefHoldSales, and writes its dates
        ' on the first item of a sale.
        Dim drow As DataRow = CType(BSAccsm.Current, DataRowView).Row
        Try


            ' ScanNewItemNo holds the highest item number already on the sale, or 0 for the first
            ' item. The new line, its position and its remark rows all use ScanNewItemNo + 1.
            Dim ScanNewItemNo As Integer
            Dim SQL As String

            ' The renew query and the normal query differ only in the final NOT EXISTS clause.
            ' Outside InCard renew, stock listed in AcInCardStockAs is excluded, so InCard items
            ' are found by main barcode only while bIsSmartInCardRenew is set.
            If bIsSmartInCardRenew Then
                ' Each lookup returns the same columns for one active item. The tax code and rate
                ' come first from AcTaxEffectiveAs rows effective on the business cut-off date,
                ' falling back to the item's own code and the AcGstTax rate. The price book join
                ' is limited to sStockPriceBookMID, so PriceBookPrice is null when that book has
                ' no entry for the item and UOM. The per-price GST-inclusive flags default to
                ' sIsGSTCom. Joins such as the remark template can return several rows, but only
                ' Rows(0) is used afterwards.
                SQL = "Select a.Code,a.Barcode,a.Description,a.Description1,a.IsBaseUom,a.Cost,a.Uom,a.MinimumPrice, " & _
                    "a.Price2,a.Price3,a.Price4,a.Price5,a.PosPrice,a.PromoPrice,a.PriceGlobal,a.PromoStaTime,a.PromoEndTime, " & _
                    "a.POSIsFreeOne,a.FreeStaDate,a.FreeEndDate,a.DiscQty,a.Discount,a.DiscQtyIsValue,a.Pwp,a.PwpDate, " & _
                    "a.PosPwpAmount,a.PosPwpPrice,a.PwpEndDate,a.MixId,a.MixStaDate,a.MixEndDate,a.MixNoOfItem,a.MixDiscount,a.Grp,a.chPriceExc, " & _
                    "IsNull(a.StockIsOpenQuantity, 'N') AS StockIsOpenQuantity,a.StockIsSerialNumber, " &
                    "a.PosPoints,a.Tax, b.Points as GrpPoints,b.PointAmount as GrpPointAmount,a.PicturePath," &
                    "c.Printer1,IsNull(g.FirstModifierGroup,'') As NextModifierGroup, IsNull(a.IsStkGiveFreeDiffItem,'') As IsStkGiveFreeDiffItem, " & _
                    "IsNull(a.IsFreeDiffItem,'N') As IsFreeDiffItem , a.RangeDiscStaDate,a.RangeDiscEndDate, " & _
                    "IsNull(a.IsRangeDisc, 'N') As IsRangeDisc, IsNull(a.sIsGSTCom,'N') As sIsGSTCom, IsNull(a.StockPrice2IsGSTInclusive,sIsGSTCom) AS StockPrice2IsGSTInclusive, IsNull(a.StockPrice3IsGSTInclusive,sIsGSTCom) AS StockPrice3IsGSTInclusive, IsNull(a.StockPrice4IsGSTInclusive,sIsGSTCom) AS StockPrice4IsGSTInclusive, IsNull(a.StockPrice5IsGSTInclusive,sIsGSTCom) AS StockPrice5IsGSTInclusive," & _
                    "a.FreeDiffItemStaDate, a.FreeDiffItemEndDate, a.GiveFreeDiffItemStaDate, " & _
                    "a.GiveFreeDiffItemEndDate , a.NotAllowDiscount,IsNull(z.AcTaxID,a.AcGstTaxCodeSupply) as AcGSTTaxCodeSupply,IsNull(z.TaxPercent,x.GSTTax) as GSTTax  ,a.AcTaxIDSupplySST, t.AcStockRemarkTemplateMID, t.AcStockRemarkTemplateMDesc,br.Description as BrandDesc, isnull(pbm.IsPriceExclusive,'N') as IsPriceExclusive,pbd.PriceBookPrice,pbd.PriceBookIsTaxInclusive, a.IsGiftWithPurchaseItem,a.PosCost ,a.IsEnablePOSScan , a.IsPoisonCCategoryItem, a.AcStockPoisonCCategoryID , pcc.IsEnableReminderForPOS from AcStkAll a " & _
                    "Left Outer join AcStkAllFirstModGrp g on a.Barcode = g.barcode Left Outer join AcGroup b on b.code = a.Grp Left Outer Join AcCat c on c.code = a.Category " & _
                    "Left Outer join AcBrand br on br.code = a.Brand " & _
                    "Left Join AcStockRemarkTemplateAs r On r.AcStockID = a.Code And r.AcStockUOMID = a.Uom " & _
                    "Left Join AcStockRemarkTemplateM t On t.AcStockRemarkTemplateMID = r.AcStockRemarkTemplateMID " & _
                    "Left Outer Join AcGstTax x on a.AcGSTTaxCodeSupply = x.AcGSTTaxCode " & _
                    "Left Outer Join AcTaxEffectiveAs z on a.AcGSTTaxCodeSupply = z.AcTaxID and z.EffectiveFrom<=" & stSqlDateTime(DefaultSetting.sBusinessCutOffDate) & " and z.EffectiveTo >=" & stSqlDateTime(DefaultSetting.sBusinessCutOffDate) & " " & _
                    "Left Outer Join AcStockPriceBookD pbd on pbd.AcStockID=a.Code and pbd.AcStockUomID=a.Uom and pbd.AcStockPriceBookMID=" & stQuotedStr(sStockPriceBookMID) & " " & _
                    "Left Outer Join AcStockPriceBookM pbm on pbm.AcStockPriceBookMID=pbd.AcStockPriceBookMID " & _
                    "Left Join AcStkPoisonCCategory pcc on a.AcStockPoisonCCategoryID=pcc.AcStockPoisonCCategoryID " & _
                    "where a.Active = 'Y'  and a.barcode = @BarCode "
            Else
                ' Same columns and joins as the renew query; the extra NOT EXISTS keeps InCard
                ' stock out of ordinary scans.
                SQL = "Select a.Code,a.Barcode,a.Description,a.Description1,a.IsBaseUom,a.Cost,a.Uom,a.MinimumPrice, " & _
                    "a.Price2,a.Price3,a.Price4,a.Price5,a.PosPrice,a.PromoPrice,a.PriceGlobal,a.PromoStaTime,a.PromoEndTime, " & _
                    "a.POSIsFreeOne,a.FreeStaDate,a.FreeEndDate,a.DiscQty,a.Discount,a.DiscQtyIsValue,a.Pwp,a.PwpDate, " & _
                    "a.PosPwpAmount,a.PosPwpPrice,a.PwpEndDate,a.MixId,a.MixStaDate,a.MixEndDate,a.MixNoOfItem,a.MixDiscount,a.Grp,a.chPriceExc, " & _
                    "IsNull(a.StockIsOpenQuantity, 'N') AS StockIsOpenQuantity,a.StockIsSerialNumber,a.PosPoints,a.Tax, " & _
                    "b.Points as GrpPoints,b.PointAmount as GrpPointAmount,a.PicturePath,c.Printer1,IsNull(g.FirstModifierGroup,'') As NextModifierGroup, " & _
                    "IsNull(a.IsStkGiveFreeDiffItem,'') As IsStkGiveFreeDiffItem, IsNull(a.IsFreeDiffItem,'N') As IsFreeDiffItem , " & _
                    "a.RangeDiscStaDate,a.RangeDiscEndDate, IsNull(a.IsRangeDisc, 'N') As IsRangeDisc, IsNull(a.sIsGSTCom,'N') As sIsGSTCom, IsNull(a.StockPrice2IsGSTInclusive,sIsGSTCom) AS StockPrice2IsGSTInclusive, IsNull(a.StockPrice3IsGSTInclusive,sIsGSTCom) AS StockPrice3IsGSTInclusive, IsNull(a.StockPrice4IsGSTInclusive,sIsGSTCom) AS StockPrice4IsGSTInclusive, IsNull(a.StockPrice5IsGSTInclusive,sIsGSTCom) AS StockPrice5IsGSTInclusive," & _
                    "a.FreeDiffItemStaDate, a.FreeDiffItemEndDate, a.GiveFreeDiffItemStaDate, " & _
                    "a.GiveFreeDiffItemEndDate , a.NotAllowDiscount,IsNull(z.AcTaxID,a.AcGstTaxCodeSupply) as AcGSTTaxCodeSupply,IsNull(z.TaxPercent,x.GSTTax) as GSTTax ,a.AcTaxIDSupplySST ,t.AcStockRemarkTemplateMID, t.AcStockRemarkTemplateMDesc,br.Description as BrandDesc , isnull(pbm.IsPriceExclusive,'N') as IsPriceExclusive,pbd.PriceBookPrice,pbd.PriceBookIsTaxInclusive, a.IsGiftWithPurchaseItem,a.PosCost ,a.IsEnablePOSScan, a.IsPoisonCCategoryItem, a.AcStockPoisonCCategoryID , pcc.IsEnableReminderForPOS " & _
                    "from AcStkAll a " & _
                    "Left Outer join AcStkAllFirstModGrp g on a.Barcode = g.barcode Left Outer join AcGroup b on b.code = a.Grp Left Outer Join AcCat c on c.code = a.Category " & _
                    "Left Outer join AcBrand br on br.code = a.Brand " & _
                    "Left Join AcStockRemarkTemplateAs r On r.AcStockID = a.Code And r.AcStockUOMID = a.Uom " & _
                    "Left Join AcStockRemarkTemplateM t On t.AcStockRemarkTemplateMID = r.AcStockRemarkTemplateMID " & _
                    "Left Outer Join AcGstTax x on a.AcGSTTaxCodeSupply = x.AcGSTTaxCode " & _
                    "Left Outer Join AcTaxEffectiveAs z on a.AcGSTTaxCodeSupply = z.AcTaxID and z.EffectiveFrom<=" & stSqlDateTime(DefaultSetting.sBusinessCutOffDate) & " and z.EffectiveTo >=" & stSqlDateTime(DefaultSetting.sBusinessCutOffDate) & " " & _
                    "Left Outer Join AcStockPriceBookD pbd on pbd.AcStockID=a.Code and pbd.AcStockUomID=a.Uom and pbd.AcStockPriceBookMID=" & stQuotedStr(sStockPriceBookMID) & " " & _
                    "Left Outer Join AcStockPriceBookM pbm on pbm.AcStockPriceBookMID=pbd.AcStockPriceBookMID " & _
                    "Left Join AcStkPoisonCCategory pcc on a.AcStockPoisonCCategoryID=pcc.AcStockPoisonCCategoryID " & _
                    "where a.Active = 'Y' " & _
                    " and a.barcode = @BarCode " & _
                    "and not exists (select AcStockid from AcInCardStockAs Where AcStockID = a.Code and AcStockUOMID = a.UOM) "
            End If


            ' SqlDataAdapter opens and closes its own connection during Fill. The DataTable takes
            ' its columns from this first Fill and keeps them for the later lookups.
            Dim SDA As New SqlClient.SqlDataAdapter(SQL, frmLogin.ConnectionString)
            SDA.SelectCommand.Parameters.AddWithValue("@BarCode", sBarCode)
            Dim SDataTable As New DataTable
            SDA.Fill(SDataTable)
            SDA.Dispose()

            ' When the main barcode finds nothing, the code is tried against the alternate
            ' barcodes in AcStkMultiBarcode. That query returns d.Barcode as Barcode, so the line
            ' records the barcode actually scanned. Code and Uom still identify the stock item and
            ' unit that the alternate barcode belongs to.
            If SDataTable.Rows.Count = 0 Then

                ' Clear removes rows only, so the second Fill reuses the columns built by the
                ' first.
                SDataTable.Clear()
                SQL = "Select a.Code,d.Barcode,a.Description,a.Description1,a.IsBaseUom,a.Cost,a.Uom,a.MinimumPrice, a.Price2,a.Price3,a.Price4,a.Price5,a.PosPrice,a.PromoPrice,a.PriceGlobal,a.PromoStaTime,a.PromoEndTime, a.POSIsFreeOne,a.FreeStaDate,a.FreeEndDate,a.DiscQty,a.Discount,a.DiscQtyIsValue,a.Pwp,a.PwpDate, a.PosPwpAmount,a.PosPwpPrice,a.PwpEndDate,a.MixId, " & _
                "a.MixStaDate,a.MixEndDate,a.MixNoOfItem,a.MixDiscount,a.Grp,a.chPriceExc, IsNull(a.StockIsOpenQuantity, 'N') AS StockIsOpenQuantity ,a.PosPoints,a.Tax, " & _
                "b.Points as GrpPoints,b.PointAmount as GrpPointAmount,a.PicturePath,c.Printer1,IsNull(g.FirstModifierGroup,'') As NextModifierGroup, " & _
                "IsNull(a.IsStkGiveFreeDiffItem,'N') As IsStkGiveFreeDiffItem, IsNull(a.IsFreeDiffItem,'N') As IsFreeDiffItem, " & _
                "a.RangeDiscStaDate,a.RangeDiscEndDate,IsNull(a.IsRangeDisc,'N') As IsRangeDisc, IsNull(a.sIsGSTCom,'N') As sIsGSTCom, IsNull(a.StockPrice2IsGSTInclusive,sIsGSTCom) AS StockPrice2IsGSTInclusive, IsNull(a.StockPrice3IsGSTInclusive,sIsGSTCom) AS StockPrice3IsGSTInclusive, IsNull(a.StockPrice4IsGSTInclusive,sIsGSTCom) AS StockPrice4IsGSTInclusive, IsNull(a.StockPrice5IsGSTInclusive,sIsGSTCom) AS StockPrice5IsGSTInclusive," & _
                "a.FreeDiffItemStaDate, a.FreeDiffItemEndDate, a.GiveFreeDiffItemStaDate, " & _
                "a.GiveFreeDiffItemEndDate, a.NotAllowDiscount,IsNull(z.AcTaxID,a.AcGstTaxCodeSupply) as AcGSTTaxCodeSupply,IsNull(z.TaxPercent,x.GSTTax) as GSTTax ,a.AcTaxIDSupplySST,t.AcStockRemarkTemplateMID, t.AcStockRemarkTemplateMDesc,br.Description as BrandDesc , isnull(pbm.IsPriceExclusive,'N') as IsPriceExclusive,pbd.PriceBookPrice,pbd.PriceBookIsTaxInclusive, a.IsGiftWithPurchaseItem,a.PosCost ,a.IsEnablePOSScan, a.IsPoisonCCategoryItem, a.AcStockPoisonCCategoryID , pcc.IsEnableReminderForPOS " & _
                " from AcStkAll a " & _
                "Left Outer join AcStkAllFirstModGrp g on a.Barcode = g.barcode Left Outer Join AcGroup b On a.Grp = b.Code Left Outer Join AcCat c On c.Code = a.Category " & _
                "Left Outer join AcBrand br on br.code = a.Brand Left Outer Join AcStkMultiBarcode d On a.Code = d.StockID and a.Uom=d.Uom " & _
                "Left Join AcStockRemarkTemplateAs r On r.AcStockID = a.Code And r.AcStockUOMID = a.Uom " & _
                "Left Join AcStockRemarkTemplateM t On t.AcStockRemarkTemplateMID = r.AcStockRemarkTemplateMID " & _
                "Left Outer Join AcGstTax x on a.AcGSTTaxCodeSupply = x.AcGSTTaxCode " & _
                "Left Outer Join AcTaxEffectiveAs z on a.AcGSTTaxCodeSupply = z.AcTaxID and z.EffectiveFrom<=" & stSqlDateTime(DefaultSetting.sBusinessCutOffDate) & " and z.EffectiveTo >=" & stSqlDateTime(DefaultSetting.sBusinessCutOffDate) & " " & _
                "Left Outer Join AcStockPriceBookD pbd on pbd.AcStockID=a.Code and pbd.AcStockUomID=a.Uom and pbd.AcStockPriceBookMID=" & stQuotedStr(sStockPriceBookMID) & " " & _
                "Left Outer Join AcStockPriceBookM pbm on pbm.AcStockPriceBookMID=pbd.AcStockPriceBookMID " & _
                "Left Join AcStkPoisonCCategory pcc on a.AcStockPoisonCCategoryID=pcc.AcStockPoisonCCategoryID " & _
                "where a.Active = 'Y' and d.barcode = @BarCode "

                Dim SDA2 As New SqlClient.SqlDataAdapter(SQL, frmLogin.ConnectionString)
                SDA2.SelectCommand.Parameters.AddWithValue("@BarCode", sBarCode)
                SDA2.Fill(SDataTable)
                SDA2.Dispose()

            End If

            ' isWeightItem is dropped when neither barcode lookup finds the item. As a result, the
            ' weighing-method-2 pricing further down never applies to an item found only through
            ' sWeightInputBarcode.
            If isWeightItem And SDataTable.Rows.Count = 0 Then isWeightItem = False

            ' This looks up sWeightInputBarcode, not sBarCode.
            If SDataTable.Rows.Count = 0 And (DefaultSetting.sIsWeighing = "Y" Or DefaultSetting.sIsWeighingMethod2 = "Y") Then
                SDataTable.Clear()
                SQL = "Select a.Code,a.Barcode,a.Description,a.Description1,a.IsBaseUom,a.Cost,a.Uom,a.MinimumPrice, " & _
                    "a.Price2,a.Price3,a.Price4,a.Price5,a.PosPrice,a.PromoPrice,a.PriceGlobal,a.PromoStaTime,a.PromoEndTime, " & _
                    "a.POSIsFreeOne,a.FreeStaDate,a.FreeEndDate,a.DiscQty,a.Discount,a.DiscQtyIsValue,a.Pwp,a.PwpDate, " & _
                    "a.PosPwpAmount,a.PosPwpPrice,a.PwpEndDate,a.MixId,a.MixStaDate,a.MixEndDate,a.MixNoOfItem,a.MixDiscount,a.Grp,a.chPriceExc, " & _
                    "IsNull(a.StockIsOpenQuantity, 'N') AS StockIsOpenQuantity,a.StockIsSerialNumber, " &
                    "a.PosPoints,a.Tax, b.Points as GrpPoints,b.PointAmount as GrpPointAmount,a.PicturePath," &
                    "c.Printer1,IsNull(g.FirstModifierGroup,'') As NextModifierGroup, IsNull(a.IsStkGiveFreeDiffItem,'') As IsStkGiveFreeDiffItem, " & _
                    "IsNull(a.IsFreeDiffItem,'N') As IsFreeDiffItem , a.RangeDiscStaDate,a.RangeDiscEndDate, " & _
                    "IsNull(a.IsRangeDisc, 'N') As IsRangeDisc, IsNull(a.sIsGSTCom,'N') As sIsGSTCom, IsNull(a.StockPrice2IsGSTInclusive,sIsGSTCom) AS StockPrice2IsGSTInclusive, IsNull(a.StockPrice3IsGSTInclusive,sIsGSTCom) AS StockPrice3IsGSTInclusive, IsNull(a.StockPrice4IsGSTInclusive,sIsGSTCom) AS StockPrice4IsGSTInclusive, IsNull(a.StockPrice5IsGSTInclusive,sIsGSTCom) AS StockPrice5IsGSTInclusive," & _
                    "a.FreeDiffItemStaDate, a.FreeDiffItemEndDate, a.GiveFreeDiffItemStaDate, " & _
                    "a.GiveFreeDiffItemEndDate , a.NotAllowDiscount,IsNull(z.AcTaxID,a.AcGstTaxCodeSupply) as AcGSTTaxCodeSupply,IsNull(z.TaxPercent,x.GSTTax) as GSTTax  ,a.AcTaxIDSupplySST, t.AcStockRemarkTemplateMID, t.AcStockRemarkTemplateMDesc,br.Description as BrandDesc, isnull(pbm.IsPriceExclusive,'N') as IsPriceExclusive,pbd.PriceBookPrice,pbd.PriceBookIsTaxInclusive, a.IsGiftWithPurchaseItem,a.PosCost ,a.IsEnablePOSScan, a.IsPoisonCCategoryItem, a.AcStockPoisonCCategoryID , pcc.IsEnableReminderForPOS  " & _
                    "from AcStkAll a " & _
                    "Left Outer join AcStkAllFirstModGrp g on a.Barcode = g.barcode Left Outer join AcGroup b on b.code = a.Grp Left Outer Join AcCat c on c.code = a.Category " & _
                    "Left Outer join AcBrand br on br.code = a.Brand " & _
                    "Left Join AcStockRemarkTemplateAs r On r.AcStockID = a.Code And r.AcStockUOMID = a.Uom " & _
                    "Left Join AcStockRemarkTemplateM t On t.AcStockRemarkTemplateMID = r.AcStockRemarkTemplateMID " & _
                    "Left Outer Join AcGstTax x on a.AcGSTTaxCodeSupply = x.AcGSTTaxCode " & _
                    "Left Outer Join AcTaxEffectiveAs z on a.AcGSTTaxCodeSupply = z.AcTaxID and z.EffectiveFrom<=" & stSqlDateTime(DefaultSetting.sBusinessCutOffDate) & " and z.EffectiveTo >=" & stSqlDateTime(DefaultSetting.sBusinessCutOffDate) & " " & _
                    "Left Outer Join AcStockPriceBookD pbd on pbd.AcStockID=a.Code and pbd.AcStockUomID=a.Uom and pbd.AcStockPriceBookMID=" & stQuotedStr(sStockPriceBookMID) & " " & _
                    "Left Outer Join AcStockPriceBookM pbm on pbm.AcStockPriceBookMID=pbd.AcStockPriceBookMID " & _
                    "Left Join AcStkPoisonCCategory pcc on a.AcStockPoisonCCategoryID=pcc.AcStockPoisonCCategoryID " & _
                    "where a.Active = 'Y' " & _
                    " and a.barcode = @BarCode " & _
                    "and not exists (select AcStockid from AcInCardStockAs Where AcStockID = a.Code and AcStockUOMID = a.UOM) "

                Dim SDA3 As New SqlClient.SqlDataAdapter(SQL, frmLogin.ConnectionString)
                SDA3.SelectCommand.Parameters.AddWithValue("@BarCode", sWeightInputBarcode)
                SDA3.Fill(SDataTable)
                SDA3.Dispose()

                ' iWeighingType is reset whether or not this lookup succeeds. The method-1
                ' weighed-quantity conversion further down therefore applies only to items found
                ' by the first two lookups.
                iWeighingType = 0
            End If

            If SDataTable.Rows.Count <> 0 Then
                ' The first row's Code and Uom identify the item for the three class checks that
                ' follow. A row in AcMifareStockAs marks it as a Mifare top-up item.
                Dim SQL1 As String = "Select top 1 * from AcMifareStockAs where AcStockID = @AcStockID#s and AcStockUOMID = @AcStockUOMID#s"
                Dim scmd As SmartPOSCommand

                scmd = New SmartPOSCommand(SQL1)
                scmd.SetParameter("AcStockID", SDataTable.Rows(0).Item("Code").ToString, True)
                scmd.SetParameter("AcStockUOMID", SDataTable.Rows(0).Item("Uom").ToString, True)
                Dim tempTbl As DataTable = scmd.ExecuteDataTable()

                If tempTbl.Rows.Count > 0 Then
                    IsMifareTopupItem = True
                Else
                    IsMifareTopupItem = False
                End If
            End If

            ' A Mifare top-up item must be the only line, because once it is added the method goes
            ' straight to payment. With any line already present it is refused before a row is
            ' built.
            If IsMifareTopupItem = True Then
                If BSAccsD.Count > 0 Then
                    MsgBox("It is a Top Up Item, Please clear the order list first", MsgBoxStyle.Information, "Mifare Top Up")
                    Exit Sub
                End If
            End If

            If SDataTable.Rows.Count <> 0 Then
                ' A row in AcIncardPrepaidStockAs marks a prepaid top-up item. It supplies the
                ' value to credit (PrePaidValue) and the selling price joined from AcStkAll. Both
                ' form-level values are reset to 0 after the payment flow at the end of the
                ' method.
                Dim SQL2 As String = "Select top 1 * from AcIncardPrepaidStockAs a left join AcStkAll b on a.acStockid = b.code where AcStockID = @AcStockID#s and AcStockUOMID = @AcStockUOMID#s"
                Dim scmd1 As SmartPOSCommand

                scmd1 = New SmartPOSCommand(SQL2)
                scmd1.SetParameter("AcStockID", SDataTable.Rows(0).Item("Code").ToString, True)
                scmd1.SetParameter("AcStockUOMID", SDataTable.Rows(0).Item("Uom").ToString, True)
                Dim tempTbl1 As DataTable = scmd1.ExecuteDataTable()


                If tempTbl1.Rows.Count > 0 Then
                    isIncardPrepaidTopupItem = True
                    dInCardPrepaidTopupValue = tempTbl1.Rows(0).Item("PrePaidValue")
                    dSmartInCardTopUpItemPrice = tempTbl1.Rows(0).Item("PosPrice")
                Else
                    isIncardPrepaidTopupItem = False
                    dInCardPrepaidTopupValue = 0
                    dSmartInCardTopUpItemPrice = 0
                End If
            End If

            ' A prepaid top-up is refused unless the order is empty and the header row already
            ' holds an InCard number. Both checks run before any row is built.
            If isIncardPrepaidTopupItem = True Then
                If BSAccsD.Count > 0 Then
                    MsgBox("It is a Incard Prepaid Top Up Item, Please clear the order list first", MsgBoxStyle.Information, "Incard Prepaid Top Up")
                    Exit Sub
                End If

                If drow("InCardNo") = Nothing Or drow("InCardNo") = "" Then
                    MsgBox("It is a Incard Prepaid Top Up Item, Please Key in InCard No. first", MsgBoxStyle.Information, "Incard Prepaid Top Up")
                    Exit Sub
                End If
            End If

            If SDataTable.Rows.Count <> 0 Then
                ' Items listed in AcINCardStockAs are InCard items. Their POS price is kept in
                ' dSmartInCardItemPrice, and the value is 0 for every other item that is found.
                Dim SQL1 As String = "Select top 1 * from AcINCardStockAs where AcStockID = @AcStockID#s and AcStockUOMID = @AcStockUOMID#s"
                Dim scmd As SmartPOSCommand

                scmd = New SmartPOSCommand(SQL1)
                scmd.SetParameter("AcStockID", SDataTable.Rows(0).Item("Code").ToString, True)
                scmd.SetParameter("AcStockUOMID", SDataTable.Rows(0).Item("Uom").ToString, True)
                Dim tempTbl As DataTable = scmd.ExecuteDataTable()

                If tempTbl.Rows.Count > 0 Then
                    isIncardItem = True
                    dSmartInCardItemPrice = SDataTable.Rows(0).Item("PosPrice")
                Else
                    isIncardItem = False
                    dSmartInCardItemPrice = 0
                End If
            End If



            ' While GST is enabled and effective, an item whose resolved supply tax code is blank
            ' is refused, so no line is built without a GST code.
            If GstMalaysia.Instance.[GSTEnableAndEffective] Then
                If SDataTable.Rows.Count <> 0 Then
                    If SDataTable.Rows(0).Item("AcGstTaxCodeSupply") = "" Then
                        ShowWaitDialog("Item GST Tax Code Is Blank, Please Rescan the Item Again", True, "")
                        Exit Sub
                    End If
                End If
            End If

            ' The item's own SST code is required only when manual activation is off. With manual
            ' activation, the code and rate come from SSTMalaysia.Instance when the row is built.
            If SSTMalaysia.Instance.[SSTEnableAndEffective] And SSTMalaysia.Instance.SSTManualActivationEnable <> "Y" Then
                If SDataTable.Rows.Count <> 0 Then
                    If SDataTable.Rows(0).Item("AcTaxIDSupplySST") = "" Then
                        ShowWaitDialog("Item SST Tax Code Is Blank, Please Rescan the Item Again", True, "")
                        Exit Sub
                    End If
                End If
            End If

            ' The alert-level check is asked about one unit of the item's Code and Uom, and a
            ' reply of "N" refuses the scan. sCtlLevel only labels the message with the level
            ' chosen by sQuantityAlertLevelOnSellMethodForPOS.
            If SDataTable.Rows.Count <> 0 AndAlso DefaultSetting.sIsEnableQuantityAlertLevelOnSellForPOS = "Y" Then
                Dim sCtlLevel As String = String.Empty

                If sQuantityAlertLevelOnSellMethodForPOS.ToUpper = "LOCATION" Then
                    sCtlLevel = "(Location)"
                Else
                    sCtlLevel = "(Company)"
                End If

                If CheckOnlineStockAlertLevelAllowSell(SDataTable.Rows(0).Item("Code"), SDataTable.Rows(0).Item("Uom"), 1, False).ToString = "N" Then
                    ShowWaitDialog(String.Format("Stock Alert Level{0} Control. Barcode {1} Not Allowed to Sell !", sCtlLevel, sBarCode), True, "")
                    Exit Sub
                End If
            End If

            ' Both checks apply only while bIsSkipZeroPriceItem is set. A POS price of 0 is
            ' refused unless the item is a gift-with-purchase item. An item not enabled for POS
            ' scanning is refused with a pointer to the RMS screen.
            If SDataTable.Rows.Count <> 0 Then
                If bIsSkipZeroPriceItem Then
                    If SDataTable.Rows(0).Item("PosPrice") = 0.0 And SDataTable.Rows(0).Item("IsGiftWithPurchaseItem") <> "Y" Then
                        ShowWaitDialog(String.Format("Barcode {0} with Price 0.00 Not Allowed to Sell !", sBarCode), True, "")
                        Exit Sub
                    End If

                    If SDataTable.Rows(0).Item("IsEnablePOSScan") <> "Y" Then
                        ShowWaitDialog(String.Format("Barcode {0} is RMS Service, Please Process in RMS Screen!", sBarCode), True, "")
                        Exit Sub
                    End If
                End If
            End If

            ' NewRow is created detached from AcCSD and is added only after its fields are set.
            ' Every exit before the Rows.Add call leaves AcCSD unchanged.
            Dim NewRow As DataRow = FNBDataSet.AcCSD.NewRow
            NewRow.BeginEdit()
            ' The first item of a sale stamps the header dates and clears promotion data left from
            ' the last sale. It also creates fresh SmartPOSLib and POSPromotionManager objects,
            ' built for the business date, membership and card group.
            If BSAccsD.Count = 0 Then
                drow.BeginEdit()
                ' DocumentDate takes the date part of the business-date label rather than today's
                ' date, while the time and audit fields use Now.
                drow("DocumentDate") = CDate(lblBusinessDate.Text).Date
                drow("DocumentTime") = Now
                drow("CreateDate") = Now
                drow("EditDate") = Now
                drow.EndEdit()
                ScanNewItemNo = 0
                FNBDataSet.AcCSDPromotionType.Clear()
                ClearPromotionAvailable()
                FSmartPOSLib = New SmartPOSLib
                FPOSPromotionManager = New POSPromotionManager(Convert.ToDateTime(lblBusinessDate.Text), sIsMember.Equals("Y"), sCardGroup)
                'Print Header Info
                If sIsPrintHeader = "Y" Then
                    ' The CCTV header print runs whenever sIsPrintHeader is "Y". It runs before
                    ' the receipt-mode-2 branch below, which may switch that flag off.
                    SmartCCTVPrint.Instance().PrintHeaderInfo(drow)
                End If
                ' In receipt mode 2, the header prints on a thread once per sale; sIsPrintHeader
                ' is then set to "N".
                If sIsPrintHeader = "Y" And DefaultSetting.iReceiptPrinting = 2 Then
                    Dim t As New System.Threading.Thread(AddressOf ScanPrintHeaderThread)
                    t.Start()
                    sIsPrintHeader = "N"
                    iPrint = "Y"
                End If

            Else
                ' For later items the binding position moves to the last line, and that line's
                ' MaxItemNo gives the number to continue from. With MaxItemNo 4 the new line
                ' becomes item 5.
                BSAccsD.Position = BSAccsD.Count - 1
                Dim drowD As DataRow = CType(BSAccsD.Current, DataRowView).Row
                ScanNewItemNo = drowD("MaxItemNo")

            End If


            ' Default promotion values are filled in first so the assignments below override them.
            ' Fields not set below keep these defaults.
            POSPromotionManager.PromotionDefaultValue(NewRow)

            ' A header without a document number stops the scan here, after the first-item setup
            ' above has already run, and the detached row is discarded.
            If drow("DocumentNo").ToString = "" Then
                Exit Sub
            End If

            NewRow("DocumentNo") = drow("DocumentNo")
            ' The rest of this branch builds and adds the line. The Else branch at the end handles
            ' a code that no lookup found.
            If SDataTable.Rows.Count <> 0 Then

                NewRow("ItemNo") = ScanNewItemNo + 1
                NewRow("PositionNO") = ScanNewItemNo + 1

                Dim rowH2C() As DataRow
                ' RecNo counts the AcCSD rows with a non-blank RecNo and adds one.
                ' DataTable.Select returns current rows only, so deleted lines are not counted.
                ' With three such rows the new line gets RecNo 4.
                rowH2C = FNBDataSet.Tables("AcCSD").Select("RecNo <>''")
                NewRow("RecNo") = rowH2C.Length + 1
                NewRow("StockId") = SDataTable.Rows(0).Item("Code")
                NewRow("BarCode") = SDataTable.Rows(0).Item("Barcode")
                NewRow("Notes") = SDataTable.Rows(0)("Description")

                NewRow("StockDescription") = SDataTable.Rows(0)("Description")
                NewRow("StockDescription1") = SDataTable.Rows(0)("Description1")
                NewRow("StockIsSerialNumber") = SDataTable.Rows(0).Item("StockIsSerialNumber").ToString

                ' With sIsDescription1 = "Y", Notes uses Description1 and falls back to
                ' Description when Description1 is blank.
                If DefaultSetting.sIsDescription1 = "Y" Then
                    If SDataTable.Rows(0).Item("Description1").ToString = "" Then
                        NewRow("Notes") = SDataTable.Rows(0)("Description")
                    Else
                        NewRow("Notes") = SDataTable.Rows(0)("Description1")
                    End If
                End If

                NewRow("Cost") = SDataTable.Rows(0).Item("Cost")
                NewRow("Uom") = SDataTable.Rows(0).Item("Uom")
                NewRow("IsPriceExclusive") = "N"

                ' Prices are chosen in this order. A price book price is used when a book is
                ' active and has an entry. Otherwise, base-UOM items with iPriceCode 2 to 5 take
                ' the matching Price2 to Price5. Everything else, including non-base UOMs, takes
                ' POSPrice. Each choice also sets sISGSTCom: from the per-price flag under
                ' IsGalsaRoAsBackend, otherwise from the item's sIsGSTCom. Only the price book
                ' path takes IsPriceExclusive from the book; the others keep "N".
                If sStockPriceBookMID <> "" And SDataTable.Rows(0).Item("PriceBookPrice").ToString <> "" Then
                    NewRow("sISGSTCom") = SDataTable.Rows(0).Item("PriceBookIsTaxInclusive")
                    NewRow("PriceInput") = SDataTable.Rows(0).Item("PriceBookPrice")
                    NewRow("IsPriceExclusive") = SDataTable.Rows(0).Item("IsPriceExclusive")
                Else

                    If iPriceCode <> 1 Then
                        If SDataTable.Rows(0).Item("IsBaseUom").ToString = "Y" Then
                            If iPriceCode = 2 Then
                                If DefaultSetting.IsGalsaRoAsBackend Then
                                    NewRow("sISGSTCom") = SDataTable.Rows(0).Item("StockPrice2IsGSTInclusive")
                                Else
                                    NewRow("sISGSTCom") = SDataTable.Rows(0).Item("sISGSTCom")
                                End If

                                NewRow("PriceInput") = SDataTable.Rows(0).Item("Price2")
                            End If
                            If iPriceCode = 3 Then
                                If DefaultSetting.IsGalsaRoAsBackend Then
                                    NewRow("sISGSTCom") = SDataTable.Rows(0).Item("StockPrice3IsGSTInclusive")
                                Else
                                    NewRow("sISGSTCom") = SDataTable.Rows(0).Item("sISGSTCom")
                                End If

                                NewRow("PriceInput") = SDataTable.Rows(0).Item("Price3")
                            End If
                            If iPriceCode = 4 Then
                                If DefaultSetting.IsGalsaRoAsBackend Then
                                    NewRow("sISGSTCom") = SDataTable.Rows(0).Item("StockPrice4IsGSTInclusive")
                                Else
                                    NewRow("sISGSTCom") = SDataTable.Rows(0).Item("sISGSTCom")
                                End If

                                NewRow("PriceInput") = SDataTable.Rows(0).Item("Price4")
                            End If
                            If iPriceCode = 5 Then
                                If DefaultSetting.IsGalsaRoAsBackend Then
                                    NewRow("sISGSTCom") = SDataTable.Rows(0).Item("StockPrice5IsGSTInclusive")
                                Else
                                    NewRow("sISGSTCom") = SDataTable.Rows(0).Item("sISGSTCom")
                                End If

                                NewRow("PriceInput") = SDataTable.Rows(0).Item("Price5")
                            End If
                        Else
                            NewRow("sISGSTCom") = SDataTable.Rows(0).Item("sIsGSTCom")
                            NewRow("PriceInput") = SDataTable.Rows(0).Item("POSPrice")
                        End If
                    Else

                        NewRow("sISGSTCom") = SDataTable.Rows(0).Item("sIsGSTCom")
                        NewRow("PriceInput") = SDataTable.Rows(0).Item("POSPrice")
                    End If
                End If

                'Purpose : Compute the Item Price for Staff Purchase
                Dim MinPriceForStaffPurchase As Decimal = 0
                If drow("IsStaffPurchase") = "Y" Then
                    '"Staff Purchase [Item Price = Item Cost / (1-(MAP % / 100))]"
                    MinPriceForStaffPurchase = stRound(SDataTable.Rows(0).Item("PosCost") / (1 - (drow("MAPPercent") / 100)), 2)

                    ' The formula result is used only when it does not exceed POSPrice, so a staff
                    ' purchase pays the lower of the two, replacing any price chosen above.
                    ' PosCost 8.00 with MAPPercent 20 gives 8.00 / 0.8 = 10.00, which is used when
                    ' POSPrice is 10.00 or more.
                    If MinPriceForStaffPurchase <= SDataTable.Rows(0).Item("POSPrice") Then
                        NewRow("PriceInput") = MinPriceForStaffPurchase
                    Else
                        NewRow("PriceInput") = SDataTable.Rows(0).Item("POSPrice")
                    End If
                End If

                '20160407 Exist POS icash update item cost
                NewRow("PosCost") = SDataTable.Rows(0).Item("PosCost")
                ' PromoPrice, ItemPriceDefault and ItemTotal all start at the chosen PriceInput.
                NewRow("PromoPrice") = NewRow("PriceInput")
                NewRow("ItemPriceDefault") = NewRow("PriceInput")
                NewRow("IsManualDiscount") = "N"
                NewRow("IsManualChangePrice") = "N"

                NewRow("StockPriceGlobal") = SDataTable.Rows(0).Item("PriceGlobal")
                NewRow("StockPriceGlobalTotal") = SDataTable.Rows(0).Item("PriceGlobal")

                NewRow("POSPrice") = SDataTable.Rows(0).Item("POSPrice")
                NewRow("ItemTotal") = NewRow("PriceInput")
                NewRow("MinimumPrice") = SDataTable.Rows(0).Item("MinimumPrice")
                NewRow("GSTComAmt") = 0
                ' TaxPerc takes the global dGSTValue while sGSTON is "Y", and the item's own Tax
                ' otherwise. It drives the tax-inclusive price split below.
                If sGSTON = "Y" Then
                    NewRow("TaxPerc") = dGSTValue
                Else
                    NewRow("TaxPerc") = SDataTable.Rows(0).Item("Tax")
                End If

                NewRow("ACGstTaxCode") = SDataTable.Rows(0).Item("AcGstTaxCodeSupply")

                ' IsGSTTaxExc is set to the opposite of sISGSTCom here; the SST block below may
                ' set both again.
                If NewRow("sISGSTCom") = "Y" Then
                    NewRow("IsGSTTaxExc") = "N"
                Else
                    NewRow("IsGSTTaxExc") = "Y"
                End If

                ' fGSTRate is the rate resolved in the lookup: the effective-dated percentage when
                ' one applies on the business cut-off date, otherwise the AcGstTax rate.
                NewRow("fGSTRate") = SDataTable.Rows(0).Item("GSTTax")


                ' Under SST the GST code and rate are replaced. With manual activation the fixed
                ' sales-tax code and rate are used. Otherwise the rate is read from
                ' AcTaxEffectiveAs for the document date; a missing effective row makes Rows(0)
                ' throw, and the Catch below then undoes the sale. SSTIsPriceExclusive finally
                ' forces the price to be treated as tax-exclusive.
                If SSTMalaysia.Instance.[SSTEnableAndEffective] Then
                    If SSTMalaysia.Instance.SSTManualActivationEnable = "Y" Then
                        NewRow("AcGstTaxCode") = SSTMalaysia.Instance.SSTSalesTaxCode
                        NewRow("fGstRate") = SSTMalaysia.Instance.SSTSalesTaxRate
                    Else
                        NewRow("ACGstTaxCode") = SDataTable.Rows(0).Item("AcTaxIDSupplySST")
                        NewRow("fGSTRate") = OpenSql("select TaxPercent from AcTaxEffectiveAs where AcTaxId = " & stQuotedStr(NewRow("ACGstTaxCode")) & " and EffectiveFrom<=" & stSqlDateTime(CDate(drow("DocumentDate"))) & " and EffectiveTo >=" & stSqlDateTime(CDate(drow("DocumentDate")))).Rows(0)("TaxPercent")
                    End If

                    If SSTMalaysia.Instance.SSTIsPriceExclusive = "Y" Then
                        NewRow("sISGSTCom") = "N"
                        NewRow("IsGSTTaxExc") = "Y"
                    End If
                End If

                ' dUomQtyAutoGen is a one-shot override. A positive value sets the quantity
                ' instead of dQuantity and is cleared at once so it cannot affect the next scan.
                If dUomQtyAutoGen > 0 Then
                    NewRow("UomQty") = dUomQtyAutoGen
                    dUomQtyAutoGen = 0
                Else
                    NewRow("UomQty") = dQuantity
                End If

                ' With sItemIncludeTax, the entered price is tax-inclusive and Price is the
                ' pre-tax part: 10.60 with TaxPerc 6 gives 10.60 / 1.06 = 10.00. A zero TaxPerc
                ' skips the division.
                If DefaultSetting.sItemIncludeTax = "Y" And CDec(NewRow("TaxPerc")) <> 0 Then
                    NewRow("Price") = stRound(CDec(NewRow("PriceInput")) / ((100 + CDec(NewRow("TaxPerc"))) / 100), 2)
                Else
                    NewRow("Price") = NewRow("PriceInput")
                End If

                NewRow("Discount") = 0
                NewRow("CreateBy") = frmLogin.sCashier
                NewRow("EditBy") = frmLogin.sCashier
                NewRow("CreateDate") = Now
                NewRow("EditDate") = Now

                NewRow("StockGroup") = SDataTable.Rows(0).Item("Grp")

                NewRow("StkPoints") = SDataTable.Rows(0).Item("POSPoints")
                NewRow("StkGroupPoints") = SDataTable.Rows(0).Item("GrpPoints")
                NewRow("StkGroupPointAmount") = SDataTable.Rows(0).Item("GrpPointAmount")

                NewRow("StockBrand") = SDataTable.Rows(0).Item("BrandDesc")

                NewRow("DiscountPromo") = 0
                NewRow("CardGroupDiscount") = 0
                NewRow("PicturePath") = SDataTable.Rows(0).Item("PicturePath")
                NewRow("OrderTerminal") = DefaultSetting.sTerminal

                NewRow("Printer") = SDataTable.Rows(0).Item("Printer1")

                ' iUserToSm = 2 makes the cashier the salesperson. Otherwise both iSMTrxType
                ' branches take lblSalesperson.Text.
                If DefaultSetting.iUserToSm = 2 Then
                    NewRow("SmCode") = NewRow("CreateBy")
                Else
                    If DefaultSetting.iSMTrxType = 0 Then
                        NewRow("Smcode") = lblSalesperson.Text
                    Else
                        NewRow("Smcode") = lblSalesperson.Text
                    End If
                End If

                NewRow("Type") = "Take Away"
                NewRow("NotAllowDiscount") = SDataTable.Rows(0).Item("NotAllowDiscount")

                ' Weighing rules apply only outside basic retail. Method 1 (sIsWeighing) takes
                ' precedence over method 2 when both are on.
                If frmLogin.sBasicRetail = False Then
                    If DefaultSetting.sIsWeighing = "Y" Then
                        ' Method 1, type 1 reads the quantity from the label: iWeightQtyAmt 1250
                        ' with iWeightQtyDec 3 gives 1.25. Type 2 reads an amount and divides it
                        ' by the unit price: 1250 with iWeightAmtDec 2 is 12.50, which at Price
                        ' 5.00 gives 2.5. A zero Price cannot be divided, so that item is
                        ' cancelled without being added.
                        If iWeighingType = 1 Then
                            NewRow("UomQty") = stRound(iWeightQtyAmt / (10 ^ DefaultSetting.iWeightQtyDec), 4)
                            NewRow("IsWeight") = "Y"
                        ElseIf iWeighingType = 2 Then
                            If CDec(NewRow("Price")) = 0 Then
                                BackGroundBeep()
                                ShowTrxWarningDialog("System not able to calculate Qty for this Weighing Item with system selling price is 0.00." & vbCrLf & _
                                                     " This Item will be cancelled !", True)
                                NewRow.Delete()
                                Exit Sub
                            End If
                            NewRow("UomQty") = stRound(iWeightQtyAmt / (10 ^ DefaultSetting.iWeightAmtDec) / CDec(NewRow("Price")), 4)
                            NewRow("IsWeight") = "Y"
                        End If
                        ' Clearing iWeighingType keeps the next scan from being treated as
                        ' weighed.
                        iWeighingType = 0
                    ElseIf DefaultSetting.sIsWeighingMethod2 = "Y" Then

                        ' Method 2 takes both the amount and the quantity from the label and
                        ' back-computes the unit price so the line equals the label amount.
                        ' dWeightM2ItemAmount 1250 at 2 decimals is 12.50. A type-1 quantity of
                        ' 2500 at 3 decimals is 2.5, giving PriceInput, PromoPrice and Price of
                        ' 5.00. Type 2 uses the quantity as given, unscaled.
                        If isWeightItem Then
                            Dim dWeightAmount As Double = 0

                            dWeightAmount = stRound(dWeightM2ItemAmount / 10 ^ DefaultSetting.iWeightM2AmtDecimal, 2)

                            If iWeighingM2Type = 1 Then
                                NewRow("UomQty") = stRound(dWeightM2Quantity / 10 ^ DefaultSetting.iWeightM2QtyDecimal, 4)
                            ElseIf iWeighingM2Type = 2 Then
                                NewRow("UomQty") = dWeightM2Quantity
                            End If

                            NewRow("PriceInput") = stRound(dWeightAmount / NewRow("UomQty"), 2)
                            NewRow("PromoPrice") = NewRow("PriceInput")
                            NewRow("Price") = NewRow("PriceInput")
                            NewRow("IsWeight") = "Y"

                            isWeightItem = False
                        End If

                    End If
                End If

                NewRow("IsDiscPrice") = "N"
                NewRow("ItemDiscValue") = 0
                NewRow("IsManualChangedPromo") = "N"
                NewRow("ItemBonusPointMultiplier") = 0

                '20160407 Exist POS icash update item cost
                NewRow("PosCost") = SDataTable.Rows(0).Item("PosCost")

                ' iScanItemNo keeps this line's item number for the receipt-mode-2 body printing
                ' after the branch.
                iScanItemNo = NewRow("ItemNo")

                NewRow("RefHoldSales") = drow("RefHoldSales")

                ' The poison-category fields are copied only when the item has a category flag;
                ' otherwise the row keeps its defaults.
                If SDataTable.Rows(0).Item("IsPoisonCCategoryItem").ToString <> "" Then
                    NewRow("IsPoisonCCategoryItem") = SDataTable.Rows(0).Item("IsPoisonCCategoryItem").ToString
                    NewRow("AcStockPoisonCCategoryID") = SDataTable.Rows(0).Item("AcStockPoisonCCategoryID").ToString
                    NewRow("IsEnableReminderForPOS") = SDataTable.Rows(0).Item("IsEnableReminderForPOS").ToString
                End If


                ' The row joins AcCSD here and becomes the binding source's current line before
                ' the price, quantity, serial and remark dialogs below are opened.
                FNBDataSet.AcCSD.Rows.Add(NewRow)
                BSAccsD.Position = BSAccsD.Count - 1

                ' A MinimumPrice of 0 disables the minimum-price check. Staff purchase lines skip
                ' the price prompt and both minimum checks.
                Dim MinPrice As Decimal = 0
                MinPrice = NewRow("MinimumPrice")
                If drow("IsStaffPurchase") <> "Y" Then
                    If SDataTable.Rows(0).Item("chPriceExc").ToString = "Y" Then
                        ' Open-price items (chPriceExc "Y") open frmPrice unless checkModifierItem
                        ' reports a modifier, and Timer1 is stopped while that modal dialog is
                        ' open. A price entered below MinimumPrice is raised to it unless the
                        ' row's IsPriceExclusive is "Y" or the user holds access 10069.
                        If checkModifierItem() = False Then
                            Timer1.Enabled = False
                            Dim previousPrice As Decimal = 0
                            previousPrice = NewRow("PriceInput")

                            ShowDialogWithSplash(Me, frmPrice)
                            If MinPrice <> 0 AndAlso SDataTable.Rows(0).Item("IsPriceExclusive") <> "Y" Then
                                If CDec(NewRow("PriceInput")) < MinPrice Then
                                    If Not CheckUserAccess("10069") Then
                                        ShowWaitDialog("Price Is Less Than Minimum Price For Item - " & NewRow("Notes") & vbCrLf & "System Will Use The Mininum Price As Selling Price", True, "")
                                        NewRow.BeginEdit()
                                        NewRow("Priceinput") = MinPrice
                                        NewRow.EndEdit()
                                    End If
                                End If
                            End If

                            If previousPrice <> CDec(NewRow("PriceInput")) Then
                                NewRow("IsManualChangedPromo") = "N"
                            End If
                            Timer1.Enabled = True
                        End If
                    Else
                        ' The zero-price alert is skipped for InCard renew, stamp redeem,
                        ' bIsLalamoveSetItem and RMS transactions.
                        If CDec(NewRow("PriceInput")) = 0 And DefaultSetting.sAlertPrice = "Y" Then
                            'If scan item with 0.00 price when process INCARD renew, PREPAID TOP UP 
                            'And in incard trx type mapping on VOUCHER, SMART INCARD VOUCHER ISSUED, 
                            'SMART INCARD VOUCHER REDEEMED (by-pass not allow sale item with 0.00 price)
                            If Not bIsSmartInCardRenew And Not IsStampRedeem And Not bIsLalamoveSetItem And Not IsRMSTrx Then
                                ShowTrxDialog("Item Price is 0", True)
                            End If
                        End If

                        ' Fixed-price items get the same minimum rule on the looked-up price, and
                        ' PromoPrice is raised along with PriceInput.
                        If MinPrice <> 0 AndAlso SDataTable.Rows(0).Item("IsPriceExclusive") <> "Y" Then
                            If CDec(NewRow("PriceInput")) < MinPrice Then
                                If Not CheckUserAccess("10069") Then
                                    ShowWaitDialog("Price Is Less Than Minimum Price For Item - " & NewRow("Notes") & vbCrLf & "System Will Use The Mininum Price As Selling Price", True, "")
                                    NewRow.BeginEdit()
                                    NewRow("Priceinput") = MinPrice
                                    NewRow("PromoPrice") = NewRow("PriceInput")
                                    NewRow.EndEdit()
                                End If
                            End If
                        End If
                    End If
                End If

                ' Open-quantity items open frmQty with Timer1 paused. frmQty.IsOpenQuantity is set
                ' only when the scale is linked.
                If SDataTable.Rows(0).Item("StockIsOpenQuantity").ToString = "Y" Then
                    If sWeighingIsLinked = "Y" Then
                        frmQty.IsOpenQuantity = "Y"
                    End If
                    Timer1.Enabled = False
                    ShowDialogWithSplash(Me, frmQty)
                    Timer1.Enabled = True
                End If

                'Purpose : Compute the Item Discount is Staff Purchase
                If drow("IsStaffPurchase") <> "Y" Then
                    ' Staff purchase lines get no multilevel discount. For other lines the
                    ' discount is computed from PriceInput after any price prompt above.
                    Dim iDiscountAmount As Decimal = CalMultilevelDiscount(NewRow("PriceInput"))
                    If iDiscountAmount > 0 Then
                        ' The discount is checked against PriceInput less the discount. With
                        ' sUseMinPrice, DiscountUser is capped at PriceInput - MinimumPrice: a
                        ' price of 10.00, a discount of 3.00 and a minimum of 8.00 give 2.00.
                        ' Otherwise, open-price items get no discount, and other items get the
                        ' full discount only with access 10069.
                        If CDec(SDataTable.Rows(0).Item("MinimumPrice")) > CDec(NewRow("PriceInput")) - iDiscountAmount Then
                            '20170718 Not follow Maximum discount
                            If sUseMinPrice = "Y" Then
                                If sMsgForLessMinPrice = "Y" Then ShowTrxDialog("Price Is Less Than Minimum Price.", True)
                                NewRow("DiscountUser") = CDec(NewRow("PriceInput")) - CDec(SDataTable.Rows(0).Item("MinimumPrice"))
                            Else
                                If SDataTable.Rows(0).Item("chPriceExc") <> "Y" Then
                                    ShowTrxDialog("Price Is Less Than Minimum Price.", True)
                                    If CheckUserAccess("10069") Then
                                        NewRow("DiscountUser") = iDiscountAmount
                                    End If
                                End If
                            End If
                        Else
                            NewRow("DiscountUser") = iDiscountAmount
                        End If
                        ' The line's totals count DiscountUser on a line marked as discounted.
                        If CDec(NewRow("DiscountUser")) > 0 Then NewRow("IsManualDiscount") = "Y"
                    End If
                End If

                ' Serial-numbered items prompt for their serial through DoSerialNumber once the
                ' line is current.
                If SDataTable.Rows(0).Item("StockIsSerialNumber").ToString = "Y" Then
                    DoSerialNumber(False)
                End If


                ' Items with a remark template open frmStockRemarkTemplate. Each returned
                ' parameter row is stored in AcCSDStockRemark under this document and the new item
                ' number. Notes is then rebuilt as the description (Description1 first under
                ' sIsDescription1), a new line and the template's OutputString. The grid is
                ' refreshed so the new notes show.
                If SDataTable.Rows(0).Item("AcStockRemarkTemplateMID").ToString <> String.Empty Then
                    Using frmSRT As New frmStockRemarkTemplate(SDataTable.Rows(0).Item("AcStockRemarkTemplateMID").ToString, SDataTable.Rows(0).Item("AcStockRemarkTemplateMDesc").ToString, Nothing)
                        ShowDialogWithSplash(Me, frmSRT)
                        For Each dr As DataRow In frmSRT.OutputTable.Rows
                            Dim drStockRemark As DataRow = FNBDataSet.AcCSDStockRemark.NewRow
                            drStockRemark("DocumentNo") = drow("DocumentNo").ToString
                            drStockRemark("ItemNo") = ScanNewItemNo + 1
                            drStockRemark("AcStockRemarkTemplateDID") = dr("AcStockRemarkTemplateDID").ToString
                            drStockRemark("AcStockRemarkTemplateMID") = dr("AcStockRemarkTemplateMID").ToString
                            drStockRemark("ParamValue") = dr("ParamValue").ToString
                            FNBDataSet.AcCSDStockRemark.Rows.Add(drStockRemark)
                        Next

                        NewRow.BeginEdit()
                        If DefaultSetting.sIsDescription1 = "Y" Then
                            If SDataTable.Rows(0).Item("Description1").ToString = "" Then
                                NewRow("Notes") = SDataTable.Rows(0)("Description") & vbCrLf & frmSRT.OutputString
                            Else
                                NewRow("Notes") = SDataTable.Rows(0)("Description1") & vbCrLf & frmSRT.OutputString
                            End If
                        Else
                            NewRow("Notes") = SDataTable.Rows(0)("Description") & vbCrLf & frmSRT.OutputString
                        End If

                        NewRow.EndEdit()
                        AdvBandedGridView1.RefreshData()
                    End Using
                End If

                ' A package change is considered only when the card already has a credit balance.
                ' With a zero balance the top-up uses the prepaid value read earlier.
                If isIncardPrepaidTopupItem = True Then
                    If NewSmartInCard.CardCreditBalance > 0 Then
                        ' The first query finds the package the top-up item belongs to. The second
                        ' finds the card's current package. Both return the package's prepaid
                        ' value and POS price.
                        Dim SQL18 As String = "Select a.AcINCardPackageID, b.AcINCardPackageDesc, c.PrepaidValue,d.POSPrice from AcINCardPackageStockAs a, AcINCardPackage b , AcIncardPrepaidStockAs c, AcStkall d where a.AcINCardPackageID = b. AcINCardPackageID " & _
                                           " and a.AcStockId = c.AcStockID and a.AcStockUOMID = c.AcStockUOMID and c.AcStockID = d.Code and c.AcStockuomID = d.Uom and a.AcStockID = @AcStockID#s and a.AcStockUOMID = @AcStockUOMID#s"
                        Dim scmd18 As SmartPOSCommand

                        scmd18 = New SmartPOSCommand(SQL18)
                        scmd18.SetParameter("AcStockID", SDataTable.Rows(0).Item("Code").ToString, True)
                        scmd18.SetParameter("AcStockUOMID", SDataTable.Rows(0).Item("Uom").ToString, True)
                        Dim TopupItemPackageTbl As DataTable = scmd18.ExecuteDataTable()

                        If TopupItemPackageTbl.Rows.Count > 0 Then
                            Dim SQL17 As String = "Select a.AcINCardPackageID, b.AcINCardPackageDesc, c.PrepaidValue,d.POSPrice from AcINCardPackageStockAs a, AcINCardPackage b , AcIncardPrepaidStockAs c , AcStkall d " & _
                                                  " where a.AcINCardPackageID = b. AcINCardPackageID  and a.AcStockId = c.AcStockID and a.AcStockUOMID = c.AcStockUOMID and c.AcStockID = d.Code and c.AcStockuomID = d.Uom and a.AcINCardPackageID = @AcINCardPackageID#s "
                            Dim scmd17 As SmartPOSCommand

                            scmd17 = New SmartPOSCommand(SQL17)
                            scmd17.SetParameter("AcINCardPackageID", NewSmartInCard.CardPackage, True)
                            Dim CurrentpackageTbl As DataTable = scmd17.ExecuteDataTable()

                            If CurrentpackageTbl.Rows.Count > 0 Then
                                ' Topping up within the same package needs nothing more. A package
                                ' cheaper than the current one is refused with a message.
                                If TopupItemPackageTbl.Rows(0).Item("AcINCardPackageID") <> NewSmartInCard.CardPackage Then
                                    If CurrentpackageTbl.Rows(0)("POSPrice") > TopupItemPackageTbl.Rows(0).Item("POSPrice") Then
                                        ShowWaitDialog("Current Package Price More than New Package Price." & vbCrLf & "Not Allow Downgrade Package.", True, "")
                                    Else
                                        Dim frmPackageUpgrade As New frmIncardPackageUpgrade()


                                        frmPackageUpgrade.lblCurrentPackageName.Text = CurrentpackageTbl.Rows(0)("AcINCardPackageDesc")
                                        frmPackageUpgrade.lblCurrentPackagePrice.Text = CurrentpackageTbl.Rows(0)("POSPrice")
                                        frmPackageUpgrade.lblCurrentPackageValue.Text = CurrentpackageTbl.Rows(0)("PrepaidValue")
                                        frmPackageUpgrade.lblCurrentPackageBalance.Text = NewSmartInCard.CardCreditBalance
                                        frmPackageUpgrade.lblNewPackageName.Text = TopupItemPackageTbl.Rows(0)("AcINCardPackageDesc")
                                        frmPackageUpgrade.lblNewPackagePrice.Text = TopupItemPackageTbl.Rows(0)("POSPrice")
                                        frmPackageUpgrade.lblNewPackageValue.Text = TopupItemPackageTbl.Rows(0)("PrepaidValue")

                                        ' The upgrade credits the cash worth of the remaining
                                        ' balance plus the price difference, at the new package's
                                        ' rate. A current package priced 100 with value 120 and a
                                        ' balance of 60 gives DeductedValue 50.00. A new package
                                        ' priced 150 with value 200 gives PriceDifference 50 and a
                                        ' new balance of Math.Round(100 / 150 * 200) = 133, a
                                        ' whole number. The top-up is then 133 - 60 = 73, and the
                                        ' line is charged the 50 difference.
                                        Dim DeductedValue As Decimal = Math.Round((NewSmartInCard.CardCreditBalance / CurrentpackageTbl.Rows(0)("PrepaidValue")) * CurrentpackageTbl.Rows(0)("POSPrice"), 2)
                                        Dim PriceDifference As Decimal = TopupItemPackageTbl.Rows(0)("POSPrice") - CurrentpackageTbl.Rows(0)("POSPrice")
                                        Dim NewBalanceValLowNearestValue As Decimal = Math.Round(((DeductedValue + PriceDifference) / TopupItemPackageTbl.Rows(0)("POSPrice")) * TopupItemPackageTbl.Rows(0)("PrepaidValue"))

                                        frmPackageUpgrade.txtAmountToPay.Text = PriceDifference
                                        frmPackageUpgrade.txtTopUpValue.Text = NewBalanceValLowNearestValue - NewSmartInCard.CardCreditBalance
                                        frmPackageUpgrade.txtNewBalance.Text = NewBalanceValLowNearestValue
                                        dInCardPrepaidTopupValue = NewBalanceValLowNearestValue - NewSmartInCard.CardCreditBalance

                                        NewRow("Priceinput") = PriceDifference
                                        NewRow("PromoPrice") = NewRow("PriceInput")

                                        ShowDialogWithSplash(Me, frmPackageUpgrade)
                                    End If
                                End If
                            End If
                        End If
                    End If
                End If

                ' Bonus points and the promotion pass run after every dialog above, so they see
                ' the final price, quantity and discount.
                GetItemBonusPoint(False, NewRow("StockID"), NewRow("Uom"))
                'To check the POS Trading Mode - If user chooses to enable for Lalamove.
                If Not bIsLalamoveSetItem Then

                    ' bIsLalamoveSetItem lines skip promotions and only recalculate totals.
                    POSPromotion(True, False)

                Else
                    CalAllDetail()
                End If

                ' A row that is still Added prints plainly to CCTV. Any other state, such as after
                ' its changes have been accepted, prints with the modify mark.
                If NewRow.RowState = DataRowState.Added Then
                    SmartCCTVPrint.Instance().PrintRow(NewRow)
                Else
                    SmartCCTVPrint.Instance().PrintRowWithModifyMark(NewRow)
                End If

                ' An item with a first modifier group passes it through sStkModItem and opens the
                ' modifier screen straight away.
                If SDataTable.Rows(0).Item("NextModifierGroup").ToString <> "" Then
                    sStkModItem = SDataTable.Rows(0).Item("NextModifierGroup").ToString
                    btnModifier_Click(Nothing, Nothing)
                End If

                ' PerformClick runs the payment handler synchronously. isMifareTopup and the line
                ' total in dMifareTopupValue therefore hold only for the duration of that payment
                ' and are cleared as soon as it returns.
                If IsMifareTopupItem = True Then
                    isMifareTopup = True
                    dMifareTopupValue = NewRow("ItemTOtal")
                    Me.btnPayment.PerformClick()
                    isMifareTopup = False
                    dMifareTopupValue = 0.0
                End If

                ' The prepaid top-up follows the same pattern. Its value and price fields, set
                ' during the class checks or the upgrade step, are also zeroed after payment.
                If isIncardPrepaidTopupItem = True Then
                    isInCardPrepaidTopup = True
                    Me.btnPayment.PerformClick()
                    isInCardPrepaidTopup = False
                    dInCardPrepaidTopupValue = 0.0
                    dSmartInCardTopUpItemPrice = 0.0
                End If

                ' With sKeepIncompleteSales on, the document number is built from the ARCSC entry
                ' in SysDocNo as DocumentGroup followed by LastNumber.
                ' AddNewAcCSDCheckTable("ARCSC", False) is then called.
                If DefaultSetting.sKeepIncompleteSales = "Y" Then
                    Dim incompleteDN As DataTable = OpenSql("Select DocumentGroup, LastNumber,DocumentType From SysDocNo Where DocumentType = 'ARCSC'")
                    Dim SQL31 As String = "Select * From AcCSMCheck Where DocumentNO = " & stQuotedStr(incompleteDN.Rows(0).Item("DocumentGroup") & incompleteDN.Rows(0).Item("LastNumber"))
                    Dim SDA31 As New SqlClient.SqlDataAdapter(SQL31, frmLogin.ConnectionString)
                    Dim SDataTable31 As New DataTable
                    SDA31.Fill(SDataTable31)
                    SDA31.Dispose()

                    Dim AcCSMCheckDoNoCriteria As String = "Select DocumentNo FROM acCSMCheck a WHERE EXISTS (select DocumentGroup,LastNumber from sysDocNo b Where a.documentno =" & stQuotedStr(incompleteDN.Rows(0).Item("DocumentGroup") & incompleteDN.Rows(0).Item("LastNumber")) & ") "
                    Dim AcCSMCheckDoNoCriteria2DA As New SqlClient.SqlDataAdapter(AcCSMCheckDoNoCriteria, frmLogin.ConnectionString)
                    Dim AcCSMCheckDoNoCriteria2DT As New DataTable
                    AcCSMCheckDoNoCriteria2DA.Fill(AcCSMCheckDoNoCriteria2DT)
                    AcCSMCheckDoNoCriteria2DA.Dispose()

                    Dim SQL32 As String = "Select * From AcCSDCheck Where DocumentNO = " & stQuotedStr(incompleteDN.Rows(0).Item("DocumentGroup") & incompleteDN.Rows(0).Item("LastNumber"))
                    Dim SDA32 As New SqlClient.SqlDataAdapter(SQL32, frmLogin.ConnectionString)
                    Dim SDataTable32 As New DataTable
                    SDA32.Fill(SDataTable32)
                    SDA32.Dispose()

                    AddNewAcCSDCheckTable("ARCSC", False)
                End If
            Else
                'Purpose : Cater Search Items that has multiinbarcodes.
                Dim StrMultiBarcode As String = " Like " & stQuotedStr("%" & txtBarcode.Text & "%") & " "
                ' When no lookup finds the code, the text in txtBarcode is matched as a substring
                ' against Code, Barcode, Description and Description1 of active, POS-scannable,
                ' non-InCard items. Any match opens the stock lookup; otherwise the user gets a
                ' beep and a message. The search uses txtBarcode.Text, not sBarCode.
                Dim SQLSearch As String = "Select Barcode from AcStkAll " & _
                        "where Active ='Y' " & _
                        "and IsEnablePOSScan = 'Y' " & _
                        "and not exists (select AcStockid from AcInCardStockAs Where AcStockID = AcStkall.Code and AcStockUOMID = AcStkAll.UOM)   " & _
                        "and  (Code " & StrMultiBarcode & " Or Barcode " & StrMultiBarcode & " Or Description " & StrMultiBarcode & " Or Description1 " & StrMultiBarcode & " )"

                Dim tblBarcodeMultiResults As DataTable = OpenSql(SQLSearch)

                If tblBarcodeMultiResults.Rows.Count > 0 Then
                    btnStockLookup.PerformClick()
                Else
                    BackGroundBeep()
                    ShowTrxDialog("No Record Found.", True)
                End If

            End If
            ' The barcode box is cleared only after the search above has read it, on both the
            ' found and not-found paths.
            txtBarcode.Text = ""


            ' In receipt mode 2 the body is printed on a background thread once the sale has more
            ' than one line and iPrintCount + 1 differs from this item's number. IsBackground lets
            ' the application exit without waiting for that thread.
            If DefaultSetting.iReceiptPrinting = 2 Then
                iMod = iScanItemNo - 1
                If BSAccsD.Count > 1 And iPrintCount + 1 <> iScanItemNo Then
                    Dim t As New System.Threading.Thread(AddressOf ScanPrintBody)
                    t.IsBackground = True
                    t.Start()
                    iPrint = "Y"
                End If
            End If

            ' With per-item salesperson prompting, the salesperson dialog opens after every scan
            ' that reaches this point, whether or not the item was found.
            If DefaultSetting.iSMTrxType = 1 And DefaultSetting.sSMItemPrompt = "Y" Then
                btnSalesPerson_Click(Nothing, Nothing)
            End If


            ' The customer display is refreshed on whichever display form sIsUseNewScreenDisplay
            ' selects.
            If sIsLinkScreenDisplay = "Y" Then
                If sIsUseNewScreenDisplay = "Y" Then
                    frmDisplay2.RefreshScreen()
                Else
                    frmDisplay.RefreshScreen()
                End If

            End If

            CheckIncardPointValid()

        Catch ex As Exception
            ' Any exception while building the line is logged with code 50004 and the whole new
            ' sale is undone, so the user rescans instead of continuing with a half-built line.
            CatchError(50004, "Error Adding Item.", ex.Message)
            ShowWaitDialog("Error Adding Item." & vbCrLf & " System Will Undo all the Changes." & vbCrLf & "Please Rescan the Item." & vbCrLf & "If Problem Persist please Contact Vendor", True, "")
            UndoNewSales()
        Finally
            ' This runs on every exit from Try, including the Exit Sub statements inside it. The
            ' exits before Try leave bIsLalamoveSetItem and the scanned weighing code set.
            bIsLalamoveSetItem = False
            sWeightInputBarcode = ""
        End Try

    End Sub

End Class
