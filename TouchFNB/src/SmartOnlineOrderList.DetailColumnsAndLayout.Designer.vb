Partial Class SmartOnlineOrderList
	Inherits DevExpress.XtraEditors.XtraUserControl

	<System.Diagnostics.DebuggerStepThrough()>
	Private Sub InitializeComponentPart4()
        Dim TileItemElement1 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement2 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
		'
        'colMixNoOfItem1
        '
        colMixNoOfItem1.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14!)
        colMixNoOfItem1.AppearanceHeader.Options.UseFont = True
        colMixNoOfItem1.FieldName = "MixNoOfItem"
        colMixNoOfItem1.Name = "colMixNoOfItem1"
        '
        'colMixDiscount1
        '
        colMixDiscount1.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14!)
        colMixDiscount1.AppearanceCell.Options.UseFont = True
        colMixDiscount1.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14!)
        colMixDiscount1.AppearanceHeader.Options.UseFont = True
        colMixDiscount1.FieldName = "MixDiscount"
        colMixDiscount1.Name = "colMixDiscount1"
        '
        'colDiscountUser1
        '
        colDiscountUser1.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14!)
        colDiscountUser1.AppearanceCell.Options.UseFont = True
        colDiscountUser1.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14!)
        colDiscountUser1.AppearanceHeader.Options.UseFont = True
        colDiscountUser1.FieldName = "DiscountUser"
        colDiscountUser1.Name = "colDiscountUser1"
        '
        'colFreeOneQty1
        '
        colFreeOneQty1.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14!)
        colFreeOneQty1.AppearanceCell.Options.UseFont = True
        colFreeOneQty1.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14!)
        colFreeOneQty1.AppearanceHeader.Options.UseFont = True
        colFreeOneQty1.FieldName = "FreeOneQty"
        colFreeOneQty1.Name = "colFreeOneQty1"
        '
        'colPwpPrice1
        '
        colPwpPrice1.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14!)
        colPwpPrice1.AppearanceCell.Options.UseFont = True
        colPwpPrice1.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14!)
        colPwpPrice1.AppearanceHeader.Options.UseFont = True
        colPwpPrice1.FieldName = "PwpPrice"
        colPwpPrice1.Name = "colPwpPrice1"
        '
        'colPwpAmount1
        '
        colPwpAmount1.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14!)
        colPwpAmount1.AppearanceCell.Options.UseFont = True
        colPwpAmount1.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14!)
        colPwpAmount1.AppearanceHeader.Options.UseFont = True
        colPwpAmount1.FieldName = "PwpAmount"
        colPwpAmount1.Name = "colPwpAmount1"
        '
        'colStkGroupPoints1
        '
        colStkGroupPoints1.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14!)
        colStkGroupPoints1.AppearanceCell.Options.UseFont = True
        colStkGroupPoints1.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14!)
        colStkGroupPoints1.AppearanceHeader.Options.UseFont = True
        colStkGroupPoints1.FieldName = "StkGroupPoints"
        colStkGroupPoints1.Name = "colStkGroupPoints1"
        '
        'colStkGroupPointAmount1
        '
        colStkGroupPointAmount1.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14!)
        colStkGroupPointAmount1.AppearanceCell.Options.UseFont = True
        colStkGroupPointAmount1.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14!)
        colStkGroupPointAmount1.AppearanceHeader.Options.UseFont = True
        colStkGroupPointAmount1.FieldName = "StkGroupPointAmount"
        colStkGroupPointAmount1.Name = "colStkGroupPointAmount1"
        '
        'colMinimumPrice1
        '
        colMinimumPrice1.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14!)
        colMinimumPrice1.AppearanceCell.Options.UseFont = True
        colMinimumPrice1.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14!)
        colMinimumPrice1.AppearanceHeader.Options.UseFont = True
        colMinimumPrice1.FieldName = "MinimumPrice"
        colMinimumPrice1.Name = "colMinimumPrice1"
        '
        'colPromoPrice1
        '
		colPromoPrice1.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14!)
		colPromoPrice1.AppearanceCell.Options.UseFont = True
		colPromoPrice1.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14!)
        colPromoPrice1.AppearanceHeader.Options.UseFont = True
        colPromoPrice1.FieldName = "PromoPrice"
        colPromoPrice1.Name = "colPromoPrice1"
        '
        'colSumItemTotal1
        '
        colSumItemTotal1.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14!)
        colSumItemTotal1.AppearanceCell.Options.UseFont = True
        colSumItemTotal1.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14!)
        colSumItemTotal1.AppearanceHeader.Options.UseFont = True
        colSumItemTotal1.FieldName = "SumItemTotal"
        colSumItemTotal1.Name = "colSumItemTotal1"
        '
        'colSumUomQty1
        '
        colSumUomQty1.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14!)
        colSumUomQty1.AppearanceCell.Options.UseFont = True
        colSumUomQty1.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14!)
        colSumUomQty1.AppearanceHeader.Options.UseFont = True
        colSumUomQty1.FieldName = "SumUomQty"
        colSumUomQty1.Name = "colSumUomQty1"
        '
        'colStockGroup1
        '
        colStockGroup1.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14!)
        colStockGroup1.AppearanceCell.Options.UseFont = True
        colStockGroup1.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14!)
        colStockGroup1.AppearanceHeader.Options.UseFont = True
        colStockGroup1.FieldName = "StockGroup"
        colStockGroup1.Name = "colStockGroup1"
        '
        'colPicturePath1
        '
        colPicturePath1.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14!)
        colPicturePath1.AppearanceCell.Options.UseFont = True
        colPicturePath1.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14!)
        colPicturePath1.AppearanceHeader.Options.UseFont = True
        colPicturePath1.FieldName = "PicturePath"
        colPicturePath1.Name = "colPicturePath1"
        '
        'colIsPrint1
        '
        colIsPrint1.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14!)
        colIsPrint1.AppearanceCell.Options.UseFont = True
        colIsPrint1.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14!)
        colIsPrint1.AppearanceHeader.Options.UseFont = True
        colIsPrint1.FieldName = "IsPrint"
        colIsPrint1.Name = "colIsPrint1"
        '
        'colType2
        '
        colType2.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14!)
        colType2.AppearanceCell.Options.UseFont = True
        colType2.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14!)
        colType2.AppearanceHeader.Options.UseFont = True
        colType2.FieldName = "Type"
        colType2.Name = "colType2"
        '
        'colOrderTerminal1
        '
        colOrderTerminal1.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14!)
        colOrderTerminal1.AppearanceCell.Options.UseFont = True
        colOrderTerminal1.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14!)
        colOrderTerminal1.AppearanceHeader.Options.UseFont = True
        colOrderTerminal1.FieldName = "OrderTerminal"
        colOrderTerminal1.Name = "colOrderTerminal1"
        '
        'colRecNo1
        '
        colRecNo1.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14!)
        colRecNo1.AppearanceCell.Options.UseFont = True
        colRecNo1.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14!)
        colRecNo1.AppearanceHeader.Options.UseFont = True
        colRecNo1.FieldName = "RecNo"
        colRecNo1.Name = "colRecNo1"
        '
        'colPositionNo1
        '
        colPositionNo1.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14!)
        colPositionNo1.AppearanceCell.Options.UseFont = True
        colPositionNo1.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14!)
        colPositionNo1.AppearanceHeader.Options.UseFont = True
        colPositionNo1.FieldName = "PositionNo"
        colPositionNo1.Name = "colPositionNo1"
        '
        'colfGSTAmt2
        '
        colfGSTAmt2.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14!)
        colfGSTAmt2.AppearanceCell.Options.UseFont = True
        colfGSTAmt2.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14!)
        colfGSTAmt2.AppearanceHeader.Options.UseFont = True
        colfGSTAmt2.FieldName = "fGSTAmt"
        colfGSTAmt2.Name = "colfGSTAmt2"
        '
        'colTaxPerc1
        '
        colTaxPerc1.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14!)
        colTaxPerc1.AppearanceCell.Options.UseFont = True
        colTaxPerc1.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14!)
        colTaxPerc1.AppearanceHeader.Options.UseFont = True
        colTaxPerc1.FieldName = "TaxPerc"
        colTaxPerc1.Name = "colTaxPerc1"
        '
        'colSumfGSTAmt1
        '
        colSumfGSTAmt1.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14!)
        colSumfGSTAmt1.AppearanceCell.Options.UseFont = True
        colSumfGSTAmt1.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14!)
        colSumfGSTAmt1.AppearanceHeader.Options.UseFont = True
        colSumfGSTAmt1.FieldName = "SumfGSTAmt"
        colSumfGSTAmt1.Name = "colSumfGSTAmt1"
        '
        'colDiscQtyIsValue1
        '
        colDiscQtyIsValue1.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14!)
        colDiscQtyIsValue1.AppearanceCell.Options.UseFont = True
        colDiscQtyIsValue1.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14!)
        colDiscQtyIsValue1.AppearanceHeader.Options.UseFont = True
        colDiscQtyIsValue1.FieldName = "DiscQtyIsValue"
        colDiscQtyIsValue1.Name = "colDiscQtyIsValue1"
        '
        'colPrinter1
        '
        colPrinter1.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14!)
        colPrinter1.AppearanceCell.Options.UseFont = True
        colPrinter1.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14!)
        colPrinter1.AppearanceHeader.Options.UseFont = True
        colPrinter1.FieldName = "Printer"
        colPrinter1.Name = "colPrinter1"
        '
        'colMaxItemNo1
        '
        colMaxItemNo1.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14!)
        colMaxItemNo1.AppearanceCell.Options.UseFont = True
        colMaxItemNo1.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14!)
        colMaxItemNo1.AppearanceHeader.Options.UseFont = True
        colMaxItemNo1.FieldName = "MaxItemNo"
        colMaxItemNo1.Name = "colMaxItemNo1"
        '
        'colSumServiceAmt1
        '
        colSumServiceAmt1.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14!)
        colSumServiceAmt1.AppearanceCell.Options.UseFont = True
        colSumServiceAmt1.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14!)
        colSumServiceAmt1.AppearanceHeader.Options.UseFont = True
        colSumServiceAmt1.FieldName = "SumServiceAmt"
        colSumServiceAmt1.Name = "colSumServiceAmt1"
        '
        'colTableNo2
        '
        colTableNo2.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14!)
        colTableNo2.AppearanceCell.Options.UseFont = True
        colTableNo2.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14!)
        colTableNo2.AppearanceHeader.Options.UseFont = True
        colTableNo2.FieldName = "TableNo"
        colTableNo2.Name = "colTableNo2"
        '
        'colIsCookDone1
        '
        colIsCookDone1.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14!)
        colIsCookDone1.AppearanceCell.Options.UseFont = True
        colIsCookDone1.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14!)
        colIsCookDone1.AppearanceHeader.Options.UseFont = True
        colIsCookDone1.FieldName = "IsCookDone"
        colIsCookDone1.Name = "colIsCookDone1"
        '
        'colRefHoldSales2
        '
        colRefHoldSales2.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14!)
        colRefHoldSales2.AppearanceCell.Options.UseFont = True
        colRefHoldSales2.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14!)
        colRefHoldSales2.AppearanceHeader.Options.UseFont = True
        colRefHoldSales2.FieldName = "RefHoldSales"
        colRefHoldSales2.Name = "colRefHoldSales2"
        '
        'colRefundQty1
        '
        colRefundQty1.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14!)
        colRefundQty1.AppearanceCell.Options.UseFont = True
        colRefundQty1.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14!)
        colRefundQty1.AppearanceHeader.Options.UseFont = True
        colRefundQty1.FieldName = "RefundQty"
        colRefundQty1.Name = "colRefundQty1"
        '
        'colSmCode1
        '
        colSmCode1.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14!)
        colSmCode1.AppearanceCell.Options.UseFont = True
        colSmCode1.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14!)
        colSmCode1.AppearanceHeader.Options.UseFont = True
        colSmCode1.FieldName = "SmCode"
        colSmCode1.Name = "colSmCode1"
        '
        'colModifierGroup1
        '
        colModifierGroup1.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14!)
        colModifierGroup1.AppearanceCell.Options.UseFont = True
        colModifierGroup1.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14!)
        colModifierGroup1.AppearanceHeader.Options.UseFont = True
        colModifierGroup1.FieldName = "ModifierGroup"
        colModifierGroup1.Name = "colModifierGroup1"
        '
        'colIsDiscPrice1
        '
        colIsDiscPrice1.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14!)
        colIsDiscPrice1.AppearanceCell.Options.UseFont = True
        colIsDiscPrice1.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14!)
        colIsDiscPrice1.AppearanceHeader.Options.UseFont = True
        colIsDiscPrice1.FieldName = "IsDiscPrice"
        colIsDiscPrice1.Name = "colIsDiscPrice1"
        '
        'colItemDiscValue1
        '
        colItemDiscValue1.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14!)
        colItemDiscValue1.AppearanceCell.Options.UseFont = True
        colItemDiscValue1.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14!)
        colItemDiscValue1.AppearanceHeader.Options.UseFont = True
        colItemDiscValue1.FieldName = "ItemDiscValue"
        colItemDiscValue1.Name = "colItemDiscValue1"
        '
        'colCardGroupDiscount1
        '
        colCardGroupDiscount1.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14!)
        colCardGroupDiscount1.AppearanceCell.Options.UseFont = True
        colCardGroupDiscount1.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14!)
        colCardGroupDiscount1.AppearanceHeader.Options.UseFont = True
        colCardGroupDiscount1.FieldName = "CardGroupDiscount"
        colCardGroupDiscount1.Name = "colCardGroupDiscount1"
        '
        'colFreeDiffItemQty1
        '
        colFreeDiffItemQty1.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14!)
        colFreeDiffItemQty1.AppearanceCell.Options.UseFont = True
        colFreeDiffItemQty1.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14!)
        colFreeDiffItemQty1.AppearanceHeader.Options.UseFont = True
        colFreeDiffItemQty1.FieldName = "FreeDiffItemQty"
        colFreeDiffItemQty1.Name = "colFreeDiffItemQty1"
        '
        'colIsStkGiveFreeDiffItem1
        '
        colIsStkGiveFreeDiffItem1.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14!)
        colIsStkGiveFreeDiffItem1.AppearanceCell.Options.UseFont = True
        colIsStkGiveFreeDiffItem1.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14!)
        colIsStkGiveFreeDiffItem1.AppearanceHeader.Options.UseFont = True
        colIsStkGiveFreeDiffItem1.FieldName = "IsStkGiveFreeDiffItem"
        colIsStkGiveFreeDiffItem1.Name = "colIsStkGiveFreeDiffItem1"
        '
        'colIsFreeDiffItem1
        '
        colIsFreeDiffItem1.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14!)
        colIsFreeDiffItem1.AppearanceCell.Options.UseFont = True
        colIsFreeDiffItem1.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14!)
        colIsFreeDiffItem1.AppearanceHeader.Options.UseFont = True
        colIsFreeDiffItem1.FieldName = "IsFreeDiffItem"
        colIsFreeDiffItem1.Name = "colIsFreeDiffItem1"
        '
        'colIsRangeDisc1
        '
        colIsRangeDisc1.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14!)
        colIsRangeDisc1.AppearanceCell.Options.UseFont = True
        colIsRangeDisc1.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14!)
        colIsRangeDisc1.AppearanceHeader.Options.UseFont = True
        colIsRangeDisc1.FieldName = "IsRangeDisc"
        colIsRangeDisc1.Name = "colIsRangeDisc1"
        '
        'colRangeDiscAmt1
        '
        colRangeDiscAmt1.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14!)
        colRangeDiscAmt1.AppearanceCell.Options.UseFont = True
        colRangeDiscAmt1.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14!)
        colRangeDiscAmt1.AppearanceHeader.Options.UseFont = True
        colRangeDiscAmt1.FieldName = "RangeDiscAmt"
        colRangeDiscAmt1.Name = "colRangeDiscAmt1"
        '
        'colIsRangeDiscPercent1
        '
        colIsRangeDiscPercent1.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14!)
        colIsRangeDiscPercent1.AppearanceCell.Options.UseFont = True
        colIsRangeDiscPercent1.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14!)
        colIsRangeDiscPercent1.AppearanceHeader.Options.UseFont = True
        colIsRangeDiscPercent1.FieldName = "IsRangeDiscPercent"
        colIsRangeDiscPercent1.Name = "colIsRangeDiscPercent1"
        '
        'colRangeDiscValue1
        '
        colRangeDiscValue1.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14!)
        colRangeDiscValue1.AppearanceCell.Options.UseFont = True
        colRangeDiscValue1.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14!)
        colRangeDiscValue1.AppearanceHeader.Options.UseFont = True
        colRangeDiscValue1.FieldName = "RangeDiscValue"
        colRangeDiscValue1.Name = "colRangeDiscValue1"
        '
        'colRangeDiscNo1
        '
        colRangeDiscNo1.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14!)
        colRangeDiscNo1.AppearanceCell.Options.UseFont = True
        colRangeDiscNo1.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14!)
        colRangeDiscNo1.AppearanceHeader.Options.UseFont = True
        colRangeDiscNo1.FieldName = "RangeDiscNo"
        colRangeDiscNo1.Name = "colRangeDiscNo1"
        '
        'colsIsGSTCom1
        '
        colsIsGSTCom1.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14!)
        colsIsGSTCom1.AppearanceCell.Options.UseFont = True
        colsIsGSTCom1.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14!)
        colsIsGSTCom1.AppearanceHeader.Options.UseFont = True
        colsIsGSTCom1.FieldName = "sIsGSTCom"
        colsIsGSTCom1.Name = "colsIsGSTCom1"
        '
        'colGSTComAmt1
        '
        colGSTComAmt1.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14!)
        colGSTComAmt1.AppearanceCell.Options.UseFont = True
        colGSTComAmt1.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14!)
        colGSTComAmt1.AppearanceHeader.Options.UseFont = True
        colGSTComAmt1.FieldName = "GSTComAmt"
        colGSTComAmt1.Name = "colGSTComAmt1"
        '
        'colSumGSTComAmt1
        '
        colSumGSTComAmt1.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14!)
        colSumGSTComAmt1.AppearanceCell.Options.UseFont = True
        colSumGSTComAmt1.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14!)
        colSumGSTComAmt1.AppearanceHeader.Options.UseFont = True
        colSumGSTComAmt1.FieldName = "SumGSTComAmt"
        colSumGSTComAmt1.Name = "colSumGSTComAmt1"
        '
        'colAcDiscountCode2
        '
        colAcDiscountCode2.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14!)
        colAcDiscountCode2.AppearanceCell.Options.UseFont = True
        colAcDiscountCode2.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14!)
        colAcDiscountCode2.AppearanceHeader.Options.UseFont = True
        colAcDiscountCode2.FieldName = "AcDiscountCode"
        colAcDiscountCode2.Name = "colAcDiscountCode2"
        '
        'colNotAllowDiscount1
        '
        colNotAllowDiscount1.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14!)
        colNotAllowDiscount1.AppearanceCell.Options.UseFont = True
        colNotAllowDiscount1.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14!)
        colNotAllowDiscount1.AppearanceHeader.Options.UseFont = True
        colNotAllowDiscount1.FieldName = "NotAllowDiscount"
        colNotAllowDiscount1.Name = "colNotAllowDiscount1"
        '
        'colReason2
        '
        colReason2.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14!)
        colReason2.AppearanceCell.Options.UseFont = True
        colReason2.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14!)
        colReason2.AppearanceHeader.Options.UseFont = True
        colReason2.FieldName = "Reason"
        colReason2.Name = "colReason2"
        '
        'colVoidReason1
        '
        colVoidReason1.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14!)
        colVoidReason1.AppearanceCell.Options.UseFont = True
        colVoidReason1.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14!)
        colVoidReason1.AppearanceHeader.Options.UseFont = True
        colVoidReason1.FieldName = "VoidReason"
        colVoidReason1.Name = "colVoidReason1"
        '
        'colGrp1
        '
        colGrp1.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14!)
        colGrp1.AppearanceCell.Options.UseFont = True
        colGrp1.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14!)
        colGrp1.AppearanceHeader.Options.UseFont = True
        colGrp1.FieldName = "Grp"
        colGrp1.Name = "colGrp1"
        '
        'colPrinterGroup1
        '
        colPrinterGroup1.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14!)
        colPrinterGroup1.AppearanceCell.Options.UseFont = True
        colPrinterGroup1.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14!)
        colPrinterGroup1.AppearanceHeader.Options.UseFont = True
        colPrinterGroup1.FieldName = "PrinterGroup"
        colPrinterGroup1.Name = "colPrinterGroup1"
        '
        'colIsTradeIn1
        '
        colIsTradeIn1.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14!)
        colIsTradeIn1.AppearanceCell.Options.UseFont = True
        colIsTradeIn1.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14!)
        colIsTradeIn1.AppearanceHeader.Options.UseFont = True
        colIsTradeIn1.FieldName = "IsTradeIn"
        colIsTradeIn1.Name = "colIsTradeIn1"
        '
        'colPriceWGST1
        '
        colPriceWGST1.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14!)
        colPriceWGST1.AppearanceCell.Options.UseFont = True
        colPriceWGST1.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14!)
        colPriceWGST1.AppearanceHeader.Options.UseFont = True
        colPriceWGST1.FieldName = "PriceWGST"
        colPriceWGST1.Name = "colPriceWGST1"
        '
        'colPriceWOGST1
        '
        colPriceWOGST1.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14!)
        colPriceWOGST1.AppearanceCell.Options.UseFont = True
        colPriceWOGST1.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14!)
        colPriceWOGST1.AppearanceHeader.Options.UseFont = True
        colPriceWOGST1.FieldName = "PriceWOGST"
        colPriceWOGST1.Name = "colPriceWOGST1"
        '
        'colDiscountWGST1
        '
        colDiscountWGST1.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14!)
        colDiscountWGST1.AppearanceCell.Options.UseFont = True
        colDiscountWGST1.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14!)
        colDiscountWGST1.AppearanceHeader.Options.UseFont = True
        colDiscountWGST1.FieldName = "DiscountWGST"
        colDiscountWGST1.Name = "colDiscountWGST1"
        '
        'colDiscountWOGST1
        '
        colDiscountWOGST1.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14!)
        colDiscountWOGST1.AppearanceCell.Options.UseFont = True
        colDiscountWOGST1.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14!)
        colDiscountWOGST1.AppearanceHeader.Options.UseFont = True
        colDiscountWOGST1.FieldName = "DiscountWOGST"
        colDiscountWOGST1.Name = "colDiscountWOGST1"
        '
        'colItemTotalWGST1
        '
        colItemTotalWGST1.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14!)
        colItemTotalWGST1.AppearanceCell.Options.UseFont = True
        colItemTotalWGST1.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14!)
        colItemTotalWGST1.AppearanceHeader.Options.UseFont = True
        colItemTotalWGST1.FieldName = "ItemTotalWGST"
        colItemTotalWGST1.Name = "colItemTotalWGST1"
        '
        'colIsGstTaxExc1
        '
        colIsGstTaxExc1.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14!)
        colIsGstTaxExc1.AppearanceCell.Options.UseFont = True
        colIsGstTaxExc1.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14!)
        colIsGstTaxExc1.AppearanceHeader.Options.UseFont = True
        colIsGstTaxExc1.FieldName = "IsGstTaxExc"
        colIsGstTaxExc1.Name = "colIsGstTaxExc1"
        '
        'colAcGstTaxCode1
        '
        colAcGstTaxCode1.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14!)
        colAcGstTaxCode1.AppearanceCell.Options.UseFont = True
        colAcGstTaxCode1.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14!)
        colAcGstTaxCode1.AppearanceHeader.Options.UseFont = True
        colAcGstTaxCode1.FieldName = "AcGstTaxCode"
        colAcGstTaxCode1.Name = "colAcGstTaxCode1"
        '
        'colPriceInput1
        '
        colPriceInput1.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14!)
        colPriceInput1.AppearanceCell.Options.UseFont = True
        colPriceInput1.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14!)
        colPriceInput1.AppearanceHeader.Options.UseFont = True
        colPriceInput1.FieldName = "PriceInput"
        colPriceInput1.Name = "colPriceInput1"
        '
        'colfGstRate2
        '
        colfGstRate2.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14!)
        colfGstRate2.AppearanceCell.Options.UseFont = True
        colfGstRate2.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14!)
        colfGstRate2.AppearanceHeader.Options.UseFont = True
        colfGstRate2.FieldName = "fGstRate"
        colfGstRate2.Name = "colfGstRate2"
        '
        'LayoutControlGroup1
        '
        LayoutControlGroup1.AppearanceGroup.BackColor = System.Drawing.Color.RoyalBlue
        LayoutControlGroup1.AppearanceGroup.BorderColor = System.Drawing.Color.RoyalBlue
        LayoutControlGroup1.AppearanceGroup.Options.UseBackColor = True
        LayoutControlGroup1.AppearanceGroup.Options.UseBorderColor = True
        LayoutControlGroup1.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        LayoutControlGroup1.GroupBordersVisible = False
        LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {LayoutControlItem1, LayoutControlItem2, LayoutControlItem3})
        LayoutControlGroup1.Location = New System.Drawing.Point(0, 0)
        LayoutControlGroup1.Name = "LayoutControlGroup1"
        LayoutControlGroup1.Size = New System.Drawing.Size(701, 533)
        LayoutControlGroup1.TextVisible = False
        '
        'LayoutControlItem1
        '
        LayoutControlItem1.Control = grdMaster
        LayoutControlItem1.Location = New System.Drawing.Point(0, 126)
        LayoutControlItem1.Name = "LayoutControlItem1"
        LayoutControlItem1.Size = New System.Drawing.Size(445, 387)
        LayoutControlItem1.TextSize = New System.Drawing.Size(0, 0)
        LayoutControlItem1.TextVisible = False
        '
        'LayoutControlItem2
        '
        LayoutControlItem2.Control = grdDetail
        LayoutControlItem2.Location = New System.Drawing.Point(445, 126)
        LayoutControlItem2.Name = "LayoutControlItem2"
        LayoutControlItem2.Size = New System.Drawing.Size(236, 387)
        LayoutControlItem2.TextSize = New System.Drawing.Size(0, 0)
        LayoutControlItem2.TextVisible = False
        '
        'LayoutControlItem3
        '
        LayoutControlItem3.Control = GroupControl1
        LayoutControlItem3.Location = New System.Drawing.Point(0, 0)
        LayoutControlItem3.MaxSize = New System.Drawing.Size(0, 126)
        LayoutControlItem3.MinSize = New System.Drawing.Size(1, 126)
        LayoutControlItem3.Name = "LayoutControlItem3"
        LayoutControlItem3.Size = New System.Drawing.Size(681, 126)
        LayoutControlItem3.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        LayoutControlItem3.TextSize = New System.Drawing.Size(0, 0)
        LayoutControlItem3.TextVisible = False
        '
        'TileBarItem1
        '
        Me.TileBarItem1.AppearanceItem.Normal.BackColor = System.Drawing.Color.DarkOrange
        Me.TileBarItem1.AppearanceItem.Normal.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TileBarItem1.AppearanceItem.Normal.Options.UseBackColor = True
        Me.TileBarItem1.AppearanceItem.Normal.Options.UseFont = True
        Me.TileBarItem1.AppearanceItem.Normal.Options.UseTextOptions = True
        Me.TileBarItem1.AppearanceItem.Normal.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TileBarItem1.DropDownOptions.BeakColor = System.Drawing.Color.Empty
        TileItemElement1.Text = "Collected"
        TileItemElement1.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileItemElement2.Appearance.Normal.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TileItemElement2.Appearance.Normal.Options.UseFont = True
        TileItemElement2.Text = "0"
        TileItemElement2.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomLeft
        Me.TileBarItem1.Elements.Add(TileItemElement1)
        Me.TileBarItem1.Elements.Add(TileItemElement2)
        Me.TileBarItem1.Id = 4
        Me.TileBarItem1.ItemSize = DevExpress.XtraBars.Navigation.TileBarItemSize.Medium
        Me.TileBarItem1.Name = "TileBarItem1"
        '
        'SmartOnlineOrderList
        '
        Me.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.Appearance.Options.UseBackColor = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.GroupControl2)
		Me.Name = "SmartOnlineOrderList"
		Me.Size = New System.Drawing.Size(705, 537)
		CType(Me.grdMaster, System.ComponentModel.ISupportInitialize).EndInit()
        Me.cms_gvMaster.ResumeLayout(False)
        CType(Me.bsMaster, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FnbDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvMaster, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsDetail, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl1.ResumeLayout(False)
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        CType(Me.grdDetail, System.ComponentModel.ISupportInitialize).EndInit()
        Me.cms_gvDetail.ResumeLayout(False)
        CType(Me.gvDetail, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

	End Sub

End Class
