Partial Public Class LalamoveDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcStkAllDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcStkAllRow)
        
        Private columnCode As Global.System.Data.DataColumn
        
        Private columnUom As Global.System.Data.DataColumn
        
        Private columnIsBaseUom As Global.System.Data.DataColumn
        
        Private columnBaseUom As Global.System.Data.DataColumn
        
        Private columnOperator As Global.System.Data.DataColumn
        
        Private columnConversion_Rate As Global.System.Data.DataColumn
        
        Private columnUomPrice As Global.System.Data.DataColumn
        
        Private columnBarCode As Global.System.Data.DataColumn
        
        Private columnPOSPrice As Global.System.Data.DataColumn
        
        Private columnDescription As Global.System.Data.DataColumn
        
        Private columnDescription1 As Global.System.Data.DataColumn
        
        Private columnCategory As Global.System.Data.DataColumn
        
        Private columnCost As Global.System.Data.DataColumn
        
        Private columnPrice1 As Global.System.Data.DataColumn
        
        Private columnPrice2 As Global.System.Data.DataColumn
        
        Private columnPrice3 As Global.System.Data.DataColumn
        
        Private columnPrice4 As Global.System.Data.DataColumn
        
        Private columnPrice5 As Global.System.Data.DataColumn
        
        Private columnMargin As Global.System.Data.DataColumn
        
        Private columnMinimumQty As Global.System.Data.DataColumn
        
        Private columnReOrderQty As Global.System.Data.DataColumn
        
        Private columnBalanceQty As Global.System.Data.DataColumn
        
        Private columnNotes As Global.System.Data.DataColumn
        
        Private columnGrp As Global.System.Data.DataColumn
        
        Private columnBrand As Global.System.Data.DataColumn
        
        Private columnSalesAccount As Global.System.Data.DataColumn
        
        Private columnSalesReturn As Global.System.Data.DataColumn
        
        Private columnColour As Global.System.Data.DataColumn
        
        Private columnSizes As Global.System.Data.DataColumn
        
        Private columnMinimumPrice As Global.System.Data.DataColumn
        
        Private columnUomPoints As Global.System.Data.DataColumn
        
        Private columnUomRedeemPoints As Global.System.Data.DataColumn
        
        Private columnPOSPoints As Global.System.Data.DataColumn
        
        Private columnPOSRedeemPoints As Global.System.Data.DataColumn
        
        Private columnISBN As Global.System.Data.DataColumn
        
        Private columnPwp As Global.System.Data.DataColumn
        
        Private columnPwpDate As Global.System.Data.DataColumn
        
        Private columnUomPwpAmount As Global.System.Data.DataColumn
        
        Private columnUomPwpPrice As Global.System.Data.DataColumn
        
        Private columnPOSPwpAmount As Global.System.Data.DataColumn
        
        Private columnPOSPwpPrice As Global.System.Data.DataColumn
        
        Private columnMixID As Global.System.Data.DataColumn
        
        Private columnDiscQty As Global.System.Data.DataColumn
        
        Private columnDiscount As Global.System.Data.DataColumn
        
        Private columnDownloadBal As Global.System.Data.DataColumn
        
        Private columnCalcBal As Global.System.Data.DataColumn
        
        Private columnUomIsFreeOne As Global.System.Data.DataColumn
        
        Private columnPOSIsFreeOne As Global.System.Data.DataColumn
        
        Private columnPromoPrice As Global.System.Data.DataColumn
        
        Private columnPromoStaTime As Global.System.Data.DataColumn
        
        Private columnPromoEndTime As Global.System.Data.DataColumn
        
        Private columnIsSerial As Global.System.Data.DataColumn
        
        Private columnIsWeightItem As Global.System.Data.DataColumn
        
        Private columnStkStaDate As Global.System.Data.DataColumn
        
        Private columnPwpEndDate As Global.System.Data.DataColumn
        
        Private columnFreeStaDate As Global.System.Data.DataColumn
        
        Private columnFreeEndDate As Global.System.Data.DataColumn
        
        Private columnChPriceExc As Global.System.Data.DataColumn
        
        Private columnCounter As Global.System.Data.DataColumn
        
        Private columnEditDate As Global.System.Data.DataColumn
        
        Private columnMixStaDate As Global.System.Data.DataColumn
        
        Private columnMixEndDate As Global.System.Data.DataColumn
        
        Private columnMixNoOfItem As Global.System.Data.DataColumn
        
        Private columnMixDiscount As Global.System.Data.DataColumn
        
        Private columnPicturePath As Global.System.Data.DataColumn
        
        Private columnTax As Global.System.Data.DataColumn
        
        Private columnArticleNo As Global.System.Data.DataColumn
        
        Private columnDiscQtyIsValue As Global.System.Data.DataColumn
        
        Private columnActive As Global.System.Data.DataColumn
        
        Private columnNextModifierGroup As Global.System.Data.DataColumn
        
        Private columnCreateBy As Global.System.Data.DataColumn
        
        Private columnEditBy As Global.System.Data.DataColumn
        
        Private columnCreateDate As Global.System.Data.DataColumn
        
        Private columnIsFromICenter As Global.System.Data.DataColumn
        
        Private columnIsStkGiveFreeDiffItem As Global.System.Data.DataColumn
        
        Private columnIsFreeDiffItem As Global.System.Data.DataColumn
        
        Private columnFreeDiffItemStaDate As Global.System.Data.DataColumn
        
        Private columnFreeDiffItemEndDate As Global.System.Data.DataColumn
        
        Private columnGiveFreeDiffItemStaDate As Global.System.Data.DataColumn
        
        Private columnGiveFreeDiffItemEndDate As Global.System.Data.DataColumn
        
        Private columnRangeDiscStaDate As Global.System.Data.DataColumn
        
        Private columnRangeDiscEndDate As Global.System.Data.DataColumn
        
        Private columnIsRangeDisc As Global.System.Data.DataColumn
        
        Private columnsIsGSTCom As Global.System.Data.DataColumn
        
        Private columnNotAllowDiscount As Global.System.Data.DataColumn
        
        Private columnAcGstTaxCodeSupply As Global.System.Data.DataColumn
        
        Private columnIsEnableServiceCharge As Global.System.Data.DataColumn
        
        Private columnPrinterGroup As Global.System.Data.DataColumn
        
        Private columnStockPrice2IsGSTInclusive As Global.System.Data.DataColumn
        
        Private columnStockPrice3IsGSTInclusive As Global.System.Data.DataColumn
        
        Private columnStockPrice4IsGSTInclusive As Global.System.Data.DataColumn
        
        Private columnStockPrice5IsGSTInclusive As Global.System.Data.DataColumn
        
        Private columnStockIsOpenQuantity As Global.System.Data.DataColumn
        
        Private columnStockIsSerialNumber As Global.System.Data.DataColumn
        
        Private columnAcTaxIDSupplySST As Global.System.Data.DataColumn
        
        Private columnIsEnableQuantityAlertLevelOnSell_Company As Global.System.Data.DataColumn
        
        Private columnIsEnableQuantityAlertLevelOnSell_Location As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overloads Function AddAcStkAllRow( _
                    ByVal Code As String,  _
                    ByVal Uom As String,  _
                    ByVal IsBaseUom As String,  _
                    ByVal BaseUom As String,  _
                    ByVal _Operator As String,  _
                    ByVal Conversion_Rate As Decimal,  _
                    ByVal UomPrice As Decimal,  _
                    ByVal BarCode As String,  _
                    ByVal POSPrice As Decimal,  _
                    ByVal Description As String,  _
                    ByVal Description1 As String,  _
                    ByVal Category As String,  _
                    ByVal Cost As Decimal,  _
                    ByVal Price1 As Decimal,  _
                    ByVal Price2 As Decimal,  _
                    ByVal Price3 As Decimal,  _
                    ByVal Price4 As Decimal,  _
                    ByVal Price5 As Decimal,  _
                    ByVal Margin As Decimal,  _
                    ByVal MinimumQty As Decimal,  _
                    ByVal ReOrderQty As Decimal,  _
                    ByVal BalanceQty As Decimal,  _
                    ByVal Notes As String,  _
                    ByVal Grp As String,  _
                    ByVal Brand As String,  _
                    ByVal SalesAccount As String,  _
                    ByVal SalesReturn As String,  _
                    ByVal Colour As String,  _
                    ByVal Sizes As String,  _
                    ByVal MinimumPrice As Decimal,  _
                    ByVal UomPoints As Decimal,  _
                    ByVal UomRedeemPoints As Decimal,  _
                    ByVal POSPoints As Decimal,  _
                    ByVal POSRedeemPoints As Decimal,  _
                    ByVal ISBN As String,  _
                    ByVal Pwp As String,  _
                    ByVal PwpDate As Date,  _
                    ByVal UomPwpAmount As Decimal,  _
                    ByVal UomPwpPrice As Decimal,  _
                    ByVal POSPwpAmount As Decimal,  _
                    ByVal POSPwpPrice As Decimal,  _
                    ByVal MixID As String,  _
                    ByVal DiscQty As Decimal,  _
                    ByVal Discount As Decimal,  _
                    ByVal DownloadBal As Decimal,  _
                    ByVal CalcBal As Decimal,  _
                    ByVal UomIsFreeOne As String,  _
                    ByVal POSIsFreeOne As String,  _
                    ByVal PromoPrice As Decimal,  _
                    ByVal PromoStaTime As Date,  _
                    ByVal PromoEndTime As Date,  _
                    ByVal IsSerial As String,  _
                    ByVal IsWeightItem As String,  _
                    ByVal StkStaDate As Date,  _
                    ByVal PwpEndDate As Date,  _
                    ByVal FreeStaDate As Date,  _
                    ByVal FreeEndDate As Date,  _
                    ByVal ChPriceExc As String,  _
                    ByVal Counter As String,  _
                    ByVal EditDate As Date,  _
                    ByVal MixStaDate As Date,  _
                    ByVal MixEndDate As Date,  _
                    ByVal MixNoOfItem As Integer,  _
                    ByVal MixDiscount As Decimal,  _
                    ByVal PicturePath As String,  _
                    ByVal Tax As Decimal,  _
                    ByVal ArticleNo As String,  _
                    ByVal DiscQtyIsValue As String,  _
                    ByVal Active As String,  _
                    ByVal NextModifierGroup As String,  _
                    ByVal CreateBy As String,  _
                    ByVal EditBy As String,  _
                    ByVal CreateDate As Date,  _
                    ByVal IsFromICenter As String,  _
                    ByVal IsStkGiveFreeDiffItem As String,  _
                    ByVal IsFreeDiffItem As String,  _
                    ByVal FreeDiffItemStaDate As Date,  _
                    ByVal FreeDiffItemEndDate As Date,  _
                    ByVal GiveFreeDiffItemStaDate As Date,  _
                    ByVal GiveFreeDiffItemEndDate As Date,  _
                    ByVal RangeDiscStaDate As Date,  _
                    ByVal RangeDiscEndDate As Date,  _
                    ByVal IsRangeDisc As String,  _
                    ByVal sIsGSTCom As String,  _
                    ByVal NotAllowDiscount As String,  _
                    ByVal AcGstTaxCodeSupply As String,  _
                    ByVal IsEnableServiceCharge As String,  _
                    ByVal PrinterGroup As String,  _
                    ByVal StockPrice2IsGSTInclusive As String,  _
                    ByVal StockPrice3IsGSTInclusive As String,  _
                    ByVal StockPrice4IsGSTInclusive As String,  _
                    ByVal StockPrice5IsGSTInclusive As String,  _
                    ByVal StockIsOpenQuantity As String,  _
                    ByVal StockIsSerialNumber As String,  _
                    ByVal AcTaxIDSupplySST As String,  _
                    ByVal IsEnableQuantityAlertLevelOnSell_Company As String,  _
                    ByVal IsEnableQuantityAlertLevelOnSell_Location As String) As AcStkAllRow
            Dim rowAcStkAllRow As AcStkAllRow = CType(Me.NewRow,AcStkAllRow)
            Dim columnValuesArray() As Object = New Object() {Code, Uom, IsBaseUom, BaseUom, _Operator, Conversion_Rate, UomPrice, BarCode, POSPrice, Description, Description1, Category, Cost, Price1, Price2, Price3, Price4, Price5, Margin, MinimumQty, ReOrderQty, BalanceQty, Notes, Grp, Brand, SalesAccount, SalesReturn, Colour, Sizes, MinimumPrice, UomPoints, UomRedeemPoints, POSPoints, POSRedeemPoints, ISBN, Pwp, PwpDate, UomPwpAmount, UomPwpPrice, POSPwpAmount, POSPwpPrice, MixID, DiscQty, Discount, DownloadBal, CalcBal, UomIsFreeOne, POSIsFreeOne, PromoPrice, PromoStaTime, PromoEndTime, IsSerial, IsWeightItem, StkStaDate, PwpEndDate, FreeStaDate, FreeEndDate, ChPriceExc, Counter, EditDate, MixStaDate, MixEndDate, MixNoOfItem, MixDiscount, PicturePath, Tax, ArticleNo, DiscQtyIsValue, Active, NextModifierGroup, CreateBy, EditBy, CreateDate, IsFromICenter, IsStkGiveFreeDiffItem, IsFreeDiffItem, FreeDiffItemStaDate, FreeDiffItemEndDate, GiveFreeDiffItemStaDate, GiveFreeDiffItemEndDate, RangeDiscStaDate, RangeDiscEndDate, IsRangeDisc, sIsGSTCom, NotAllowDiscount, AcGstTaxCodeSupply, IsEnableServiceCharge, PrinterGroup, StockPrice2IsGSTInclusive, StockPrice3IsGSTInclusive, StockPrice4IsGSTInclusive, StockPrice5IsGSTInclusive, StockIsOpenQuantity, StockIsSerialNumber, AcTaxIDSupplySST, IsEnableQuantityAlertLevelOnSell_Company, IsEnableQuantityAlertLevelOnSell_Location}
            rowAcStkAllRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAcStkAllRow)
            Return rowAcStkAllRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Function FindByCodeUom(ByVal Code As String, ByVal Uom As String) As AcStkAllRow
            Return CType(Me.Rows.Find(New Object() {Code, Uom}),AcStkAllRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")> _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AcStkAllDataTable = CType(MyBase.Clone, AcStkAllDataTable)
            cln.InitVars
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")> _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AcStkAllDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")> _
        Friend Sub InitVars()
            Me.columnCode = MyBase.Columns("Code")
            Me.columnUom = MyBase.Columns("Uom")
            Me.columnIsBaseUom = MyBase.Columns("IsBaseUom")
            Me.columnBaseUom = MyBase.Columns("BaseUom")
            Me.columnOperator = MyBase.Columns("Operator")
            Me.columnConversion_Rate = MyBase.Columns("Conversion_Rate")
            Me.columnUomPrice = MyBase.Columns("UomPrice")
            Me.columnBarCode = MyBase.Columns("BarCode")
            Me.columnPOSPrice = MyBase.Columns("POSPrice")
            Me.columnDescription = MyBase.Columns("Description")
            Me.columnDescription1 = MyBase.Columns("Description1")
            Me.columnCategory = MyBase.Columns("Category")
            Me.columnCost = MyBase.Columns("Cost")
            Me.columnPrice1 = MyBase.Columns("Price1")
            Me.columnPrice2 = MyBase.Columns("Price2")
            Me.columnPrice3 = MyBase.Columns("Price3")
            Me.columnPrice4 = MyBase.Columns("Price4")
            Me.columnPrice5 = MyBase.Columns("Price5")
            Me.columnMargin = MyBase.Columns("Margin")
            Me.columnMinimumQty = MyBase.Columns("MinimumQty")
            Me.columnReOrderQty = MyBase.Columns("ReOrderQty")
            Me.columnBalanceQty = MyBase.Columns("BalanceQty")
            Me.columnNotes = MyBase.Columns("Notes")
            Me.columnGrp = MyBase.Columns("Grp")
            Me.columnBrand = MyBase.Columns("Brand")
            Me.columnSalesAccount = MyBase.Columns("SalesAccount")
            Me.columnSalesReturn = MyBase.Columns("SalesReturn")
            Me.columnColour = MyBase.Columns("Colour")
            Me.columnSizes = MyBase.Columns("Sizes")
            Me.columnMinimumPrice = MyBase.Columns("MinimumPrice")
            Me.columnUomPoints = MyBase.Columns("UomPoints")
            Me.columnUomRedeemPoints = MyBase.Columns("UomRedeemPoints")
            Me.columnPOSPoints = MyBase.Columns("POSPoints")
            Me.columnPOSRedeemPoints = MyBase.Columns("POSRedeemPoints")
            Me.columnISBN = MyBase.Columns("ISBN")
            Me.columnPwp = MyBase.Columns("Pwp")
            Me.columnPwpDate = MyBase.Columns("PwpDate")
            Me.columnUomPwpAmount = MyBase.Columns("UomPwpAmount")
            Me.columnUomPwpPrice = MyBase.Columns("UomPwpPrice")
            Me.columnPOSPwpAmount = MyBase.Columns("POSPwpAmount")
            Me.columnPOSPwpPrice = MyBase.Columns("POSPwpPrice")
            Me.columnMixID = MyBase.Columns("MixID")
            Me.columnDiscQty = MyBase.Columns("DiscQty")
            Me.columnDiscount = MyBase.Columns("Discount")
            Me.columnDownloadBal = MyBase.Columns("DownloadBal")
            Me.columnCalcBal = MyBase.Columns("CalcBal")
            Me.columnUomIsFreeOne = MyBase.Columns("UomIsFreeOne")
            Me.columnPOSIsFreeOne = MyBase.Columns("POSIsFreeOne")
            Me.columnPromoPrice = MyBase.Columns("PromoPrice")
            Me.columnPromoStaTime = MyBase.Columns("PromoStaTime")
            Me.columnPromoEndTime = MyBase.Columns("PromoEndTime")
            Me.columnIsSerial = MyBase.Columns("IsSerial")
            Me.columnIsWeightItem = MyBase.Columns("IsWeightItem")
            Me.columnStkStaDate = MyBase.Columns("StkStaDate")
            Me.columnPwpEndDate = MyBase.Columns("PwpEndDate")
            Me.columnFreeStaDate = MyBase.Columns("FreeStaDate")
            Me.columnFreeEndDate = MyBase.Columns("FreeEndDate")
            Me.columnChPriceExc = MyBase.Columns("ChPriceExc")
            Me.columnCounter = MyBase.Columns("Counter")
            Me.columnEditDate = MyBase.Columns("EditDate")
            Me.columnMixStaDate = MyBase.Columns("MixStaDate")
            Me.columnMixEndDate = MyBase.Columns("MixEndDate")
            Me.columnMixNoOfItem = MyBase.Columns("MixNoOfItem")
            Me.columnMixDiscount = MyBase.Columns("MixDiscount")
            Me.columnPicturePath = MyBase.Columns("PicturePath")
            Me.columnTax = MyBase.Columns("Tax")
            Me.columnArticleNo = MyBase.Columns("ArticleNo")
            Me.columnDiscQtyIsValue = MyBase.Columns("DiscQtyIsValue")
            Me.columnActive = MyBase.Columns("Active")
            Me.columnNextModifierGroup = MyBase.Columns("NextModifierGroup")
            Me.columnCreateBy = MyBase.Columns("CreateBy")
            Me.columnEditBy = MyBase.Columns("EditBy")
            Me.columnCreateDate = MyBase.Columns("CreateDate")
            Me.columnIsFromICenter = MyBase.Columns("IsFromICenter")
            Me.columnIsStkGiveFreeDiffItem = MyBase.Columns("IsStkGiveFreeDiffItem")
            Me.columnIsFreeDiffItem = MyBase.Columns("IsFreeDiffItem")
            Me.columnFreeDiffItemStaDate = MyBase.Columns("FreeDiffItemStaDate")
            Me.columnFreeDiffItemEndDate = MyBase.Columns("FreeDiffItemEndDate")
            Me.columnGiveFreeDiffItemStaDate = MyBase.Columns("GiveFreeDiffItemStaDate")
            Me.columnGiveFreeDiffItemEndDate = MyBase.Columns("GiveFreeDiffItemEndDate")
            Me.columnRangeDiscStaDate = MyBase.Columns("RangeDiscStaDate")
            Me.columnRangeDiscEndDate = MyBase.Columns("RangeDiscEndDate")
            Me.columnIsRangeDisc = MyBase.Columns("IsRangeDisc")
            Me.columnsIsGSTCom = MyBase.Columns("sIsGSTCom")
            Me.columnNotAllowDiscount = MyBase.Columns("NotAllowDiscount")
            Me.columnAcGstTaxCodeSupply = MyBase.Columns("AcGstTaxCodeSupply")
            Me.columnIsEnableServiceCharge = MyBase.Columns("IsEnableServiceCharge")
            Me.columnPrinterGroup = MyBase.Columns("PrinterGroup")
            Me.columnStockPrice2IsGSTInclusive = MyBase.Columns("StockPrice2IsGSTInclusive")
            Me.columnStockPrice3IsGSTInclusive = MyBase.Columns("StockPrice3IsGSTInclusive")
            Me.columnStockPrice4IsGSTInclusive = MyBase.Columns("StockPrice4IsGSTInclusive")
            Me.columnStockPrice5IsGSTInclusive = MyBase.Columns("StockPrice5IsGSTInclusive")
            Me.columnStockIsOpenQuantity = MyBase.Columns("StockIsOpenQuantity")
            Me.columnStockIsSerialNumber = MyBase.Columns("StockIsSerialNumber")
            Me.columnAcTaxIDSupplySST = MyBase.Columns("AcTaxIDSupplySST")
            Me.columnIsEnableQuantityAlertLevelOnSell_Company = MyBase.Columns("IsEnableQuantityAlertLevelOnSell_Company")
            Me.columnIsEnableQuantityAlertLevelOnSell_Location = MyBase.Columns("IsEnableQuantityAlertLevelOnSell_Location")
        End Sub

    End Class

End Class
