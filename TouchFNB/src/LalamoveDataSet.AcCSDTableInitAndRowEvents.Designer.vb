Partial Public Class LalamoveDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcCSDDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcCSDRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Private Sub InitClass()
            Me.columnDocumentNo = New Global.System.Data.DataColumn("DocumentNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentNo)
            Me.columnItemNo = New Global.System.Data.DataColumn("ItemNo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemNo)
            Me.columnStockID = New Global.System.Data.DataColumn("StockID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockID)
            Me.columnBarCode = New Global.System.Data.DataColumn("BarCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBarCode)
            Me.columnCost = New Global.System.Data.DataColumn("Cost", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCost)
            Me.columnPrice = New Global.System.Data.DataColumn("Price", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrice)
            Me.columnDiscount = New Global.System.Data.DataColumn("Discount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiscount)
            Me.columnUomQty = New Global.System.Data.DataColumn("UomQty", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUomQty)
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
            Me.columnUOM = New Global.System.Data.DataColumn("UOM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUOM)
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
            Me.columnStkDiscQty = New Global.System.Data.DataColumn("StkDiscQty", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStkDiscQty)
            Me.columnStkDiscount = New Global.System.Data.DataColumn("StkDiscount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStkDiscount)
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
            Me.columnPwpPrice = New Global.System.Data.DataColumn("PwpPrice", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPwpPrice)
            Me.columnPwpAmount = New Global.System.Data.DataColumn("PwpAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPwpAmount)
            Me.columnStkGroupPoints = New Global.System.Data.DataColumn("StkGroupPoints", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStkGroupPoints)
            Me.columnStkGroupPointAmount = New Global.System.Data.DataColumn("StkGroupPointAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStkGroupPointAmount)
            Me.columnMinimumPrice = New Global.System.Data.DataColumn("MinimumPrice", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMinimumPrice)
            Me.columnPromoPrice = New Global.System.Data.DataColumn("PromoPrice", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPromoPrice)
            Me.columnIsPrint = New Global.System.Data.DataColumn("IsPrint", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsPrint)
            Me.columnType = New Global.System.Data.DataColumn("Type", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnType)
            Me.columnOrderTerminal = New Global.System.Data.DataColumn("OrderTerminal", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOrderTerminal)
            Me.columnRecNo = New Global.System.Data.DataColumn("RecNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRecNo)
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
            Me.columnTableNo = New Global.System.Data.DataColumn("TableNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTableNo)
            Me.columnIsCookDone = New Global.System.Data.DataColumn("IsCookDone", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsCookDone)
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
            Me.columnRangeDiscAmt = New Global.System.Data.DataColumn("RangeDiscAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRangeDiscAmt)
            Me.columnIsRangeDiscPercent = New Global.System.Data.DataColumn("IsRangeDiscPercent", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsRangeDiscPercent)
            Me.columnRangeDiscValue = New Global.System.Data.DataColumn("RangeDiscValue", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRangeDiscValue)
            Me.columnRangeDiscNo = New Global.System.Data.DataColumn("RangeDiscNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRangeDiscNo)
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
            Me.columnIsGstTaxExc = New Global.System.Data.DataColumn("IsGstTaxExc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsGstTaxExc)
            Me.columnAcGstTaxCode = New Global.System.Data.DataColumn("AcGstTaxCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcGstTaxCode)
            Me.columnSumItemTotal = New Global.System.Data.DataColumn("SumItemTotal", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSumItemTotal)
            Me.columnSumUomQty = New Global.System.Data.DataColumn("SumUomQty", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSumUomQty)
            Me.columnSumfGSTAmt = New Global.System.Data.DataColumn("SumfGSTAmt", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSumfGSTAmt)
            Me.columnPriceInput = New Global.System.Data.DataColumn("PriceInput", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPriceInput)
            Me.columnfGstRate = New Global.System.Data.DataColumn("fGstRate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfGstRate)
            Me.columnStockGroup = New Global.System.Data.DataColumn("StockGroup", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockGroup)
            Me.columnPicturePath = New Global.System.Data.DataColumn("PicturePath", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPicturePath)
            Me.columnMaxItemNo = New Global.System.Data.DataColumn("MaxItemNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaxItemNo)
            Me.columnStockDescription = New Global.System.Data.DataColumn("StockDescription", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockDescription)
            Me.columnStockDescription1 = New Global.System.Data.DataColumn("StockDescription1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockDescription1)
            Me.columnStockIsSerialNumber = New Global.System.Data.DataColumn("StockIsSerialNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockIsSerialNumber)
            Me.columnStockBrand = New Global.System.Data.DataColumn("StockBrand", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockBrand)
            Me.columnDiscountPercent = New Global.System.Data.DataColumn("DiscountPercent", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiscountPercent)
            Me.columnIsManualChangedPromo = New Global.System.Data.DataColumn("IsManualChangedPromo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsManualChangedPromo)
            Me.columnMixNoOfItem = New Global.System.Data.DataColumn("MixNoOfItem", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMixNoOfItem)
            Me.columnIsPriceExclusive = New Global.System.Data.DataColumn("IsPriceExclusive", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsPriceExclusive)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnDocumentNo, Me.columnItemNo}, true))
            Me.columnDocumentNo.AllowDBNull = false
            Me.columnDocumentNo.MaxLength = 20
            Me.columnItemNo.AllowDBNull = false
            Me.columnStockID.MaxLength = 20
            Me.columnBarCode.MaxLength = 20
            Me.columnCost.DefaultValue = CType(0,Decimal)
            Me.columnPrice.DefaultValue = CType(0,Decimal)
            Me.columnDiscount.DefaultValue = CType(0,Decimal)
            Me.columnUomQty.DefaultValue = CType(0,Decimal)
            Me.columnNotes.DefaultValue = CType("",String)
            Me.columnNotes.MaxLength = 2147483647
            Me.columnCreateBy.AllowDBNull = false
            Me.columnCreateBy.MaxLength = 10
            Me.columnCreateDate.AllowDBNull = false
            Me.columnEditBy.AllowDBNull = false
            Me.columnEditBy.MaxLength = 10
            Me.columnEditDate.AllowDBNull = false
            Me.columnUOM.MaxLength = 20
            Me.columnStkPointMethod.DefaultValue = CType("0",String)
            Me.columnStkPointMethod.MaxLength = 1
            Me.columnIsWeight.DefaultValue = CType("N",String)
            Me.columnIsWeight.MaxLength = 1
            Me.columnIsPwp.DefaultValue = CType("N",String)
            Me.columnIsPwp.MaxLength = 1
            Me.columnMixID.DefaultValue = CType("",String)
            Me.columnMixID.MaxLength = 40
            Me.columnIsSent.DefaultValue = CType("N",String)
            Me.columnIsSent.MaxLength = 1
            Me.columnIsStkQty.DefaultValue = CType("N",String)
            Me.columnIsStkQty.MaxLength = 1
            Me.columnIsFreeOne.DefaultValue = CType("N",String)
            Me.columnIsFreeOne.MaxLength = 1
            Me.columnFOC.DefaultValue = CType("N",String)
            Me.columnFOC.MaxLength = 1
            Me.columnMinPriceLogin.DefaultValue = CType("",String)
            Me.columnMinPriceLogin.MaxLength = 10
            Me.columnItemAmount.DefaultValue = CType(0,Decimal)
            Me.columnItemTotal.DefaultValue = CType(0,Decimal)
            Me.columnNegativeQtyLogin.DefaultValue = CType("",String)
            Me.columnNegativeQtyLogin.MaxLength = 10
            Me.columnDiscPercent.DefaultValue = CType(0,Decimal)
            Me.columnDiscountLogin.DefaultValue = CType("",String)
            Me.columnDiscountLogin.MaxLength = 10
            Me.columnStkPoint4.DefaultValue = CType(0,Decimal)
            Me.columnStkPoints.DefaultValue = CType(0,Decimal)
            Me.columnStkPointAmt.DefaultValue = CType(0,Decimal)
            Me.columnIsWeightItem.DefaultValue = CType("N",String)
            Me.columnIsWeightItem.MaxLength = 1
            Me.columnStkDiscQty.DefaultValue = CType(0,Decimal)
            Me.columnStkDiscount.DefaultValue = CType(0,Decimal)
            Me.columnDiscountPromo.DefaultValue = CType(0,Decimal)
            Me.columnDiscountQtyDisc.DefaultValue = CType(0,Decimal)
            Me.columnDiscountMixMatch.DefaultValue = CType(0,Decimal)
            Me.columnDiscountPWP.DefaultValue = CType(0,Decimal)
            Me.columnMixDiscount.DefaultValue = CType(0,Decimal)
            Me.columnDiscountUser.DefaultValue = CType(0,Decimal)
            Me.columnFreeOneQty.DefaultValue = CType(0,Integer)
            Me.columnPwpPrice.DefaultValue = CType(0,Decimal)
            Me.columnPwpAmount.DefaultValue = CType(0,Decimal)
            Me.columnStkGroupPoints.DefaultValue = CType(0,Decimal)
            Me.columnStkGroupPointAmount.DefaultValue = CType(0,Decimal)
            Me.columnMinimumPrice.DefaultValue = CType(0,Decimal)
            Me.columnPromoPrice.DefaultValue = CType(0,Decimal)
            Me.columnIsPrint.DefaultValue = CType("N",String)
            Me.columnIsPrint.MaxLength = 1
            Me.columnType.MaxLength = 50
            Me.columnOrderTerminal.MaxLength = 10
            Me.columnRecNo.DefaultValue = CType("",String)
            Me.columnRecNo.MaxLength = 5
            Me.columnfGSTAmt.DefaultValue = CType(0,Decimal)
            Me.columnTaxPerc.DefaultValue = CType(0,Decimal)
            Me.columnDiscQtyIsValue.DefaultValue = CType("N",String)
            Me.columnDiscQtyIsValue.MaxLength = 1
            Me.columnPrinter.DefaultValue = CType(0,Integer)
            Me.columnTableNo.MaxLength = 20
            Me.columnIsCookDone.DefaultValue = CType("N",String)
            Me.columnIsCookDone.MaxLength = 1
            Me.columnRefHoldSales.MaxLength = 20
            Me.columnRefundQty.DefaultValue = CType(0,Decimal)
            Me.columnSmCode.MaxLength = 20
            Me.columnModifierGroup.MaxLength = 50
            Me.columnItemDiscValue.DefaultValue = CType(0,Decimal)
            Me.columnCardGroupDiscount.DefaultValue = CType(0,Decimal)
            Me.columnFreeDiffItemQty.DefaultValue = CType(0,Decimal)
            Me.columnIsStkGiveFreeDiffItem.DefaultValue = CType("N",String)
            Me.columnIsStkGiveFreeDiffItem.MaxLength = 1
            Me.columnIsFreeDiffItem.DefaultValue = CType("N",String)
            Me.columnIsFreeDiffItem.MaxLength = 1
            Me.columnIsRangeDisc.MaxLength = 1
            Me.columnRangeDiscAmt.DefaultValue = CType(0,Decimal)
            Me.columnIsRangeDiscPercent.DefaultValue = CType("0",String)
            Me.columnIsRangeDiscPercent.MaxLength = 1
            Me.columnRangeDiscValue.DefaultValue = CType(0,Decimal)
            Me.columnRangeDiscNo.MaxLength = 20
            Me.columnsIsGSTCom.DefaultValue = CType("N",String)
            Me.columnsIsGSTCom.MaxLength = 1
            Me.columnGSTComAmt.DefaultValue = CType(0,Decimal)
            Me.columnAcDiscountCode.MaxLength = 10
            Me.columnNotAllowDiscount.DefaultValue = CType("N",String)
            Me.columnNotAllowDiscount.MaxLength = 1
            Me.columnReason.MaxLength = 100
            Me.columnVoidReason.MaxLength = 100
            Me.columnIsTradeIn.DefaultValue = CType("N",String)
            Me.columnIsTradeIn.MaxLength = 1
            Me.columnPriceWGST.DefaultValue = CType(0,Decimal)
            Me.columnPriceWOGST.DefaultValue = CType(0,Decimal)
            Me.columnDiscountWGST.DefaultValue = CType(0,Decimal)
            Me.columnDiscountWOGST.DefaultValue = CType(0,Decimal)
            Me.columnItemTotalWGST.DefaultValue = CType(0,Decimal)
            Me.columnIsGstTaxExc.DefaultValue = CType("N",String)
            Me.columnIsGstTaxExc.MaxLength = 1
            Me.columnAcGstTaxCode.MaxLength = 10
            Me.columnSumItemTotal.ReadOnly = true
            Me.columnSumUomQty.ReadOnly = true
            Me.columnSumfGSTAmt.ReadOnly = true
            Me.columnPriceInput.DefaultValue = CType(0,Decimal)
            Me.columnfGstRate.DefaultValue = CType(0,Decimal)
            Me.columnMaxItemNo.ReadOnly = true
            Me.columnStockIsSerialNumber.MaxLength = 1
            Me.columnDiscountPercent.DefaultValue = CType("",String)
            Me.columnIsManualChangedPromo.DefaultValue = CType("N",String)
            Me.columnIsManualChangedPromo.MaxLength = 1
            Me.columnMixNoOfItem.DefaultValue = CType(0,Decimal)
            Me.columnIsPriceExclusive.MaxLength = 1
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Function NewAcCSDRow() As AcCSDRow
            Return CType(Me.NewRow,AcCSDRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AcCSDRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AcCSDRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Private Sub InitExpressions()
            Me.SumItemTotalColumn.Expression = "Sum(ItemTotal)"
            Me.SumUomQtyColumn.Expression = "Sum(UomQty)"
            Me.SumfGSTAmtColumn.Expression = "Sum(fGSTAmt)"
            Me.MaxItemNoColumn.Expression = "Max(ItemNo)"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent AcCSDRowChanged(Me, New AcCSDRowChangeEvent(CType(e.Row,AcCSDRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent AcCSDRowChanging(Me, New AcCSDRowChangeEvent(CType(e.Row,AcCSDRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent AcCSDRowDeleted(Me, New AcCSDRowChangeEvent(CType(e.Row,AcCSDRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent AcCSDRowDeleting(Me, New AcCSDRowChangeEvent(CType(e.Row,AcCSDRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub RemoveAcCSDRow(ByVal row As AcCSDRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
