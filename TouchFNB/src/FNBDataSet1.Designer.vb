Partial Public Class FNBDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcCIDDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcCIDRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnDocumentNo = MyBase.Columns("DocumentNo")
            Me.columnItemNo = MyBase.Columns("ItemNo")
            Me.columnStockID = MyBase.Columns("StockID")
            Me.columnQty = MyBase.Columns("Qty")
            Me.columnCost = MyBase.Columns("Cost")
            Me.columnPrice = MyBase.Columns("Price")
            Me.columnDiscount = MyBase.Columns("Discount")
            Me.columnNotes = MyBase.Columns("Notes")
            Me.columnCreateBy = MyBase.Columns("CreateBy")
            Me.columnCreateDate = MyBase.Columns("CreateDate")
            Me.columnEditBy = MyBase.Columns("EditBy")
            Me.columnEditDate = MyBase.Columns("EditDate")
            Me.columnBarCode = MyBase.Columns("BarCode")
            Me.columnUOM = MyBase.Columns("UOM")
            Me.columnUomQty = MyBase.Columns("UomQty")
            Me.columnStkPoint1 = MyBase.Columns("StkPoint1")
            Me.columnStkPoint2 = MyBase.Columns("StkPoint2")
            Me.columnStkPoint3 = MyBase.Columns("StkPoint3")
            Me.columnStkPointMethod = MyBase.Columns("StkPointMethod")
            Me.columnIsWeight = MyBase.Columns("IsWeight")
            Me.columnIsPwp = MyBase.Columns("IsPwp")
            Me.columnMixID = MyBase.Columns("MixID")
            Me.columnIsSent = MyBase.Columns("IsSent")
            Me.columnIsStkQty = MyBase.Columns("IsStkQty")
            Me.columnIsFreeOne = MyBase.Columns("IsFreeOne")
            Me.columnFOC = MyBase.Columns("FOC")
            Me.columnMinPriceLogin = MyBase.Columns("MinPriceLogin")
            Me.columnRecNo = MyBase.Columns("RecNo")
            Me.columnItemAmount = MyBase.Columns("ItemAmount")
            Me.columnItemTotal = MyBase.Columns("ItemTotal")
            Me.columnNegativeQtyLogin = MyBase.Columns("NegativeQtyLogin")
            Me.columnDiscPercent = MyBase.Columns("DiscPercent")
            Me.columnDiscountLogin = MyBase.Columns("DiscountLogin")
            Me.columnStkPoint4 = MyBase.Columns("StkPoint4")
            Me.columnStkPoints = MyBase.Columns("StkPoints")
            Me.columnStkPointAmt = MyBase.Columns("StkPointAmt")
            Me.columnIsWeightItem = MyBase.Columns("IsWeightItem")
            Me.columnMinimumPrice = MyBase.Columns("MinimumPrice")
            Me.columnPromoPrice = MyBase.Columns("PromoPrice")
            Me.columnStkDiscQty = MyBase.Columns("StkDiscQty")
            Me.columnStkDiscount = MyBase.Columns("StkDiscount")
            Me.columnPwpPrice = MyBase.Columns("PwpPrice")
            Me.columnPwpAmount = MyBase.Columns("PwpAmount")
            Me.columnDiscountPromo = MyBase.Columns("DiscountPromo")
            Me.columnDiscountQtyDisc = MyBase.Columns("DiscountQtyDisc")
            Me.columnDiscountMixMatch = MyBase.Columns("DiscountMixMatch")
            Me.columnDiscountPWP = MyBase.Columns("DiscountPWP")
            Me.columnMixDiscount = MyBase.Columns("MixDiscount")
            Me.columnDiscountUser = MyBase.Columns("DiscountUser")
            Me.columnFreeOneQty = MyBase.Columns("FreeOneQty")
            Me.columnStkGroupPoints = MyBase.Columns("StkGroupPoints")
            Me.columnStkGroupPointAmount = MyBase.Columns("StkGroupPointAmount")
            Me.columnIsPrint = MyBase.Columns("IsPrint")
            Me.columnType = MyBase.Columns("Type")
            Me.columnOrderTerminal = MyBase.Columns("OrderTerminal")
            Me.columnPositionNo = MyBase.Columns("PositionNo")
            Me.columnfGSTAmt = MyBase.Columns("fGSTAmt")
            Me.columnTaxPerc = MyBase.Columns("TaxPerc")
            Me.columnDiscQtyIsValue = MyBase.Columns("DiscQtyIsValue")
            Me.columnPrinter = MyBase.Columns("Printer")
            Me.columnKitchenItemPrintCount = MyBase.Columns("KitchenItemPrintCount")
            Me.columnTableNo = MyBase.Columns("TableNo")
            Me.columnIsCookDone = MyBase.Columns("IsCookDone")
            Me.columnIsCookProgress = MyBase.Columns("IsCookProgress")
            Me.columnKitchenWaitTime = MyBase.Columns("KitchenWaitTime")
            Me.columnKitchenProgressTime = MyBase.Columns("KitchenProgressTime")
            Me.columnRefHoldSales = MyBase.Columns("RefHoldSales")
            Me.columnRefundQty = MyBase.Columns("RefundQty")
            Me.columnSmCode = MyBase.Columns("SmCode")
            Me.columnModifierGroup = MyBase.Columns("ModifierGroup")
            Me.columnIsDiscPrice = MyBase.Columns("IsDiscPrice")
            Me.columnItemDiscValue = MyBase.Columns("ItemDiscValue")
            Me.columnPrintLineNo = MyBase.Columns("PrintLineNo")
            Me.columnItemProgressBy = MyBase.Columns("ItemProgressBy")
            Me.columnItemProgressDate = MyBase.Columns("ItemProgressDate")
            Me.columnItemDoneBy = MyBase.Columns("ItemDoneBy")
            Me.columnItemDoneDate = MyBase.Columns("ItemDoneDate")
            Me.columnItemUndoBy = MyBase.Columns("ItemUndoBy")
            Me.columnItemUndoDate = MyBase.Columns("ItemUndoDate")
            Me.columnIsModifier = MyBase.Columns("IsModifier")
            Me.columnCardGroupDiscount = MyBase.Columns("CardGroupDiscount")
            Me.columnFreeDiffItemQty = MyBase.Columns("FreeDiffItemQty")
            Me.columnIsStkGiveFreeDiffItem = MyBase.Columns("IsStkGiveFreeDiffItem")
            Me.columnIsFreeDiffItem = MyBase.Columns("IsFreeDiffItem")
            Me.columnIsRangeDisc = MyBase.Columns("IsRangeDisc")
            Me.columnRangeDiscNo = MyBase.Columns("RangeDiscNo")
            Me.columnRangeDiscAmt = MyBase.Columns("RangeDiscAmt")
            Me.columnRangeDiscValue = MyBase.Columns("RangeDiscValue")
            Me.columnIsRangeDiscPercent = MyBase.Columns("IsRangeDiscPercent")
            Me.columnsIsGSTCom = MyBase.Columns("sIsGSTCom")
            Me.columnGSTComAmt = MyBase.Columns("GSTComAmt")
            Me.columnAcDiscountCode = MyBase.Columns("AcDiscountCode")
            Me.columnNotAllowDiscount = MyBase.Columns("NotAllowDiscount")
            Me.columnReason = MyBase.Columns("Reason")
            Me.columnVoidReason = MyBase.Columns("VoidReason")
            Me.columnIsTradeIn = MyBase.Columns("IsTradeIn")
            Me.columnIsGstTaxExc = MyBase.Columns("IsGstTaxExc")
            Me.columnAcGstTaxCode = MyBase.Columns("AcGstTaxCode")
            Me.columnPriceWGST = MyBase.Columns("PriceWGST")
            Me.columnPriceWOGST = MyBase.Columns("PriceWOGST")
            Me.columnDiscountWGST = MyBase.Columns("DiscountWGST")
            Me.columnDiscountWOGST = MyBase.Columns("DiscountWOGST")
            Me.columnItemTotalWGST = MyBase.Columns("ItemTotalWGST")
            Me.columnPriceInput = MyBase.Columns("PriceInput")
            Me.columnfGstRate = MyBase.Columns("fGstRate")
            Me.columnMixNoOfItem = MyBase.Columns("MixNoOfItem")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Private Sub InitClass()
            Me.columnDocumentNo = New Global.System.Data.DataColumn("DocumentNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentNo)
            Me.columnItemNo = New Global.System.Data.DataColumn("ItemNo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemNo)
            Me.columnStockID = New Global.System.Data.DataColumn("StockID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockID)
            Me.columnQty = New Global.System.Data.DataColumn("Qty", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQty)
            Me.columnCost = New Global.System.Data.DataColumn("Cost", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCost)
            Me.columnPrice = New Global.System.Data.DataColumn("Price", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrice)
            Me.columnDiscount = New Global.System.Data.DataColumn("Discount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiscount)
            Me.columnNotes = New Global.System.Data.DataColumn("Notes", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNotes)
            Me.columnCreateBy = New Global.System.Data.DataColumn("CreateBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCreateBy)
            Me.columnCreateDate = New Global.System.Data.DataColumn("CreateDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCreateDate)
            Me.columnEditBy = New Global.System.Data.DataColumn("EditBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEditBy)
            Me.columnEditDate = New Global.System.Data.DataColumn("EditDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEditDate)
            Me.columnBarCode = New Global.System.Data.DataColumn("BarCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBarCode)
            Me.columnUOM = New Global.System.Data.DataColumn("UOM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUOM)
            Me.columnUomQty = New Global.System.Data.DataColumn("UomQty", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUomQty)
            Me.columnStkPoint1 = New Global.System.Data.DataColumn("StkPoint1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStkPoint1)
            Me.columnStkPoint2 = New Global.System.Data.DataColumn("StkPoint2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStkPoint2)
            Me.columnStkPoint3 = New Global.System.Data.DataColumn("StkPoint3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStkPoint3)
            Me.columnStkPointMethod = New Global.System.Data.DataColumn("StkPointMethod", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStkPointMethod)
            Me.columnIsWeight = New Global.System.Data.DataColumn("IsWeight", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsWeight)
            Me.columnIsPwp = New Global.System.Data.DataColumn("IsPwp", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsPwp)
            Me.columnMixID = New Global.System.Data.DataColumn("MixID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMixID)
            Me.columnIsSent = New Global.System.Data.DataColumn("IsSent", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsSent)
            Me.columnIsStkQty = New Global.System.Data.DataColumn("IsStkQty", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsStkQty)
            Me.columnIsFreeOne = New Global.System.Data.DataColumn("IsFreeOne", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsFreeOne)
            Me.columnFOC = New Global.System.Data.DataColumn("FOC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFOC)
            Me.columnMinPriceLogin = New Global.System.Data.DataColumn("MinPriceLogin", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMinPriceLogin)
            Me.columnRecNo = New Global.System.Data.DataColumn("RecNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRecNo)
            Me.columnItemAmount = New Global.System.Data.DataColumn("ItemAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemAmount)
            Me.columnItemTotal = New Global.System.Data.DataColumn("ItemTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemTotal)
            Me.columnNegativeQtyLogin = New Global.System.Data.DataColumn("NegativeQtyLogin", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNegativeQtyLogin)
            Me.columnDiscPercent = New Global.System.Data.DataColumn("DiscPercent", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiscPercent)
            Me.columnDiscountLogin = New Global.System.Data.DataColumn("DiscountLogin", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiscountLogin)
            Me.columnStkPoint4 = New Global.System.Data.DataColumn("StkPoint4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStkPoint4)
            Me.columnStkPoints = New Global.System.Data.DataColumn("StkPoints", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStkPoints)
            Me.columnStkPointAmt = New Global.System.Data.DataColumn("StkPointAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStkPointAmt)
            Me.columnIsWeightItem = New Global.System.Data.DataColumn("IsWeightItem", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsWeightItem)
            Me.columnMinimumPrice = New Global.System.Data.DataColumn("MinimumPrice", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMinimumPrice)
            Me.columnPromoPrice = New Global.System.Data.DataColumn("PromoPrice", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPromoPrice)
            Me.columnStkDiscQty = New Global.System.Data.DataColumn("StkDiscQty", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStkDiscQty)
            Me.columnStkDiscount = New Global.System.Data.DataColumn("StkDiscount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStkDiscount)
            Me.columnPwpPrice = New Global.System.Data.DataColumn("PwpPrice", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPwpPrice)
            Me.columnPwpAmount = New Global.System.Data.DataColumn("PwpAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPwpAmount)
            Me.columnDiscountPromo = New Global.System.Data.DataColumn("DiscountPromo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiscountPromo)
            Me.columnDiscountQtyDisc = New Global.System.Data.DataColumn("DiscountQtyDisc", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiscountQtyDisc)
            Me.columnDiscountMixMatch = New Global.System.Data.DataColumn("DiscountMixMatch", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiscountMixMatch)
            Me.columnDiscountPWP = New Global.System.Data.DataColumn("DiscountPWP", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiscountPWP)
            Me.columnMixDiscount = New Global.System.Data.DataColumn("MixDiscount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMixDiscount)
            Me.columnDiscountUser = New Global.System.Data.DataColumn("DiscountUser", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiscountUser)
            Me.columnFreeOneQty = New Global.System.Data.DataColumn("FreeOneQty", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFreeOneQty)
            Me.columnStkGroupPoints = New Global.System.Data.DataColumn("StkGroupPoints", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStkGroupPoints)
            Me.columnStkGroupPointAmount = New Global.System.Data.DataColumn("StkGroupPointAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStkGroupPointAmount)
            Me.columnIsPrint = New Global.System.Data.DataColumn("IsPrint", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsPrint)
            Me.columnType = New Global.System.Data.DataColumn("Type", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnType)
            Me.columnOrderTerminal = New Global.System.Data.DataColumn("OrderTerminal", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOrderTerminal)
            Me.columnPositionNo = New Global.System.Data.DataColumn("PositionNo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPositionNo)
            Me.columnfGSTAmt = New Global.System.Data.DataColumn("fGSTAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfGSTAmt)
            Me.columnTaxPerc = New Global.System.Data.DataColumn("TaxPerc", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaxPerc)
            Me.columnDiscQtyIsValue = New Global.System.Data.DataColumn("DiscQtyIsValue", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiscQtyIsValue)
            Me.columnPrinter = New Global.System.Data.DataColumn("Printer", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrinter)
            Me.columnKitchenItemPrintCount = New Global.System.Data.DataColumn("KitchenItemPrintCount", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKitchenItemPrintCount)
            Me.columnTableNo = New Global.System.Data.DataColumn("TableNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTableNo)
            Me.columnIsCookDone = New Global.System.Data.DataColumn("IsCookDone", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsCookDone)
            Me.columnIsCookProgress = New Global.System.Data.DataColumn("IsCookProgress", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsCookProgress)
            Me.columnKitchenWaitTime = New Global.System.Data.DataColumn("KitchenWaitTime", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKitchenWaitTime)
            Me.columnKitchenProgressTime = New Global.System.Data.DataColumn("KitchenProgressTime", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKitchenProgressTime)
            Me.columnRefHoldSales = New Global.System.Data.DataColumn("RefHoldSales", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRefHoldSales)
            Me.columnRefundQty = New Global.System.Data.DataColumn("RefundQty", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRefundQty)
            Me.columnSmCode = New Global.System.Data.DataColumn("SmCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSmCode)
            Me.columnModifierGroup = New Global.System.Data.DataColumn("ModifierGroup", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnModifierGroup)
            Me.columnIsDiscPrice = New Global.System.Data.DataColumn("IsDiscPrice", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsDiscPrice)
            Me.columnItemDiscValue = New Global.System.Data.DataColumn("ItemDiscValue", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemDiscValue)
            Me.columnPrintLineNo = New Global.System.Data.DataColumn("PrintLineNo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrintLineNo)
            Me.columnItemProgressBy = New Global.System.Data.DataColumn("ItemProgressBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemProgressBy)
            Me.columnItemProgressDate = New Global.System.Data.DataColumn("ItemProgressDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemProgressDate)
            Me.columnItemDoneBy = New Global.System.Data.DataColumn("ItemDoneBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemDoneBy)
            Me.columnItemDoneDate = New Global.System.Data.DataColumn("ItemDoneDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemDoneDate)
            Me.columnItemUndoBy = New Global.System.Data.DataColumn("ItemUndoBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemUndoBy)
            Me.columnItemUndoDate = New Global.System.Data.DataColumn("ItemUndoDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemUndoDate)
            Me.columnIsModifier = New Global.System.Data.DataColumn("IsModifier", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsModifier)
            Me.columnCardGroupDiscount = New Global.System.Data.DataColumn("CardGroupDiscount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCardGroupDiscount)
            Me.columnFreeDiffItemQty = New Global.System.Data.DataColumn("FreeDiffItemQty", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFreeDiffItemQty)
            Me.columnIsStkGiveFreeDiffItem = New Global.System.Data.DataColumn("IsStkGiveFreeDiffItem", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsStkGiveFreeDiffItem)
            Me.columnIsFreeDiffItem = New Global.System.Data.DataColumn("IsFreeDiffItem", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsFreeDiffItem)
            Me.columnIsRangeDisc = New Global.System.Data.DataColumn("IsRangeDisc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsRangeDisc)
            Me.columnRangeDiscNo = New Global.System.Data.DataColumn("RangeDiscNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRangeDiscNo)
            Me.columnRangeDiscAmt = New Global.System.Data.DataColumn("RangeDiscAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRangeDiscAmt)
            Me.columnRangeDiscValue = New Global.System.Data.DataColumn("RangeDiscValue", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRangeDiscValue)
            Me.columnIsRangeDiscPercent = New Global.System.Data.DataColumn("IsRangeDiscPercent", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsRangeDiscPercent)
            Me.columnsIsGSTCom = New Global.System.Data.DataColumn("sIsGSTCom", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsIsGSTCom)
            Me.columnGSTComAmt = New Global.System.Data.DataColumn("GSTComAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGSTComAmt)
            Me.columnAcDiscountCode = New Global.System.Data.DataColumn("AcDiscountCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcDiscountCode)
            Me.columnNotAllowDiscount = New Global.System.Data.DataColumn("NotAllowDiscount", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNotAllowDiscount)
            Me.columnReason = New Global.System.Data.DataColumn("Reason", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReason)
            Me.columnVoidReason = New Global.System.Data.DataColumn("VoidReason", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVoidReason)
            Me.columnIsTradeIn = New Global.System.Data.DataColumn("IsTradeIn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsTradeIn)
            Me.columnIsGstTaxExc = New Global.System.Data.DataColumn("IsGstTaxExc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsGstTaxExc)
            Me.columnAcGstTaxCode = New Global.System.Data.DataColumn("AcGstTaxCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcGstTaxCode)
            Me.columnPriceWGST = New Global.System.Data.DataColumn("PriceWGST", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPriceWGST)
            Me.columnPriceWOGST = New Global.System.Data.DataColumn("PriceWOGST", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPriceWOGST)
            Me.columnDiscountWGST = New Global.System.Data.DataColumn("DiscountWGST", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiscountWGST)
            Me.columnDiscountWOGST = New Global.System.Data.DataColumn("DiscountWOGST", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiscountWOGST)
            Me.columnItemTotalWGST = New Global.System.Data.DataColumn("ItemTotalWGST", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemTotalWGST)
            Me.columnPriceInput = New Global.System.Data.DataColumn("PriceInput", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPriceInput)
            Me.columnfGstRate = New Global.System.Data.DataColumn("fGstRate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfGstRate)
            Me.columnMixNoOfItem = New Global.System.Data.DataColumn("MixNoOfItem", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMixNoOfItem)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnDocumentNo, Me.columnItemNo}, true))
            Me.columnDocumentNo.AllowDBNull = false
            Me.columnDocumentNo.MaxLength = 20
            Me.columnItemNo.AllowDBNull = false
            Me.columnStockID.MaxLength = 20
            Me.columnNotes.MaxLength = 1073741823
            Me.columnCreateBy.AllowDBNull = false
            Me.columnCreateBy.MaxLength = 10
            Me.columnCreateDate.AllowDBNull = false
            Me.columnEditBy.AllowDBNull = false
            Me.columnEditBy.MaxLength = 10
            Me.columnEditDate.AllowDBNull = false
            Me.columnBarCode.MaxLength = 20
            Me.columnUOM.MaxLength = 20
            Me.columnStkPointMethod.MaxLength = 1
            Me.columnIsWeight.MaxLength = 1
            Me.columnIsPwp.MaxLength = 1
            Me.columnMixID.MaxLength = 40
            Me.columnIsSent.MaxLength = 1
            Me.columnIsStkQty.MaxLength = 1
            Me.columnIsFreeOne.MaxLength = 1
            Me.columnFOC.MaxLength = 1
            Me.columnMinPriceLogin.MaxLength = 10
            Me.columnRecNo.MaxLength = 5
            Me.columnNegativeQtyLogin.MaxLength = 10
            Me.columnDiscountLogin.MaxLength = 10
            Me.columnIsWeightItem.MaxLength = 1
            Me.columnIsPrint.MaxLength = 1
            Me.columnType.MaxLength = 50
            Me.columnOrderTerminal.MaxLength = 10
            Me.columnDiscQtyIsValue.MaxLength = 1
            Me.columnTableNo.MaxLength = 20
            Me.columnIsCookDone.MaxLength = 1
            Me.columnIsCookProgress.MaxLength = 1
            Me.columnRefHoldSales.MaxLength = 20
            Me.columnSmCode.MaxLength = 20
            Me.columnModifierGroup.MaxLength = 50
            Me.columnIsDiscPrice.MaxLength = 1
            Me.columnItemProgressBy.MaxLength = 10
            Me.columnItemDoneBy.MaxLength = 10
            Me.columnItemUndoBy.MaxLength = 10
            Me.columnIsModifier.MaxLength = 1
            Me.columnIsStkGiveFreeDiffItem.MaxLength = 1
            Me.columnIsFreeDiffItem.MaxLength = 1
            Me.columnIsRangeDisc.MaxLength = 1
            Me.columnRangeDiscNo.MaxLength = 20
            Me.columnIsRangeDiscPercent.MaxLength = 1
            Me.columnsIsGSTCom.MaxLength = 1
            Me.columnAcDiscountCode.MaxLength = 10
            Me.columnNotAllowDiscount.MaxLength = 1
            Me.columnReason.MaxLength = 100
            Me.columnVoidReason.MaxLength = 100
            Me.columnIsTradeIn.MaxLength = 1
            Me.columnIsGstTaxExc.MaxLength = 1
            Me.columnAcGstTaxCode.MaxLength = 10
            Me.columnMixNoOfItem.DefaultValue = CType(0,Decimal)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Function NewAcCIDRow() As AcCIDRow
            Return CType(Me.NewRow,AcCIDRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AcCIDRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AcCIDRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.AcCIDRowChangedEvent) Is Nothing) Then
                RaiseEvent AcCIDRowChanged(Me, New AcCIDRowChangeEvent(CType(e.Row,AcCIDRow), e.Action))
            End If
        End Sub
        
    End Class
    
End Class
