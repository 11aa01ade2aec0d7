' Describes a typed in-memory table of item records keyed by the pair Code plus Uom, with price,
' cost, promotion, tax and flag columns, and a second table with column fields for a geocode query
' cache. InitClass builds the first table's columns, primary key and length limits, and it has to
' run before any row is created, because rows come from NewRowFromBuilder and read their values
' through the column fields it fills. The four row-event overrides pass each base DataTable
' notification on to a matching typed event. GetTypedTableSchema hands XML serialization a wrapper
' schema type and adds the DataSet's schema to the caller's schema set unless a matching copy is
' found there. Option Strict Off lets implicit narrowing conversions and late binding compile in
' this file.
Option Strict Off
Option Explicit On


Partial Public Class LalamoveDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcStkAllDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcStkAllRow)
        
        ''' <summary>
        ''' Builds every column in a fixed order, so each column's ordinal position and its element
        ''' order in saved XML follow the order of these Add calls; moving a line changes those
        ''' ordinals. Each column uses MappingType.Element, so it is written as a child element
        ''' rather than an attribute when the table is saved as XML. The key and the length limits
        ''' are applied only after all columns are added, because a constraint can only reference
        ''' columns that already belong to this table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Private Sub InitClass()
            ' Code and Uom are the first two columns and together form the primary key set up
            ' below; both are strings that must be present and at most 20 characters long.
            Me.columnCode = New Global.System.Data.DataColumn("Code", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCode)
            Me.columnUom = New Global.System.Data.DataColumn("Uom", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUom)
            ' IsBaseUom is a one-character string flag, and BaseUom holds a unit code of the same
            ' 20-character width as Uom; no constraint in this table ties a row's BaseUom to
            ' another row's Uom, so that link is not enforced here.
            Me.columnIsBaseUom = New Global.System.Data.DataColumn("IsBaseUom", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsBaseUom)
            Me.columnBaseUom = New Global.System.Data.DataColumn("BaseUom", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBaseUom)
            ' The three extended properties record the names used for this column's table
            ' property, its backing field and its user-facing name. Extended properties are
            ' written into the XML schema with the column, so removing them changes the saved
            ' schema but not how values are stored.
            Me.columnOperator = New Global.System.Data.DataColumn("Operator", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.columnOperator.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "OperatorColumn")
            Me.columnOperator.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnOperator")
            Me.columnOperator.ExtendedProperties.Add("Generator_UserColumnName", "Operator")
            MyBase.Columns.Add(Me.columnOperator)
            ' Conversion_Rate and the price, cost, quantity and points columns that follow are
            ' Decimal, so a value that cannot convert to Decimal is rejected when it is set on a
            ' row, and sums keep exact decimal fractions; for example 1.10 plus 2.20 gives exactly
            ' 3.30.
            Me.columnConversion_Rate = New Global.System.Data.DataColumn("Conversion_Rate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConversion_Rate)
            Me.columnUomPrice = New Global.System.Data.DataColumn("UomPrice", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUomPrice)
            Me.columnBarCode = New Global.System.Data.DataColumn("BarCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBarCode)
            Me.columnPOSPrice = New Global.System.Data.DataColumn("POSPrice", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPOSPrice)
            Me.columnDescription = New Global.System.Data.DataColumn("Description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescription)
            Me.columnDescription1 = New Global.System.Data.DataColumn("Description1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescription1)
            Me.columnCategory = New Global.System.Data.DataColumn("Category", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCategory)
            Me.columnCost = New Global.System.Data.DataColumn("Cost", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCost)
            Me.columnPrice1 = New Global.System.Data.DataColumn("Price1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrice1)
            Me.columnPrice2 = New Global.System.Data.DataColumn("Price2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrice2)
            Me.columnPrice3 = New Global.System.Data.DataColumn("Price3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrice3)
            Me.columnPrice4 = New Global.System.Data.DataColumn("Price4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrice4)
            Me.columnPrice5 = New Global.System.Data.DataColumn("Price5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrice5)
            Me.columnMargin = New Global.System.Data.DataColumn("Margin", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMargin)
            Me.columnMinimumQty = New Global.System.Data.DataColumn("MinimumQty", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMinimumQty)
            Me.columnReOrderQty = New Global.System.Data.DataColumn("ReOrderQty", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReOrderQty)
            Me.columnBalanceQty = New Global.System.Data.DataColumn("BalanceQty", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBalanceQty)
            Me.columnNotes = New Global.System.Data.DataColumn("Notes", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNotes)
            Me.columnGrp = New Global.System.Data.DataColumn("Grp", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGrp)
            Me.columnBrand = New Global.System.Data.DataColumn("Brand", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBrand)
            Me.columnSalesAccount = New Global.System.Data.DataColumn("SalesAccount", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSalesAccount)
            Me.columnSalesReturn = New Global.System.Data.DataColumn("SalesReturn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSalesReturn)
            Me.columnColour = New Global.System.Data.DataColumn("Colour", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColour)
            Me.columnSizes = New Global.System.Data.DataColumn("Sizes", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSizes)
            Me.columnMinimumPrice = New Global.System.Data.DataColumn("MinimumPrice", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMinimumPrice)
            Me.columnUomPoints = New Global.System.Data.DataColumn("UomPoints", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUomPoints)
            Me.columnUomRedeemPoints = New Global.System.Data.DataColumn("UomRedeemPoints", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUomRedeemPoints)
            Me.columnPOSPoints = New Global.System.Data.DataColumn("POSPoints", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPOSPoints)
            Me.columnPOSRedeemPoints = New Global.System.Data.DataColumn("POSRedeemPoints", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPOSRedeemPoints)
            Me.columnISBN = New Global.System.Data.DataColumn("ISBN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnISBN)
            Me.columnPwp = New Global.System.Data.DataColumn("Pwp", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPwp)
            ' PwpDate and the other date columns use the Date type, so each holds a full date and
            ' time value; since none of them sets a DefaultValue, a date that was never assigned
            ' reads as DBNull rather than a default date.
            Me.columnPwpDate = New Global.System.Data.DataColumn("PwpDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPwpDate)
            Me.columnUomPwpAmount = New Global.System.Data.DataColumn("UomPwpAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUomPwpAmount)
            Me.columnUomPwpPrice = New Global.System.Data.DataColumn("UomPwpPrice", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUomPwpPrice)
            Me.columnPOSPwpAmount = New Global.System.Data.DataColumn("POSPwpAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPOSPwpAmount)
            Me.columnPOSPwpPrice = New Global.System.Data.DataColumn("POSPwpPrice", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPOSPwpPrice)
            Me.columnMixID = New Global.System.Data.DataColumn("MixID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMixID)
            Me.columnDiscQty = New Global.System.Data.DataColumn("DiscQty", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiscQty)
            Me.columnDiscount = New Global.System.Data.DataColumn("Discount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiscount)
            Me.columnDownloadBal = New Global.System.Data.DataColumn("DownloadBal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDownloadBal)
            Me.columnCalcBal = New Global.System.Data.DataColumn("CalcBal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCalcBal)
            Me.columnUomIsFreeOne = New Global.System.Data.DataColumn("UomIsFreeOne", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUomIsFreeOne)
            Me.columnPOSIsFreeOne = New Global.System.Data.DataColumn("POSIsFreeOne", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPOSIsFreeOne)
            Me.columnPromoPrice = New Global.System.Data.DataColumn("PromoPrice", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPromoPrice)
            Me.columnPromoStaTime = New Global.System.Data.DataColumn("PromoStaTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPromoStaTime)
            Me.columnPromoEndTime = New Global.System.Data.DataColumn("PromoEndTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPromoEndTime)
            Me.columnIsSerial = New Global.System.Data.DataColumn("IsSerial", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsSerial)
            Me.columnIsWeightItem = New Global.System.Data.DataColumn("IsWeightItem", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsWeightItem)
            Me.columnStkStaDate = New Global.System.Data.DataColumn("StkStaDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStkStaDate)
            Me.columnPwpEndDate = New Global.System.Data.DataColumn("PwpEndDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPwpEndDate)
            Me.columnFreeStaDate = New Global.System.Data.DataColumn("FreeStaDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFreeStaDate)
            Me.columnFreeEndDate = New Global.System.Data.DataColumn("FreeEndDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFreeEndDate)
            Me.columnChPriceExc = New Global.System.Data.DataColumn("ChPriceExc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChPriceExc)
            Me.columnCounter = New Global.System.Data.DataColumn("Counter", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCounter)
            Me.columnEditDate = New Global.System.Data.DataColumn("EditDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEditDate)
            Me.columnMixStaDate = New Global.System.Data.DataColumn("MixStaDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMixStaDate)
            Me.columnMixEndDate = New Global.System.Data.DataColumn("MixEndDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMixEndDate)
            ' MixNoOfItem is the only Integer column in the table, while the other count-like
            ' columns such as MinimumQty and DiscQty are Decimal, so fractional quantities are
            ' possible there but not here.
            Me.columnMixNoOfItem = New Global.System.Data.DataColumn("MixNoOfItem", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMixNoOfItem)
            Me.columnMixDiscount = New Global.System.Data.DataColumn("MixDiscount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMixDiscount)
            Me.columnPicturePath = New Global.System.Data.DataColumn("PicturePath", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPicturePath)
            Me.columnTax = New Global.System.Data.DataColumn("Tax", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTax)
            Me.columnArticleNo = New Global.System.Data.DataColumn("ArticleNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArticleNo)
            Me.columnDiscQtyIsValue = New Global.System.Data.DataColumn("DiscQtyIsValue", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiscQtyIsValue)
            Me.columnActive = New Global.System.Data.DataColumn("Active", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActive)
            Me.columnNextModifierGroup = New Global.System.Data.DataColumn("NextModifierGroup", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNextModifierGroup)
            Me.columnCreateBy = New Global.System.Data.DataColumn("CreateBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCreateBy)
            Me.columnEditBy = New Global.System.Data.DataColumn("EditBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEditBy)
            Me.columnCreateDate = New Global.System.Data.DataColumn("CreateDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCreateDate)
            Me.columnIsFromICenter = New Global.System.Data.DataColumn("IsFromICenter", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsFromICenter)
            Me.columnIsStkGiveFreeDiffItem = New Global.System.Data.DataColumn("IsStkGiveFreeDiffItem", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsStkGiveFreeDiffItem)
            Me.columnIsFreeDiffItem = New Global.System.Data.DataColumn("IsFreeDiffItem", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsFreeDiffItem)
            Me.columnFreeDiffItemStaDate = New Global.System.Data.DataColumn("FreeDiffItemStaDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFreeDiffItemStaDate)
            Me.columnFreeDiffItemEndDate = New Global.System.Data.DataColumn("FreeDiffItemEndDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFreeDiffItemEndDate)
            Me.columnGiveFreeDiffItemStaDate = New Global.System.Data.DataColumn("GiveFreeDiffItemStaDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGiveFreeDiffItemStaDate)
            Me.columnGiveFreeDiffItemEndDate = New Global.System.Data.DataColumn("GiveFreeDiffItemEndDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGiveFreeDiffItemEndDate)
            Me.columnRangeDiscStaDate = New Global.System.Data.DataColumn("RangeDiscStaDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRangeDiscStaDate)
            Me.columnRangeDiscEndDate = New Global.System.Data.DataColumn("RangeDiscEndDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRangeDiscEndDate)
            Me.columnIsRangeDisc = New Global.System.Data.DataColumn("IsRangeDisc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsRangeDisc)
            ' The field name columnsIsGSTCom keeps the leading lowercase s of the column name
            ' sIsGSTCom, so a lookup of this column by name must use sIsGSTCom, not IsGSTCom.
            Me.columnsIsGSTCom = New Global.System.Data.DataColumn("sIsGSTCom", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsIsGSTCom)
            Me.columnNotAllowDiscount = New Global.System.Data.DataColumn("NotAllowDiscount", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNotAllowDiscount)
            Me.columnAcGstTaxCodeSupply = New Global.System.Data.DataColumn("AcGstTaxCodeSupply", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcGstTaxCodeSupply)
            Me.columnIsEnableServiceCharge = New Global.System.Data.DataColumn("IsEnableServiceCharge", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsEnableServiceCharge)
            Me.columnPrinterGroup = New Global.System.Data.DataColumn("PrinterGroup", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrinterGroup)
            ' These four inclusive flags cover Price2 through Price5 only; this table has no
            ' matching flag column for Price1.
            Me.columnStockPrice2IsGSTInclusive = New Global.System.Data.DataColumn("StockPrice2IsGSTInclusive", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockPrice2IsGSTInclusive)
            Me.columnStockPrice3IsGSTInclusive = New Global.System.Data.DataColumn("StockPrice3IsGSTInclusive", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockPrice3IsGSTInclusive)
            Me.columnStockPrice4IsGSTInclusive = New Global.System.Data.DataColumn("StockPrice4IsGSTInclusive", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockPrice4IsGSTInclusive)
            Me.columnStockPrice5IsGSTInclusive = New Global.System.Data.DataColumn("StockPrice5IsGSTInclusive", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockPrice5IsGSTInclusive)
            Me.columnStockIsOpenQuantity = New Global.System.Data.DataColumn("StockIsOpenQuantity", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockIsOpenQuantity)
            Me.columnStockIsSerialNumber = New Global.System.Data.DataColumn("StockIsSerialNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockIsSerialNumber)
            Me.columnAcTaxIDSupplySST = New Global.System.Data.DataColumn("AcTaxIDSupplySST", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcTaxIDSupplySST)
            Me.columnIsEnableQuantityAlertLevelOnSell_Company = New Global.System.Data.DataColumn("IsEnableQuantityAlertLevelOnSell_Company", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsEnableQuantityAlertLevelOnSell_Company)
            Me.columnIsEnableQuantityAlertLevelOnSell_Location = New Global.System.Data.DataColumn("IsEnableQuantityAlertLevelOnSell_Location", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsEnableQuantityAlertLevelOnSell_Location)
            ' Declares Code plus Uom as a unique pair and, through the final True argument, as the
            ' table's primary key. Adding a second row with the same Code and Uom raises a
            ' ConstraintException, while one Code under different units is allowed; for example
            ' Code A with Uom PCS and Code A with Uom BOX can both exist. Rows.Find on this table
            ' then takes the two key values in this column order.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCode, Me.columnUom}, true))
            ' The key columns refuse DBNull, so a new row needs both Code and Uom assigned before
            ' it is added to the table, or the add fails.
            Me.columnCode.AllowDBNull = false
            Me.columnCode.MaxLength = 20
            Me.columnUom.AllowDBNull = false
            Me.columnUom.MaxLength = 20
            ' MaxLength applies only to string columns, and a longer value is rejected with an
            ' exception when it is assigned; a one-character flag column such as IsBaseUom
            ' therefore accepts a single character and nothing longer.
            Me.columnIsBaseUom.MaxLength = 1
            Me.columnBaseUom.MaxLength = 20
            Me.columnOperator.MaxLength = 1
            Me.columnBarCode.MaxLength = 20
            Me.columnDescription.MaxLength = 100
            Me.columnDescription1.MaxLength = 100
            Me.columnCategory.MaxLength = 20
            ' Notes carries a far larger limit than any other string column, so it is the only
            ' string column here not held to a short length.
            Me.columnNotes.MaxLength = 1073741823
            Me.columnGrp.MaxLength = 20
            Me.columnBrand.MaxLength = 20
            Me.columnSalesAccount.MaxLength = 10
            Me.columnSalesReturn.MaxLength = 10
            Me.columnColour.MaxLength = 20
            Me.columnSizes.MaxLength = 20
            Me.columnISBN.MaxLength = 30
            Me.columnPwp.MaxLength = 1
            Me.columnMixID.MaxLength = 20
            Me.columnUomIsFreeOne.MaxLength = 1
            Me.columnPOSIsFreeOne.MaxLength = 1
            Me.columnIsSerial.MaxLength = 1
            Me.columnIsWeightItem.MaxLength = 1
            Me.columnChPriceExc.MaxLength = 1
            Me.columnCounter.MaxLength = 10
            Me.columnPicturePath.MaxLength = 500
            Me.columnArticleNo.MaxLength = 20
            Me.columnDiscQtyIsValue.MaxLength = 1
            Me.columnActive.MaxLength = 1
            Me.columnNextModifierGroup.MaxLength = 50
            Me.columnCreateBy.MaxLength = 20
            Me.columnEditBy.MaxLength = 20
            Me.columnIsFromICenter.MaxLength = 1
            Me.columnIsStkGiveFreeDiffItem.MaxLength = 1
            Me.columnIsFreeDiffItem.MaxLength = 1
            Me.columnIsRangeDisc.MaxLength = 1
            Me.columnsIsGSTCom.MaxLength = 1
            Me.columnNotAllowDiscount.MaxLength = 1
            Me.columnAcGstTaxCodeSupply.MaxLength = 20
            ' IsEnableServiceCharge is the only column besides the two key columns that refuses
            ' DBNull, and it has no default value, so every row must set this flag before it is
            ' added to the table.
            Me.columnIsEnableServiceCharge.AllowDBNull = false
            Me.columnIsEnableServiceCharge.MaxLength = 1
            Me.columnPrinterGroup.MaxLength = 10
            Me.columnStockPrice2IsGSTInclusive.MaxLength = 1
            Me.columnStockPrice3IsGSTInclusive.MaxLength = 1
            Me.columnStockPrice4IsGSTInclusive.MaxLength = 1
            Me.columnStockPrice5IsGSTInclusive.MaxLength = 1
            Me.columnStockIsOpenQuantity.MaxLength = 1
            Me.columnStockIsSerialNumber.MaxLength = 1
            Me.columnAcTaxIDSupplySST.MaxLength = 20
            Me.columnIsEnableQuantityAlertLevelOnSell_Company.MaxLength = 1
            Me.columnIsEnableQuantityAlertLevelOnSell_Location.MaxLength = 1
        End Sub
        
        ''' <summary>
        ''' Creates a detached row that has this table's columns, ready to be filled and then added
        ''' to Rows. NewRow calls NewRowFromBuilder below, which is why the cast to AcStkAllRow
        ''' succeeds.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Function NewAcStkAllRow() As AcStkAllRow
            Return CType(Me.NewRow,AcStkAllRow)
        End Function
        
        ''' <summary>
        ''' Called by the base DataTable when it creates a row, including through NewRow and when
        ''' data is loaded, so rows created by this table are AcStkAllRow instances.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AcStkAllRow(builder)
        End Function
        
        ''' <summary>
        ''' Tells the base DataTable which class its rows are, which it uses when it builds arrays
        ''' of rows; it has to match the type NewRowFromBuilder returns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AcStkAllRow)
        End Function
        
        ''' <summary>
        ''' Raises the base RowChanged event first and the typed AcStkAllRowChanged event second, so
        ''' handlers on the untyped event run before typed handlers for the same change. e.Action is
        ''' passed through unchanged and tells handlers whether the row was added, changed,
        ''' committed or rolled back.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            ' Testing the event's backing field skips building the typed event arguments when no
            ' handler is attached; the cast of e.Row relies on rows of this table being
            ' AcStkAllRow, as NewRowFromBuilder ensures.
            If (Not (Me.AcStkAllRowChangedEvent) Is Nothing) Then
                RaiseEvent AcStkAllRowChanged(Me, New AcStkAllRowChangeEvent(CType(e.Row,AcStkAllRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Runs before a change is applied to the row, with the base event first and the typed
        ''' event second; an exception thrown by a handler on either event stops the change.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.AcStkAllRowChangingEvent) Is Nothing) Then
                RaiseEvent AcStkAllRowChanging(Me, New AcStkAllRowChangeEvent(CType(e.Row,AcStkAllRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Fires after a row has been deleted; reading a deleted row's current values throws, so
        ''' handlers that need the row's data must read DataRowVersion.Original.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.AcStkAllRowDeletedEvent) Is Nothing) Then
                RaiseEvent AcStkAllRowDeleted(Me, New AcStkAllRowChangeEvent(CType(e.Row,AcStkAllRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Fires before a deletion takes effect, base event first and typed event second, while the
        ''' row's values can still be read; a handler that throws prevents the deletion.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.AcStkAllRowDeletingEvent) Is Nothing) Then
                RaiseEvent AcStkAllRowDeleting(Me, New AcStkAllRowChangeEvent(CType(e.Row,AcStkAllRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Rows.Remove takes the row out of the table entirely instead of leaving it in the Deleted
        ''' state, so no pending deletion remains for a later save of changes to pick up; the row's
        ''' own Delete method is the call that keeps the deletion tracked.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub RemoveAcStkAllRow(ByVal row As AcStkAllRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Supplies the schema type for this table when it is serialized to XML. It returns a
        ''' complex type whose content is any number of elements from the XML Schema namespace
        ''' followed by one diffgram element, with two fixed attributes naming the DataSet namespace
        ''' and this table type, and it also makes sure the DataSet's own schema is present in xs.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' This DataSet instance is created only to read its Namespace and its serializable
            ' schema; none of its data is used.
            Dim ds As LalamoveDataSet = New LalamoveDataSet()
            ' The first wildcard admits zero or more elements from the XML Schema namespace, that
            ' is an inline schema; Decimal.MaxValue is the MaxOccurs value that marks an unbounded
            ' count, and Lax processing validates these elements only where a matching declaration
            ' is known.
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            ' The second wildcard requires exactly one element from the diffgram namespace, since
            ' MinOccurs is 1 and MaxOccurs keeps its default of 1; this is the element that
            ' carries the table's rows in diffgram form.
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            ' The fixed namespace attribute ties the type to the DataSet's namespace, so a reader
            ' can match serialized content to this DataSet.
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            ' tableTypeName is fixed to the table class name, so the receiving side can tell which
            ' typed table the content belongs to.
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "AcStkAllDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' GetSchemaSerializable returns the whole DataSet schema; the check below avoids
            ' adding another copy when xs already holds schemas for the same target namespace.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                ' Both schemas are written to memory streams so they can be compared as bytes
                ' rather than by structure.
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' The DataSet schema is written once into s1, while s2 is reused for each
                    ' candidate schema in the namespace.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' SetLength(0) clears the previous candidate's bytes before the next one
                        ' is written, so s2 holds only the current schema.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Streams of different length cannot match, so the byte scan runs only
                        ' when the lengths agree; for example a 1200-byte candidate against a
                        ' 1250-byte DataSet schema is skipped at once.
                        If (s1.Length = s2.Length) Then
                            ' Both positions are rewound because the Write calls left each stream
                            ' positioned at its end.
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Reads one byte from each stream per pass and stops at the end of s1
                            ' or at the first differing pair; both reads sit in the same test, so
                            ' the two positions advance together.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 is taken as a match, and the function returns
                            ' without adding dsSchema; a Return inside Try still runs the Finally
                            ' block, so both streams are closed.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The streams are closed whether the loop returns early, ends without a match
                    ' or a Write call throws.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when xs has no schema for the namespace or no candidate matched; dsSchema is
            ' added, and the same wrapper type is returned in both branches.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class GoogleMapApiGeoCodeQueryCacheDataTable
        Inherits Global.System.Data.TypedTableBase(Of GoogleMapApiGeoCodeQueryCacheRow)
        
        ''' <summary>
        ''' Holds the id column once assigned; until then the field is Nothing, and any member that
        ''' reads it earlier gets a null reference.
        ''' </summary>
        Private columnid As Global.System.Data.DataColumn
        
        Private columnQueryAddress As Global.System.Data.DataColumn
        
        Private columnGeocodeResponseJSON As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' EntryDate is the last of the four column fields this table declares, next to id,
        ''' QueryAddress and GeocodeResponseJSON, each likewise Nothing until assigned.
        ''' </summary>
        Private columnEntryDate As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' All four row events of this table are declared with the same handler type, so one
        ''' handler method can be attached to any of them; Changing is meant to fire before a row
        ''' change is applied and Changed after it.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event GoogleMapApiGeoCodeQueryCacheRowChanging As GoogleMapApiGeoCodeQueryCacheRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event GoogleMapApiGeoCodeQueryCacheRowChanged As GoogleMapApiGeoCodeQueryCacheRowChangeEventHandler
        
        ''' <summary>
        ''' Deleting and Deleted bracket a row deletion in the same way, one before it takes effect
        ''' and one after.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event GoogleMapApiGeoCodeQueryCacheRowDeleting As GoogleMapApiGeoCodeQueryCacheRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event GoogleMapApiGeoCodeQueryCacheRowDeleted As GoogleMapApiGeoCodeQueryCacheRowChangeEventHandler
        
    End Class
    
End Class
