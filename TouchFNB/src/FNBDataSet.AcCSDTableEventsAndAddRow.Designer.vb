Option Strict Off
Option Explicit On

Partial Public Class FNBDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcCSDDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcCSDRow)
        
        Private columnAcStockPoisonCCategoryID As Global.System.Data.DataColumn
        
        Private columnIsEnableReminderForPOS As Global.System.Data.DataColumn
        
        Private columnAcINCardPointExemptID As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property AcStockPoisonCCategoryIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcStockPoisonCCategoryID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property IsEnableReminderForPOSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsEnableReminderForPOS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property AcINCardPointExemptIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcINCardPointExemptID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As AcCSDRow
            Get
                Return CType(Me.Rows(index),AcCSDRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event AcCSDRowChanging As AcCSDRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event AcCSDRowChanged As AcCSDRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event AcCSDRowDeleting As AcCSDRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event AcCSDRowDeleted As AcCSDRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overloads Sub AddAcCSDRow(ByVal row As AcCSDRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overloads Function AddAcCSDRow( _
                    ByVal parentAcCSMRowByAcCSM_AcCSD As AcCSMRow,  _
                    ByVal ItemNo As Integer,  _
                    ByVal StockID As String,  _
                    ByVal BarCode As String,  _
                    ByVal Cost As Decimal,  _
                    ByVal Price As Decimal,  _
                    ByVal Discount As Decimal,  _
                    ByVal UomQty As Decimal,  _
                    ByVal Notes As String,  _
                    ByVal CreateBy As String,  _
                    ByVal CreateDate As Date,  _
                    ByVal EditBy As String,  _
                    ByVal EditDate As Date,  _
                    ByVal UOM As String,  _
                    ByVal StkPointMethod As String,  _
                    ByVal IsWeight As String,  _
                    ByVal IsPwp As String,  _
                    ByVal MixID As String,  _
                    ByVal IsSent As String,  _
                    ByVal IsStkQty As String,  _
                    ByVal IsFreeOne As String,  _
                    ByVal FOC As String,  _
                    ByVal MinPriceLogin As String,  _
                    ByVal ItemAmount As Decimal,  _
                    ByVal ItemTotal As Decimal,  _
                    ByVal NegativeQtyLogin As String,  _
                    ByVal DiscPercent As Decimal,  _
                    ByVal DiscountLogin As String,  _
                    ByVal StkPoint4 As Decimal,  _
                    ByVal StkPoints As Decimal,  _
                    ByVal StkPointAmt As Decimal,  _
                    ByVal IsWeightItem As String,  _
                    ByVal StkDiscQty As Decimal,  _
                    ByVal StkDiscount As Decimal,  _
                    ByVal DiscountPromo As Decimal,  _
                    ByVal DiscountQtyDisc As Decimal,  _
                    ByVal DiscountMixMatch As Decimal,  _
                    ByVal DiscountPWP As Decimal,  _
                    ByVal MixDiscount As Decimal,  _
                    ByVal DiscountUser As Decimal,  _
                    ByVal FreeOneQty As Integer,  _
                    ByVal PwpPrice As Decimal,  _
                    ByVal PwpAmount As Decimal,  _
                    ByVal StkGroupPoints As Decimal,  _
                    ByVal StkGroupPointAmount As Decimal,  _
                    ByVal MinimumPrice As Decimal,  _
                    ByVal PromoPrice As Decimal,  _
                    ByVal IsPrint As String,  _
                    ByVal Type As String,  _
                    ByVal OrderTerminal As String,  _
                    ByVal RecNo As String,  _
                    ByVal PositionNo As Integer,  _
                    ByVal fGSTAmt As Decimal,  _
                    ByVal TaxPerc As Decimal,  _
                    ByVal DiscQtyIsValue As String,  _
                    ByVal Printer As Integer,  _
                    ByVal TableNo As String,  _
                    ByVal IsCookDone As String,  _
                    ByVal RefHoldSales As String,  _
                    ByVal RefundQty As Decimal,  _
                    ByVal SmCode As String,  _
                    ByVal ModifierGroup As String,  _
                    ByVal IsDiscPrice As String,  _
                    ByVal ItemDiscValue As Decimal,  _
                    ByVal CardGroupDiscount As Decimal,  _
                    ByVal FreeDiffItemQty As Decimal,  _
                    ByVal IsStkGiveFreeDiffItem As String,  _
                    ByVal IsFreeDiffItem As String,  _
                    ByVal IsRangeDisc As String,  _
                    ByVal RangeDiscAmt As Decimal,  _
                    ByVal IsRangeDiscPercent As String,  _
                    ByVal RangeDiscValue As Decimal,  _
                    ByVal RangeDiscNo As String,  _
                    ByVal sIsGSTCom As String,  _
                    ByVal GSTComAmt As Decimal,  _
                    ByVal AcDiscountCode As String,  _
                    ByVal NotAllowDiscount As String,  _
                    ByVal Reason As String,  _
                    ByVal VoidReason As String,  _
                    ByVal IsTradeIn As String,  _
                    ByVal PriceWGST As Decimal,  _
                    ByVal PriceWOGST As Decimal,  _
                    ByVal DiscountWGST As Decimal,  _
                    ByVal DiscountWOGST As Decimal,  _
                    ByVal ItemTotalWGST As Decimal,  _
                    ByVal IsGstTaxExc As String,  _
                    ByVal AcGstTaxCode As String,  _
                    ByVal SumItemTotal As Double,  _
                    ByVal SumUomQty As Double,  _
                    ByVal SumfGSTAmt As Double,  _
                    ByVal PriceInput As Decimal,  _
                    ByVal fGstRate As Decimal,  _
                    ByVal StockGroup As String,  _
                    ByVal PicturePath As String,  _
                    ByVal MaxItemNo As String,  _
                    ByVal StockDescription As String,  _
                    ByVal StockDescription1 As String,  _
                    ByVal StockIsSerialNumber As String,  _
                    ByVal StockBrand As String,  _
                    ByVal DiscountPercent As String,  _
                    ByVal IsManualChangedPromo As String,  _
                    ByVal MixNoOfItem As Decimal,  _
                    ByVal IsPriceExclusive As String,  _
                    ByVal ItemBasePoint As Decimal,  _
                    ByVal ItemBonusPoint As Decimal,  _
                    ByVal SumItemBasePoint As Decimal,  _
                    ByVal SumItemBonusPoint As Decimal,  _
                    ByVal AcINCardBonusPointPlanMID As String,  _
                    ByVal ItemBonusPointMultiplier As Decimal,  _
                    ByVal Z001 As String,  _
                    ByVal Z001DiscPerQty As Decimal,  _
                    ByVal Z001PromoPrice As Decimal,  _
                    ByVal Z002 As String,  _
                    ByVal Z002DiscPerQty As Decimal,  _
                    ByVal Z002PromoPrice As Decimal,  _
                    ByVal Z003 As String,  _
                    ByVal Z003BuyID As String,  _
                    ByVal Z003GetID As String,  _
                    ByVal Z003DiscPerQty As Decimal,  _
                    ByVal Z003PromoPrice As Decimal,  _
                    ByVal Z003PromoQty As Decimal,  _
                    ByVal Z004 As String,  _
                    ByVal Z004FixDiscAmt As Decimal,  _
                    ByVal Z004HighestPromoPrice As Decimal,  _
                    ByVal Z004PromoQty As Decimal,  _
                    ByVal Z004Tier As String,  _
                    ByVal Z004TierDiscPerQty As Decimal,  _
                    ByVal Z004TierPromoPrice As Decimal,  _
                    ByVal Z004TierPromoQty As Decimal,  _
                    ByVal Z005 As String,  _
                    ByVal Z005BuyID As String,  _
                    ByVal Z005GetID As String,  _
                    ByVal Z005DiscPerQty As Decimal,  _
                    ByVal Z005PromoPrice As Decimal,  _
                    ByVal Z005PromoQty As Decimal,  _
                    ByVal Z006 As String,  _
                    ByVal Z006BuyID As String,  _
                    ByVal Z006GetID As String,  _
                    ByVal Z006PromoQty As Decimal,  _
                    ByVal ItemPromoQty As Decimal,  _
                    ByVal StockPriceGlobal As Decimal,  _
                    ByVal StockPriceGlobalTotal As Decimal,  _
                    ByVal PromotionType As String,  _
                    ByVal PosCost As Decimal,  _
                    ByVal Z007 As String,  _
                    ByVal Z007FixDiscAmt As Decimal,  _
                    ByVal Z008 As String,  _
                    ByVal Z008GetID As String,  _
                    ByVal Z008DiscPerQty As Decimal,  _
                    ByVal Z008PromoPrice As Decimal,  _
                    ByVal Z008PromoQty As Decimal,  _
                    ByVal Z007Auto As String,  _
                    ByVal Z007AutoFixDiscAmt As Decimal,  _
                    ByVal Z004GetID As String,  _
                    ByVal IsManualDiscount As String,  _
                    ByVal IsManualChangePrice As String,  _
                    ByVal ItemPriceDefault As Decimal,  _
                    ByVal Z006BuyQty As Decimal,  _
                    ByVal Z003BuyQty As Decimal,  _
                    ByVal POSPrice As Decimal,  _
                    ByVal IsRefund As String,  _
                    ByVal IsPoisonCCategoryItem As String,  _
                    ByVal AcStockPoisonCCategoryID As String,  _
                    ByVal IsEnableReminderForPOS As String,  _
                    ByVal AcINCardPointExemptID As String) As AcCSDRow
            Dim rowAcCSDRow As AcCSDRow = CType(Me.NewRow,AcCSDRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, ItemNo, StockID, BarCode, Cost, Price, Discount, UomQty, Notes, CreateBy, CreateDate, EditBy, EditDate, UOM, StkPointMethod, IsWeight, IsPwp, MixID, IsSent, IsStkQty, IsFreeOne, FOC, MinPriceLogin, ItemAmount, ItemTotal, NegativeQtyLogin, DiscPercent, DiscountLogin, StkPoint4, StkPoints, StkPointAmt, IsWeightItem, StkDiscQty, StkDiscount, DiscountPromo, DiscountQtyDisc, DiscountMixMatch, DiscountPWP, MixDiscount, DiscountUser, FreeOneQty, PwpPrice, PwpAmount, StkGroupPoints, StkGroupPointAmount, MinimumPrice, PromoPrice, IsPrint, Type, OrderTerminal, RecNo, PositionNo, fGSTAmt, TaxPerc, DiscQtyIsValue, Printer, TableNo, IsCookDone, RefHoldSales, RefundQty, SmCode, ModifierGroup, IsDiscPrice, ItemDiscValue, CardGroupDiscount, FreeDiffItemQty, IsStkGiveFreeDiffItem, IsFreeDiffItem, IsRangeDisc, RangeDiscAmt, IsRangeDiscPercent, RangeDiscValue, RangeDiscNo, sIsGSTCom, GSTComAmt, AcDiscountCode, NotAllowDiscount, Reason, VoidReason, IsTradeIn, PriceWGST, PriceWOGST, DiscountWGST, DiscountWOGST, ItemTotalWGST, IsGstTaxExc, AcGstTaxCode, SumItemTotal, SumUomQty, SumfGSTAmt, PriceInput, fGstRate, StockGroup, PicturePath, MaxItemNo, StockDescription, StockDescription1, StockIsSerialNumber, StockBrand, DiscountPercent, IsManualChangedPromo, MixNoOfItem, IsPriceExclusive, ItemBasePoint, ItemBonusPoint, SumItemBasePoint, SumItemBonusPoint, AcINCardBonusPointPlanMID, ItemBonusPointMultiplier, Z001, Z001DiscPerQty, Z001PromoPrice, Z002, Z002DiscPerQty, Z002PromoPrice, Z003, Z003BuyID, Z003GetID, Z003DiscPerQty, Z003PromoPrice, Z003PromoQty, Z004, Z004FixDiscAmt, Z004HighestPromoPrice, Z004PromoQty, Z004Tier, Z004TierDiscPerQty, Z004TierPromoPrice, Z004TierPromoQty, Z005, Z005BuyID, Z005GetID, Z005DiscPerQty, Z005PromoPrice, Z005PromoQty, Z006, Z006BuyID, Z006GetID, Z006PromoQty, ItemPromoQty, StockPriceGlobal, StockPriceGlobalTotal, PromotionType, PosCost, Z007, Z007FixDiscAmt, Z008, Z008GetID, Z008DiscPerQty, Z008PromoPrice, Z008PromoQty, Z007Auto, Z007AutoFixDiscAmt, Z004GetID, IsManualDiscount, IsManualChangePrice, ItemPriceDefault, Z006BuyQty, Z003BuyQty, POSPrice, IsRefund, IsPoisonCCategoryItem, AcStockPoisonCCategoryID, IsEnableReminderForPOS, AcINCardPointExemptID}
            If (Not (parentAcCSMRowByAcCSM_AcCSD) Is Nothing) Then
                columnValuesArray(0) = parentAcCSMRowByAcCSM_AcCSD(0)
            End If
            rowAcCSDRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAcCSDRow)
            Return rowAcCSDRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overloads Function AddAcCSDRow( _
                    ByVal parentAcCSMRowByAcCSM_AcCSD As AcCSMRow,  _
                    ByVal ItemNo As Integer,  _
                    ByVal StockID As String,  _
                    ByVal BarCode As String,  _
                    ByVal Cost As Decimal,  _
                    ByVal Price As Decimal,  _
                    ByVal Discount As Decimal,  _
                    ByVal UomQty As Decimal,  _
                    ByVal Notes As String,  _
                    ByVal CreateBy As String,  _
                    ByVal CreateDate As Date,  _
                    ByVal EditBy As String,  _
                    ByVal EditDate As Date,  _
                    ByVal UOM As String,  _
                    ByVal StkPointMethod As String,  _
                    ByVal IsWeight As String,  _
                    ByVal IsPwp As String,  _
                    ByVal MixID As String,  _
                    ByVal IsSent As String,  _
                    ByVal IsStkQty As String,  _
                    ByVal IsFreeOne As String,  _
                    ByVal FOC As String,  _
                    ByVal MinPriceLogin As String,  _
                    ByVal ItemAmount As Decimal,  _
                    ByVal ItemTotal As Decimal,  _
                    ByVal NegativeQtyLogin As String,  _
                    ByVal DiscPercent As Decimal,  _
                    ByVal DiscountLogin As String,  _
                    ByVal StkPoint4 As Decimal,  _
                    ByVal StkPoints As Decimal,  _
                    ByVal StkPointAmt As Decimal,  _
                    ByVal IsWeightItem As String,  _
                    ByVal StkDiscQty As Decimal,  _
                    ByVal StkDiscount As Decimal,  _
                    ByVal DiscountPromo As Decimal,  _
                    ByVal DiscountQtyDisc As Decimal,  _
                    ByVal DiscountMixMatch As Decimal,  _
                    ByVal DiscountPWP As Decimal,  _
                    ByVal MixDiscount As Decimal,  _
                    ByVal DiscountUser As Decimal,  _
                    ByVal FreeOneQty As Integer,  _
                    ByVal PwpPrice As Decimal,  _
                    ByVal PwpAmount As Decimal,  _
                    ByVal StkGroupPoints As Decimal,  _
                    ByVal StkGroupPointAmount As Decimal,  _
                    ByVal MinimumPrice As Decimal,  _
                    ByVal PromoPrice As Decimal,  _
                    ByVal IsPrint As String,  _
                    ByVal Type As String,  _
                    ByVal OrderTerminal As String,  _
                    ByVal RecNo As String,  _
                    ByVal PositionNo As Integer,  _
                    ByVal fGSTAmt As Decimal,  _
                    ByVal TaxPerc As Decimal,  _
                    ByVal DiscQtyIsValue As String,  _
                    ByVal Printer As Integer,  _
                    ByVal TableNo As String,  _
                    ByVal IsCookDone As String,  _
                    ByVal RefHoldSales As String,  _
                    ByVal RefundQty As Decimal,  _
                    ByVal SmCode As String,  _
                    ByVal ModifierGroup As String,  _
                    ByVal IsDiscPrice As String,  _
                    ByVal ItemDiscValue As Decimal,  _
                    ByVal CardGroupDiscount As Decimal,  _
                    ByVal FreeDiffItemQty As Decimal,  _
                    ByVal IsStkGiveFreeDiffItem As String,  _
                    ByVal IsFreeDiffItem As String,  _
                    ByVal IsRangeDisc As String,  _
                    ByVal RangeDiscAmt As Decimal,  _
                    ByVal IsRangeDiscPercent As String,  _
                    ByVal RangeDiscValue As Decimal,  _
                    ByVal RangeDiscNo As String,  _
                    ByVal sIsGSTCom As String,  _
                    ByVal GSTComAmt As Decimal,  _
                    ByVal AcDiscountCode As String,  _
                    ByVal NotAllowDiscount As String,  _
                    ByVal Reason As String,  _
                    ByVal VoidReason As String,  _
                    ByVal IsTradeIn As String,  _
                    ByVal PriceWGST As Decimal,  _
                    ByVal PriceWOGST As Decimal,  _
                    ByVal DiscountWGST As Decimal,  _
                    ByVal DiscountWOGST As Decimal,  _
                    ByVal ItemTotalWGST As Decimal,  _
                    ByVal IsGstTaxExc As String,  _
                    ByVal AcGstTaxCode As String,  _
                    ByVal PriceInput As Decimal,  _
                    ByVal fGstRate As Decimal,  _
                    ByVal StockGroup As String,  _
                    ByVal PicturePath As String,  _
                    ByVal StockDescription As String,  _
                    ByVal StockDescription1 As String,  _
                    ByVal StockIsSerialNumber As String,  _
                    ByVal StockBrand As String,  _
                    ByVal DiscountPercent As String,  _
                    ByVal IsManualChangedPromo As String,  _
                    ByVal MixNoOfItem As Decimal,  _
                    ByVal IsPriceExclusive As String,  _
                    ByVal ItemBasePoint As Decimal,  _
                    ByVal ItemBonusPoint As Decimal,  _
                    ByVal AcINCardBonusPointPlanMID As String,  _
                    ByVal ItemBonusPointMultiplier As Decimal,  _
                    ByVal Z001 As String,  _
                    ByVal Z001DiscPerQty As Decimal,  _
                    ByVal Z001PromoPrice As Decimal,  _
                    ByVal Z002 As String,  _
                    ByVal Z002DiscPerQty As Decimal,  _
                    ByVal Z002PromoPrice As Decimal,  _
                    ByVal Z003 As String,  _
                    ByVal Z003BuyID As String,  _
                    ByVal Z003GetID As String,  _
                    ByVal Z003DiscPerQty As Decimal,  _
                    ByVal Z003PromoPrice As Decimal,  _
                    ByVal Z003PromoQty As Decimal,  _
                    ByVal Z004 As String,  _
                    ByVal Z004FixDiscAmt As Decimal,  _
                    ByVal Z004HighestPromoPrice As Decimal,  _
                    ByVal Z004PromoQty As Decimal,  _
                    ByVal Z004Tier As String,  _
                    ByVal Z004TierDiscPerQty As Decimal,  _
                    ByVal Z004TierPromoPrice As Decimal,  _
                    ByVal Z004TierPromoQty As Decimal,  _
                    ByVal Z005 As String,  _
                    ByVal Z005BuyID As String,  _
                    ByVal Z005GetID As String,  _
                    ByVal Z005DiscPerQty As Decimal,  _
                    ByVal Z005PromoPrice As Decimal,  _
                    ByVal Z005PromoQty As Decimal,  _
                    ByVal Z006 As String,  _
                    ByVal Z006BuyID As String,  _
                    ByVal Z006GetID As String,  _
                    ByVal Z006PromoQty As Decimal,  _
                    ByVal ItemPromoQty As Decimal,  _
                    ByVal StockPriceGlobal As Decimal,  _
                    ByVal StockPriceGlobalTotal As Decimal,  _
                    ByVal PromotionType As String,  _
                    ByVal PosCost As Decimal,  _
                    ByVal Z007 As String,  _
                    ByVal Z007FixDiscAmt As Decimal,  _
                    ByVal Z008 As String,  _
                    ByVal Z008GetID As String,  _
                    ByVal Z008DiscPerQty As Decimal,  _
                    ByVal Z008PromoPrice As Decimal,  _
                    ByVal Z008PromoQty As Decimal,  _
                    ByVal Z007Auto As String,  _
                    ByVal Z007AutoFixDiscAmt As Decimal,  _
                    ByVal Z004GetID As String,  _
                    ByVal IsManualDiscount As String,  _
                    ByVal IsManualChangePrice As String,  _
                    ByVal ItemPriceDefault As Decimal,  _
                    ByVal Z006BuyQty As Decimal,  _
                    ByVal Z003BuyQty As Decimal,  _
                    ByVal POSPrice As Decimal,  _
                    ByVal IsRefund As String,  _
                    ByVal IsPoisonCCategoryItem As String,  _
                    ByVal AcStockPoisonCCategoryID As String,  _
                    ByVal IsEnableReminderForPOS As String,  _
                    ByVal AcINCardPointExemptID As String) As AcCSDRow
            Dim rowAcCSDRow As AcCSDRow = CType(Me.NewRow,AcCSDRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, ItemNo, StockID, BarCode, Cost, Price, Discount, UomQty, Notes, CreateBy, CreateDate, EditBy, EditDate, UOM, StkPointMethod, IsWeight, IsPwp, MixID, IsSent, IsStkQty, IsFreeOne, FOC, MinPriceLogin, ItemAmount, ItemTotal, NegativeQtyLogin, DiscPercent, DiscountLogin, StkPoint4, StkPoints, StkPointAmt, IsWeightItem, StkDiscQty, StkDiscount, DiscountPromo, DiscountQtyDisc, DiscountMixMatch, DiscountPWP, MixDiscount, DiscountUser, FreeOneQty, PwpPrice, PwpAmount, StkGroupPoints, StkGroupPointAmount, MinimumPrice, PromoPrice, IsPrint, Type, OrderTerminal, RecNo, PositionNo, fGSTAmt, TaxPerc, DiscQtyIsValue, Printer, TableNo, IsCookDone, RefHoldSales, RefundQty, SmCode, ModifierGroup, IsDiscPrice, ItemDiscValue, CardGroupDiscount, FreeDiffItemQty, IsStkGiveFreeDiffItem, IsFreeDiffItem, IsRangeDisc, RangeDiscAmt, IsRangeDiscPercent, RangeDiscValue, RangeDiscNo, sIsGSTCom, GSTComAmt, AcDiscountCode, NotAllowDiscount, Reason, VoidReason, IsTradeIn, PriceWGST, PriceWOGST, DiscountWGST, DiscountWOGST, ItemTotalWGST, IsGstTaxExc, AcGstTaxCode, Nothing, Nothing, Nothing, PriceInput, fGstRate, StockGroup, PicturePath, Nothing, StockDescription, StockDescription1, StockIsSerialNumber, StockBrand, DiscountPercent, IsManualChangedPromo, MixNoOfItem, IsPriceExclusive, ItemBasePoint, ItemBonusPoint, Nothing, Nothing, AcINCardBonusPointPlanMID, ItemBonusPointMultiplier, Z001, Z001DiscPerQty, Z001PromoPrice, Z002, Z002DiscPerQty, Z002PromoPrice, Z003, Z003BuyID, Z003GetID, Z003DiscPerQty, Z003PromoPrice, Z003PromoQty, Z004, Z004FixDiscAmt, Z004HighestPromoPrice, Z004PromoQty, Z004Tier, Z004TierDiscPerQty, Z004TierPromoPrice, Z004TierPromoQty, Z005, Z005BuyID, Z005GetID, Z005DiscPerQty, Z005PromoPrice, Z005PromoQty, Z006, Z006BuyID, Z006GetID, Z006PromoQty, ItemPromoQty, StockPriceGlobal, StockPriceGlobalTotal, PromotionType, PosCost, Z007, Z007FixDiscAmt, Z008, Z008GetID, Z008DiscPerQty, Z008PromoPrice, Z008PromoQty, Z007Auto, Z007AutoFixDiscAmt, Z004GetID, IsManualDiscount, IsManualChangePrice, ItemPriceDefault, Z006BuyQty, Z003BuyQty, POSPrice, IsRefund, IsPoisonCCategoryItem, AcStockPoisonCCategoryID, IsEnableReminderForPOS, AcINCardPointExemptID}
            If (Not (parentAcCSMRowByAcCSM_AcCSD) Is Nothing) Then
                columnValuesArray(0) = parentAcCSMRowByAcCSM_AcCSD(0)
            End If
            rowAcCSDRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAcCSDRow)
            Return rowAcCSDRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Function FindByDocumentNoItemNo(ByVal DocumentNo As String, ByVal ItemNo As Integer) As AcCSDRow
            Return CType(Me.Rows.Find(New Object() {DocumentNo, ItemNo}),AcCSDRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AcCSDDataTable = CType(MyBase.Clone,AcCSDDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AcCSDDataTable()
        End Function
        
    End Class
    
End Class
