Partial Public Class FNBDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcCSDDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcCSDRow)
        
        Private columnDocumentNo As Global.System.Data.DataColumn
        
        Private columnItemNo As Global.System.Data.DataColumn
        
        Private columnStockID As Global.System.Data.DataColumn
        
        Private columnBarCode As Global.System.Data.DataColumn
        
        Private columnCost As Global.System.Data.DataColumn
        
        Private columnPrice As Global.System.Data.DataColumn
        
        Private columnDiscount As Global.System.Data.DataColumn
        
        Private columnUomQty As Global.System.Data.DataColumn
        
        Private columnNotes As Global.System.Data.DataColumn
        
        Private columnCreateBy As Global.System.Data.DataColumn
        
        Private columnCreateDate As Global.System.Data.DataColumn
        
        Private columnEditBy As Global.System.Data.DataColumn
        
        Private columnEditDate As Global.System.Data.DataColumn
        
        Private columnUOM As Global.System.Data.DataColumn
        
        Private columnStkPointMethod As Global.System.Data.DataColumn
        
        Private columnIsWeight As Global.System.Data.DataColumn
        
        Private columnIsPwp As Global.System.Data.DataColumn
        
        Private columnMixID As Global.System.Data.DataColumn
        
        Private columnIsSent As Global.System.Data.DataColumn
        
        Private columnIsStkQty As Global.System.Data.DataColumn
        
        Private columnIsFreeOne As Global.System.Data.DataColumn
        
        Private columnFOC As Global.System.Data.DataColumn
        
        Private columnMinPriceLogin As Global.System.Data.DataColumn
        
        Private columnItemAmount As Global.System.Data.DataColumn
        
        Private columnItemTotal As Global.System.Data.DataColumn
        
        Private columnNegativeQtyLogin As Global.System.Data.DataColumn
        
        Private columnDiscPercent As Global.System.Data.DataColumn
        
        Private columnDiscountLogin As Global.System.Data.DataColumn
        
        Private columnStkPoint4 As Global.System.Data.DataColumn
        
        Private columnStkPoints As Global.System.Data.DataColumn
        
        Private columnStkPointAmt As Global.System.Data.DataColumn
        
        Private columnIsWeightItem As Global.System.Data.DataColumn
        
        Private columnStkDiscQty As Global.System.Data.DataColumn
        
        Private columnStkDiscount As Global.System.Data.DataColumn
        
        Private columnDiscountPromo As Global.System.Data.DataColumn
        
        Private columnDiscountQtyDisc As Global.System.Data.DataColumn
        
        Private columnDiscountMixMatch As Global.System.Data.DataColumn
        
        Private columnDiscountPWP As Global.System.Data.DataColumn
        
        Private columnMixDiscount As Global.System.Data.DataColumn
        
        Private columnDiscountUser As Global.System.Data.DataColumn
        
        Private columnFreeOneQty As Global.System.Data.DataColumn
        
        Private columnPwpPrice As Global.System.Data.DataColumn
        
        Private columnPwpAmount As Global.System.Data.DataColumn
        
        Private columnStkGroupPoints As Global.System.Data.DataColumn
        
        Private columnStkGroupPointAmount As Global.System.Data.DataColumn
        
        Private columnMinimumPrice As Global.System.Data.DataColumn
        
        Private columnPromoPrice As Global.System.Data.DataColumn
        
        Private columnIsPrint As Global.System.Data.DataColumn
        
        Private columnType As Global.System.Data.DataColumn
        
        Private columnOrderTerminal As Global.System.Data.DataColumn
        
        Private columnRecNo As Global.System.Data.DataColumn
        
        Private columnPositionNo As Global.System.Data.DataColumn
        
        Private columnfGSTAmt As Global.System.Data.DataColumn
        
        Private columnTaxPerc As Global.System.Data.DataColumn
        
        Private columnDiscQtyIsValue As Global.System.Data.DataColumn
        
        Private columnPrinter As Global.System.Data.DataColumn
        
        Private columnTableNo As Global.System.Data.DataColumn
        
        Private columnIsCookDone As Global.System.Data.DataColumn
        
        Private columnRefHoldSales As Global.System.Data.DataColumn
        
        Private columnRefundQty As Global.System.Data.DataColumn
        
        Private columnSmCode As Global.System.Data.DataColumn
        
        Private columnModifierGroup As Global.System.Data.DataColumn
        
        Private columnIsDiscPrice As Global.System.Data.DataColumn
        
        Private columnItemDiscValue As Global.System.Data.DataColumn
        
        Private columnCardGroupDiscount As Global.System.Data.DataColumn
        
        Private columnFreeDiffItemQty As Global.System.Data.DataColumn
        
        Private columnIsStkGiveFreeDiffItem As Global.System.Data.DataColumn
        
        Private columnIsFreeDiffItem As Global.System.Data.DataColumn
        
        Private columnIsRangeDisc As Global.System.Data.DataColumn
        
        Private columnRangeDiscAmt As Global.System.Data.DataColumn
        
        Private columnIsRangeDiscPercent As Global.System.Data.DataColumn
        
        Private columnRangeDiscValue As Global.System.Data.DataColumn
        
        Private columnRangeDiscNo As Global.System.Data.DataColumn
        
        Private columnsIsGSTCom As Global.System.Data.DataColumn
        
        Private columnGSTComAmt As Global.System.Data.DataColumn
        
        Private columnAcDiscountCode As Global.System.Data.DataColumn
        
        Private columnNotAllowDiscount As Global.System.Data.DataColumn
        
        Private columnReason As Global.System.Data.DataColumn
        
        Private columnVoidReason As Global.System.Data.DataColumn
        
        Private columnIsTradeIn As Global.System.Data.DataColumn
        
        Private columnPriceWGST As Global.System.Data.DataColumn
        
        Private columnPriceWOGST As Global.System.Data.DataColumn
        
        Private columnDiscountWGST As Global.System.Data.DataColumn
        
        Private columnDiscountWOGST As Global.System.Data.DataColumn
        
        Private columnItemTotalWGST As Global.System.Data.DataColumn
        
        Private columnIsGstTaxExc As Global.System.Data.DataColumn
        
        Private columnAcGstTaxCode As Global.System.Data.DataColumn
        
        Private columnSumItemTotal As Global.System.Data.DataColumn
        
        Private columnSumUomQty As Global.System.Data.DataColumn
        
        Private columnSumfGSTAmt As Global.System.Data.DataColumn
        
        Private columnPriceInput As Global.System.Data.DataColumn
        
        Private columnfGstRate As Global.System.Data.DataColumn
        
        Private columnStockGroup As Global.System.Data.DataColumn
        
        Private columnPicturePath As Global.System.Data.DataColumn
        
        Private columnMaxItemNo As Global.System.Data.DataColumn
        
        Private columnStockDescription As Global.System.Data.DataColumn
        
        Private columnStockDescription1 As Global.System.Data.DataColumn
        
        Private columnStockIsSerialNumber As Global.System.Data.DataColumn
        
        Private columnStockBrand As Global.System.Data.DataColumn
        
        Private columnDiscountPercent As Global.System.Data.DataColumn
        
        Private columnIsManualChangedPromo As Global.System.Data.DataColumn
        
        Private columnMixNoOfItem As Global.System.Data.DataColumn
        
        Private columnIsPriceExclusive As Global.System.Data.DataColumn
        
        Private columnItemBasePoint As Global.System.Data.DataColumn
        
        Private columnItemBonusPoint As Global.System.Data.DataColumn
        
        Private columnSumItemBasePoint As Global.System.Data.DataColumn
        
        Private columnSumItemBonusPoint As Global.System.Data.DataColumn
        
        Private columnAcINCardBonusPointPlanMID As Global.System.Data.DataColumn
        
        Private columnItemBonusPointMultiplier As Global.System.Data.DataColumn
        
        Private columnZ001 As Global.System.Data.DataColumn
        
        Private columnZ001DiscPerQty As Global.System.Data.DataColumn
        
        Private columnZ001PromoPrice As Global.System.Data.DataColumn
        
        Private columnZ002 As Global.System.Data.DataColumn
        
        Private columnZ002DiscPerQty As Global.System.Data.DataColumn
        
        Private columnZ002PromoPrice As Global.System.Data.DataColumn
        
        Private columnZ003 As Global.System.Data.DataColumn
        
        Private columnZ003BuyID As Global.System.Data.DataColumn
        
        Private columnZ003GetID As Global.System.Data.DataColumn
        
        Private columnZ003DiscPerQty As Global.System.Data.DataColumn
        
        Private columnZ003PromoPrice As Global.System.Data.DataColumn
        
        Private columnZ003PromoQty As Global.System.Data.DataColumn
        
        Private columnZ004 As Global.System.Data.DataColumn
        
        Private columnZ004FixDiscAmt As Global.System.Data.DataColumn
        
        Private columnZ004HighestPromoPrice As Global.System.Data.DataColumn
        
        Private columnZ004PromoQty As Global.System.Data.DataColumn
        
        Private columnZ004Tier As Global.System.Data.DataColumn
        
        Private columnZ004TierDiscPerQty As Global.System.Data.DataColumn
        
        Private columnZ004TierPromoPrice As Global.System.Data.DataColumn
        
        Private columnZ004TierPromoQty As Global.System.Data.DataColumn
        
        Private columnZ005 As Global.System.Data.DataColumn
        
        Private columnZ005BuyID As Global.System.Data.DataColumn
        
        Private columnZ005GetID As Global.System.Data.DataColumn
        
        Private columnZ005DiscPerQty As Global.System.Data.DataColumn
        
        Private columnZ005PromoPrice As Global.System.Data.DataColumn
        
        Private columnZ005PromoQty As Global.System.Data.DataColumn
        
        Private columnZ006 As Global.System.Data.DataColumn
        
        Private columnZ006BuyID As Global.System.Data.DataColumn
        
        Private columnZ006GetID As Global.System.Data.DataColumn
        
        Private columnZ006PromoQty As Global.System.Data.DataColumn
        
        Private columnItemPromoQty As Global.System.Data.DataColumn
        
        Private columnStockPriceGlobal As Global.System.Data.DataColumn
        
        Private columnStockPriceGlobalTotal As Global.System.Data.DataColumn
        
        Private columnPromotionType As Global.System.Data.DataColumn
        
        Private columnPosCost As Global.System.Data.DataColumn
        
        Private columnZ007 As Global.System.Data.DataColumn
        
        Private columnZ007FixDiscAmt As Global.System.Data.DataColumn
        
        Private columnZ008 As Global.System.Data.DataColumn
        
        Private columnZ008GetID As Global.System.Data.DataColumn
        
        Private columnZ008DiscPerQty As Global.System.Data.DataColumn
        
        Private columnZ008PromoPrice As Global.System.Data.DataColumn
        
        Private columnZ008PromoQty As Global.System.Data.DataColumn
        
        Private columnZ007Auto As Global.System.Data.DataColumn
        
        Private columnZ007AutoFixDiscAmt As Global.System.Data.DataColumn
        
        Private columnZ004GetID As Global.System.Data.DataColumn
        
        Private columnIsManualDiscount As Global.System.Data.DataColumn
        
        Private columnIsManualChangePrice As Global.System.Data.DataColumn
        
        Private columnItemPriceDefault As Global.System.Data.DataColumn
        
        Private columnZ006BuyQty As Global.System.Data.DataColumn
        
        Private columnZ003BuyQty As Global.System.Data.DataColumn
        
        Private columnPOSPrice As Global.System.Data.DataColumn
        
        Private columnIsRefund As Global.System.Data.DataColumn
        
        Private columnIsPoisonCCategoryItem As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnDocumentNo = MyBase.Columns("DocumentNo")
            Me.columnItemNo = MyBase.Columns("ItemNo")
            Me.columnStockID = MyBase.Columns("StockID")
            Me.columnBarCode = MyBase.Columns("BarCode")
            Me.columnCost = MyBase.Columns("Cost")
            Me.columnPrice = MyBase.Columns("Price")
            Me.columnDiscount = MyBase.Columns("Discount")
            Me.columnUomQty = MyBase.Columns("UomQty")
            Me.columnNotes = MyBase.Columns("Notes")
            Me.columnCreateBy = MyBase.Columns("CreateBy")
            Me.columnCreateDate = MyBase.Columns("CreateDate")
            Me.columnEditBy = MyBase.Columns("EditBy")
            Me.columnEditDate = MyBase.Columns("EditDate")
            Me.columnUOM = MyBase.Columns("UOM")
            Me.columnStkPointMethod = MyBase.Columns("StkPointMethod")
            Me.columnIsWeight = MyBase.Columns("IsWeight")
            Me.columnIsPwp = MyBase.Columns("IsPwp")
            Me.columnMixID = MyBase.Columns("MixID")
            Me.columnIsSent = MyBase.Columns("IsSent")
            Me.columnIsStkQty = MyBase.Columns("IsStkQty")
            Me.columnIsFreeOne = MyBase.Columns("IsFreeOne")
            Me.columnFOC = MyBase.Columns("FOC")
            Me.columnMinPriceLogin = MyBase.Columns("MinPriceLogin")
            Me.columnItemAmount = MyBase.Columns("ItemAmount")
            Me.columnItemTotal = MyBase.Columns("ItemTotal")
            Me.columnNegativeQtyLogin = MyBase.Columns("NegativeQtyLogin")
            Me.columnDiscPercent = MyBase.Columns("DiscPercent")
            Me.columnDiscountLogin = MyBase.Columns("DiscountLogin")
            Me.columnStkPoint4 = MyBase.Columns("StkPoint4")
            Me.columnStkPoints = MyBase.Columns("StkPoints")
            Me.columnStkPointAmt = MyBase.Columns("StkPointAmt")
            Me.columnIsWeightItem = MyBase.Columns("IsWeightItem")
            Me.columnStkDiscQty = MyBase.Columns("StkDiscQty")
            Me.columnStkDiscount = MyBase.Columns("StkDiscount")
            Me.columnDiscountPromo = MyBase.Columns("DiscountPromo")
            Me.columnDiscountQtyDisc = MyBase.Columns("DiscountQtyDisc")
            Me.columnDiscountMixMatch = MyBase.Columns("DiscountMixMatch")
            Me.columnDiscountPWP = MyBase.Columns("DiscountPWP")
            Me.columnMixDiscount = MyBase.Columns("MixDiscount")
            Me.columnDiscountUser = MyBase.Columns("DiscountUser")
            Me.columnFreeOneQty = MyBase.Columns("FreeOneQty")
            Me.columnPwpPrice = MyBase.Columns("PwpPrice")
            Me.columnPwpAmount = MyBase.Columns("PwpAmount")
            Me.columnStkGroupPoints = MyBase.Columns("StkGroupPoints")
            Me.columnStkGroupPointAmount = MyBase.Columns("StkGroupPointAmount")
            Me.columnMinimumPrice = MyBase.Columns("MinimumPrice")
            Me.columnPromoPrice = MyBase.Columns("PromoPrice")
            Me.columnIsPrint = MyBase.Columns("IsPrint")
            Me.columnType = MyBase.Columns("Type")
            Me.columnOrderTerminal = MyBase.Columns("OrderTerminal")
            Me.columnRecNo = MyBase.Columns("RecNo")
            Me.columnPositionNo = MyBase.Columns("PositionNo")
            Me.columnfGSTAmt = MyBase.Columns("fGSTAmt")
            Me.columnTaxPerc = MyBase.Columns("TaxPerc")
            Me.columnDiscQtyIsValue = MyBase.Columns("DiscQtyIsValue")
            Me.columnPrinter = MyBase.Columns("Printer")
            Me.columnTableNo = MyBase.Columns("TableNo")
            Me.columnIsCookDone = MyBase.Columns("IsCookDone")
            Me.columnRefHoldSales = MyBase.Columns("RefHoldSales")
            Me.columnRefundQty = MyBase.Columns("RefundQty")
            Me.columnSmCode = MyBase.Columns("SmCode")
            Me.columnModifierGroup = MyBase.Columns("ModifierGroup")
            Me.columnIsDiscPrice = MyBase.Columns("IsDiscPrice")
            Me.columnItemDiscValue = MyBase.Columns("ItemDiscValue")
            Me.columnCardGroupDiscount = MyBase.Columns("CardGroupDiscount")
            Me.columnFreeDiffItemQty = MyBase.Columns("FreeDiffItemQty")
            Me.columnIsStkGiveFreeDiffItem = MyBase.Columns("IsStkGiveFreeDiffItem")
            Me.columnIsFreeDiffItem = MyBase.Columns("IsFreeDiffItem")
            Me.columnIsRangeDisc = MyBase.Columns("IsRangeDisc")
            Me.columnRangeDiscAmt = MyBase.Columns("RangeDiscAmt")
            Me.columnIsRangeDiscPercent = MyBase.Columns("IsRangeDiscPercent")
            Me.columnRangeDiscValue = MyBase.Columns("RangeDiscValue")
            Me.columnRangeDiscNo = MyBase.Columns("RangeDiscNo")
            Me.columnsIsGSTCom = MyBase.Columns("sIsGSTCom")
            Me.columnGSTComAmt = MyBase.Columns("GSTComAmt")
            Me.columnAcDiscountCode = MyBase.Columns("AcDiscountCode")
            Me.columnNotAllowDiscount = MyBase.Columns("NotAllowDiscount")
            Me.columnReason = MyBase.Columns("Reason")
            Me.columnVoidReason = MyBase.Columns("VoidReason")
            Me.columnIsTradeIn = MyBase.Columns("IsTradeIn")
            Me.columnPriceWGST = MyBase.Columns("PriceWGST")
            Me.columnPriceWOGST = MyBase.Columns("PriceWOGST")
            Me.columnDiscountWGST = MyBase.Columns("DiscountWGST")
            Me.columnDiscountWOGST = MyBase.Columns("DiscountWOGST")
            Me.columnItemTotalWGST = MyBase.Columns("ItemTotalWGST")
            Me.columnIsGstTaxExc = MyBase.Columns("IsGstTaxExc")
            Me.columnAcGstTaxCode = MyBase.Columns("AcGstTaxCode")
            Me.columnSumItemTotal = MyBase.Columns("SumItemTotal")
            Me.columnSumUomQty = MyBase.Columns("SumUomQty")
            Me.columnSumfGSTAmt = MyBase.Columns("SumfGSTAmt")
            Me.columnPriceInput = MyBase.Columns("PriceInput")
            Me.columnfGstRate = MyBase.Columns("fGstRate")
            Me.columnStockGroup = MyBase.Columns("StockGroup")
            Me.columnPicturePath = MyBase.Columns("PicturePath")
            Me.columnMaxItemNo = MyBase.Columns("MaxItemNo")
            Me.columnStockDescription = MyBase.Columns("StockDescription")
            Me.columnStockDescription1 = MyBase.Columns("StockDescription1")
            Me.columnStockIsSerialNumber = MyBase.Columns("StockIsSerialNumber")
            Me.columnStockBrand = MyBase.Columns("StockBrand")
            Me.columnDiscountPercent = MyBase.Columns("DiscountPercent")
            Me.columnIsManualChangedPromo = MyBase.Columns("IsManualChangedPromo")
            Me.columnMixNoOfItem = MyBase.Columns("MixNoOfItem")
            Me.columnIsPriceExclusive = MyBase.Columns("IsPriceExclusive")
            Me.columnItemBasePoint = MyBase.Columns("ItemBasePoint")
            Me.columnItemBonusPoint = MyBase.Columns("ItemBonusPoint")
            Me.columnSumItemBasePoint = MyBase.Columns("SumItemBasePoint")
            Me.columnSumItemBonusPoint = MyBase.Columns("SumItemBonusPoint")
            Me.columnAcINCardBonusPointPlanMID = MyBase.Columns("AcINCardBonusPointPlanMID")
            Me.columnItemBonusPointMultiplier = MyBase.Columns("ItemBonusPointMultiplier")
            Me.columnZ001 = MyBase.Columns("Z001")
            Me.columnZ001DiscPerQty = MyBase.Columns("Z001DiscPerQty")
            Me.columnZ001PromoPrice = MyBase.Columns("Z001PromoPrice")
            Me.columnZ002 = MyBase.Columns("Z002")
            Me.columnZ002DiscPerQty = MyBase.Columns("Z002DiscPerQty")
            Me.columnZ002PromoPrice = MyBase.Columns("Z002PromoPrice")
            Me.columnZ003 = MyBase.Columns("Z003")
            Me.columnZ003BuyID = MyBase.Columns("Z003BuyID")
            Me.columnZ003GetID = MyBase.Columns("Z003GetID")
            Me.columnZ003DiscPerQty = MyBase.Columns("Z003DiscPerQty")
            Me.columnZ003PromoPrice = MyBase.Columns("Z003PromoPrice")
            Me.columnZ003PromoQty = MyBase.Columns("Z003PromoQty")
            Me.columnZ004 = MyBase.Columns("Z004")
            Me.columnZ004FixDiscAmt = MyBase.Columns("Z004FixDiscAmt")
            Me.columnZ004HighestPromoPrice = MyBase.Columns("Z004HighestPromoPrice")
            Me.columnZ004PromoQty = MyBase.Columns("Z004PromoQty")
            Me.columnZ004Tier = MyBase.Columns("Z004Tier")
            Me.columnZ004TierDiscPerQty = MyBase.Columns("Z004TierDiscPerQty")
            Me.columnZ004TierPromoPrice = MyBase.Columns("Z004TierPromoPrice")
            Me.columnZ004TierPromoQty = MyBase.Columns("Z004TierPromoQty")
            Me.columnZ005 = MyBase.Columns("Z005")
            Me.columnZ005BuyID = MyBase.Columns("Z005BuyID")
            Me.columnZ005GetID = MyBase.Columns("Z005GetID")
            Me.columnZ005DiscPerQty = MyBase.Columns("Z005DiscPerQty")
            Me.columnZ005PromoPrice = MyBase.Columns("Z005PromoPrice")
            Me.columnZ005PromoQty = MyBase.Columns("Z005PromoQty")
            Me.columnZ006 = MyBase.Columns("Z006")
            Me.columnZ006BuyID = MyBase.Columns("Z006BuyID")
            Me.columnZ006GetID = MyBase.Columns("Z006GetID")
            Me.columnZ006PromoQty = MyBase.Columns("Z006PromoQty")
            Me.columnItemPromoQty = MyBase.Columns("ItemPromoQty")
            Me.columnStockPriceGlobal = MyBase.Columns("StockPriceGlobal")
            Me.columnStockPriceGlobalTotal = MyBase.Columns("StockPriceGlobalTotal")
            Me.columnPromotionType = MyBase.Columns("PromotionType")
            Me.columnPosCost = MyBase.Columns("PosCost")
            Me.columnZ007 = MyBase.Columns("Z007")
            Me.columnZ007FixDiscAmt = MyBase.Columns("Z007FixDiscAmt")
            Me.columnZ008 = MyBase.Columns("Z008")
            Me.columnZ008GetID = MyBase.Columns("Z008GetID")
            Me.columnZ008DiscPerQty = MyBase.Columns("Z008DiscPerQty")
            Me.columnZ008PromoPrice = MyBase.Columns("Z008PromoPrice")
            Me.columnZ008PromoQty = MyBase.Columns("Z008PromoQty")
            Me.columnZ007Auto = MyBase.Columns("Z007Auto")
            Me.columnZ007AutoFixDiscAmt = MyBase.Columns("Z007AutoFixDiscAmt")
            Me.columnZ004GetID = MyBase.Columns("Z004GetID")
            Me.columnIsManualDiscount = MyBase.Columns("IsManualDiscount")
            Me.columnIsManualChangePrice = MyBase.Columns("IsManualChangePrice")
            Me.columnItemPriceDefault = MyBase.Columns("ItemPriceDefault")
            Me.columnZ006BuyQty = MyBase.Columns("Z006BuyQty")
            Me.columnZ003BuyQty = MyBase.Columns("Z003BuyQty")
            Me.columnPOSPrice = MyBase.Columns("POSPrice")
            Me.columnIsRefund = MyBase.Columns("IsRefund")
            Me.columnIsPoisonCCategoryItem = MyBase.Columns("IsPoisonCCategoryItem")
            Me.columnAcStockPoisonCCategoryID = MyBase.Columns("AcStockPoisonCCategoryID")
            Me.columnIsEnableReminderForPOS = MyBase.Columns("IsEnableReminderForPOS")
            Me.columnAcINCardPointExemptID = MyBase.Columns("AcINCardPointExemptID")
        End Sub
        
    End Class
    
End Class
