Namespace FNBDataSetTableAdapters
    
    Partial Public Class AcCIDTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, True)>  _
        Public Overloads Overridable Function Update( _
                    ByVal StockID As String,  _
                    ByVal Qty As Global.System.Nullable(Of Decimal),  _
                    ByVal Cost As Global.System.Nullable(Of Decimal),  _
                    ByVal Price As Global.System.Nullable(Of Decimal),  _
                    ByVal Discount As Global.System.Nullable(Of Decimal),  _
                    ByVal Notes As String,  _
                    ByVal CreateBy As String,  _
                    ByVal CreateDate As Date,  _
                    ByVal EditBy As String,  _
                    ByVal EditDate As Date,  _
                    ByVal BarCode As String,  _
                    ByVal UOM As String,  _
                    ByVal UomQty As Global.System.Nullable(Of Decimal),  _
                    ByVal StkPoint1 As Global.System.Nullable(Of Decimal),  _
                    ByVal StkPoint2 As Global.System.Nullable(Of Decimal),  _
                    ByVal StkPoint3 As Global.System.Nullable(Of Decimal),  _
                    ByVal StkPointMethod As String,  _
                    ByVal IsWeight As String,  _
                    ByVal IsPwp As String,  _
                    ByVal MixID As String,  _
                    ByVal IsSent As String,  _
                    ByVal IsStkQty As String,  _
                    ByVal IsFreeOne As String,  _
                    ByVal FOC As String,  _
                    ByVal MinPriceLogin As String,  _
                    ByVal RecNo As String,  _
                    ByVal ItemAmount As Global.System.Nullable(Of Decimal),  _
                    ByVal ItemTotal As Global.System.Nullable(Of Decimal),  _
                    ByVal NegativeQtyLogin As String,  _
                    ByVal DiscPercent As Global.System.Nullable(Of Decimal),  _
                    ByVal DiscountLogin As String,  _
                    ByVal StkPoint4 As Global.System.Nullable(Of Decimal),  _
                    ByVal StkPoints As Global.System.Nullable(Of Decimal),  _
                    ByVal StkPointAmt As Global.System.Nullable(Of Decimal),  _
                    ByVal IsWeightItem As String,  _
                    ByVal MinimumPrice As Global.System.Nullable(Of Decimal),  _
                    ByVal PromoPrice As Global.System.Nullable(Of Decimal),  _
                    ByVal StkDiscQty As Global.System.Nullable(Of Decimal),  _
                    ByVal StkDiscount As Global.System.Nullable(Of Decimal),  _
                    ByVal PwpPrice As Global.System.Nullable(Of Decimal),  _
                    ByVal PwpAmount As Global.System.Nullable(Of Decimal),  _
                    ByVal DiscountPromo As Global.System.Nullable(Of Decimal),  _
                    ByVal DiscountQtyDisc As Global.System.Nullable(Of Decimal),  _
                    ByVal DiscountMixMatch As Global.System.Nullable(Of Decimal),  _
                    ByVal DiscountPWP As Global.System.Nullable(Of Decimal),  _
                    ByVal MixDiscount As Global.System.Nullable(Of Decimal),  _
                    ByVal DiscountUser As Global.System.Nullable(Of Decimal),  _
                    ByVal FreeOneQty As Global.System.Nullable(Of Integer),  _
                    ByVal StkGroupPoints As Global.System.Nullable(Of Decimal),  _
                    ByVal StkGroupPointAmount As Global.System.Nullable(Of Decimal),  _
                    ByVal IsPrint As String,  _
                    ByVal Type As String,  _
                    ByVal OrderTerminal As String,  _
                    ByVal PositionNo As Global.System.Nullable(Of Integer),  _
                    ByVal fGSTAmt As Global.System.Nullable(Of Decimal),  _
                    ByVal TaxPerc As Global.System.Nullable(Of Decimal),  _
                    ByVal DiscQtyIsValue As String,  _
                    ByVal Printer As Global.System.Nullable(Of Integer),  _
                    ByVal KitchenItemPrintCount As Global.System.Nullable(Of Integer),  _
                    ByVal TableNo As String,  _
                    ByVal IsCookDone As String,  _
                    ByVal IsCookProgress As String,  _
                    ByVal KitchenWaitTime As Global.System.Nullable(Of Integer),  _
                    ByVal KitchenProgressTime As Global.System.Nullable(Of Integer),  _
                    ByVal RefHoldSales As String,  _
                    ByVal RefundQty As Global.System.Nullable(Of Decimal),  _
                    ByVal SmCode As String,  _
                    ByVal ModifierGroup As String,  _
                    ByVal IsDiscPrice As String,  _
                    ByVal ItemDiscValue As Global.System.Nullable(Of Decimal),  _
                    ByVal PrintLineNo As Global.System.Nullable(Of Integer),  _
                    ByVal ItemProgressBy As String,  _
                    ByVal ItemProgressDate As Global.System.Nullable(Of Date),  _
                    ByVal ItemDoneBy As String,  _
                    ByVal ItemDoneDate As Global.System.Nullable(Of Date),  _
                    ByVal ItemUndoBy As String,  _
                    ByVal ItemUndoDate As Global.System.Nullable(Of Date),  _
                    ByVal IsModifier As String,  _
                    ByVal CardGroupDiscount As Global.System.Nullable(Of Decimal),  _
                    ByVal FreeDiffItemQty As Global.System.Nullable(Of Decimal),  _
                    ByVal IsStkGiveFreeDiffItem As String,  _
                    ByVal IsFreeDiffItem As String,  _
                    ByVal IsRangeDisc As String,  _
                    ByVal RangeDiscNo As String,  _
                    ByVal RangeDiscAmt As Global.System.Nullable(Of Decimal),  _
                    ByVal RangeDiscValue As Global.System.Nullable(Of Decimal),  _
                    ByVal IsRangeDiscPercent As String,  _
                    ByVal sIsGSTCom As String,  _
                    ByVal GSTComAmt As Global.System.Nullable(Of Decimal),  _
                    ByVal AcDiscountCode As String,  _
                    ByVal NotAllowDiscount As String,  _
                    ByVal Reason As String,  _
                    ByVal VoidReason As String,  _
                    ByVal IsTradeIn As String,  _
                    ByVal IsGstTaxExc As String,  _
                    ByVal AcGstTaxCode As String,  _
                    ByVal PriceWGST As Global.System.Nullable(Of Decimal),  _
                    ByVal PriceWOGST As Global.System.Nullable(Of Decimal),  _
                    ByVal DiscountWGST As Global.System.Nullable(Of Decimal),  _
                    ByVal DiscountWOGST As Global.System.Nullable(Of Decimal),  _
                    ByVal ItemTotalWGST As Global.System.Nullable(Of Decimal),  _
                    ByVal PriceInput As Global.System.Nullable(Of Decimal),  _
                    ByVal fGstRate As Global.System.Nullable(Of Decimal),  _
                    ByVal MixNoOfItem As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_DocumentNo As String,  _
                    ByVal Original_ItemNo As Integer,  _
                    ByVal Original_StockID As String,  _
                    ByVal Original_Qty As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_Cost As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_Price As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_Discount As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_CreateBy As String,  _
                    ByVal Original_CreateDate As Date,  _
                    ByVal Original_EditBy As String,  _
                    ByVal Original_EditDate As Date,  _
                    ByVal Original_BarCode As String,  _
                    ByVal Original_UOM As String,  _
                    ByVal Original_UomQty As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_StkPoint1 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_StkPoint2 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_StkPoint3 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_StkPointMethod As String,  _
                    ByVal Original_IsWeight As String,  _
                    ByVal Original_IsPwp As String,  _
                    ByVal Original_MixID As String,  _
                    ByVal Original_IsSent As String,  _
                    ByVal Original_IsStkQty As String,  _
                    ByVal Original_IsFreeOne As String,  _
                    ByVal Original_FOC As String,  _
                    ByVal Original_MinPriceLogin As String,  _
                    ByVal Original_RecNo As String,  _
                    ByVal Original_ItemAmount As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_ItemTotal As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_NegativeQtyLogin As String,  _
                    ByVal Original_DiscPercent As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_DiscountLogin As String,  _
                    ByVal Original_StkPoint4 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_StkPoints As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_StkPointAmt As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_IsWeightItem As String,  _
                    ByVal Original_MinimumPrice As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_PromoPrice As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_StkDiscQty As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_StkDiscount As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_PwpPrice As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_PwpAmount As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_DiscountPromo As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_DiscountQtyDisc As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_DiscountMixMatch As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_DiscountPWP As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_MixDiscount As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_DiscountUser As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_FreeOneQty As Global.System.Nullable(Of Integer),  _
                    ByVal Original_StkGroupPoints As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_StkGroupPointAmount As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_IsPrint As String,  _
                    ByVal Original_Type As String,  _
                    ByVal Original_OrderTerminal As String,  _
                    ByVal Original_PositionNo As Global.System.Nullable(Of Integer),  _
                    ByVal Original_fGSTAmt As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TaxPerc As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_DiscQtyIsValue As String,  _
                    ByVal Original_Printer As Global.System.Nullable(Of Integer),  _
                    ByVal Original_KitchenItemPrintCount As Global.System.Nullable(Of Integer),  _
                    ByVal Original_TableNo As String,  _
                    ByVal Original_IsCookDone As String,  _
                    ByVal Original_IsCookProgress As String,  _
                    ByVal Original_KitchenWaitTime As Global.System.Nullable(Of Integer),  _
                    ByVal Original_KitchenProgressTime As Global.System.Nullable(Of Integer),  _
                    ByVal Original_RefHoldSales As String,  _
                    ByVal Original_RefundQty As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_SmCode As String,  _
                    ByVal Original_ModifierGroup As String,  _
                    ByVal Original_IsDiscPrice As String,  _
                    ByVal Original_ItemDiscValue As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_PrintLineNo As Global.System.Nullable(Of Integer),  _
                    ByVal Original_ItemProgressBy As String,  _
                    ByVal Original_ItemProgressDate As Global.System.Nullable(Of Date),  _
                    ByVal Original_ItemDoneBy As String,  _
                    ByVal Original_ItemDoneDate As Global.System.Nullable(Of Date),  _
                    ByVal Original_ItemUndoBy As String,  _
                    ByVal Original_ItemUndoDate As Global.System.Nullable(Of Date),  _
                    ByVal Original_IsModifier As String,  _
                    ByVal Original_CardGroupDiscount As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_FreeDiffItemQty As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_IsStkGiveFreeDiffItem As String,  _
                    ByVal Original_IsFreeDiffItem As String,  _
                    ByVal Original_IsRangeDisc As String,  _
                    ByVal Original_RangeDiscNo As String,  _
                    ByVal Original_RangeDiscAmt As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_RangeDiscValue As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_IsRangeDiscPercent As String,  _
                    ByVal Original_sIsGSTCom As String,  _
                    ByVal Original_GSTComAmt As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_AcDiscountCode As String,  _
                    ByVal Original_NotAllowDiscount As String,  _
                    ByVal Original_Reason As String,  _
                    ByVal Original_VoidReason As String,  _
                    ByVal Original_IsTradeIn As String,  _
                    ByVal Original_IsGstTaxExc As String,  _
                    ByVal Original_AcGstTaxCode As String,  _
                    ByVal Original_PriceWGST As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_PriceWOGST As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_DiscountWGST As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_DiscountWOGST As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_ItemTotalWGST As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_PriceInput As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_fGstRate As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_MixNoOfItem As Global.System.Nullable(Of Decimal)) As Integer
            Return Me.Update(Original_DocumentNo, Original_ItemNo, StockID, Qty, Cost,  _
                    Price, Discount, Notes, CreateBy, CreateDate,  _
                    EditBy, EditDate, BarCode, UOM, UomQty,  _
                    StkPoint1, StkPoint2, StkPoint3, StkPointMethod, IsWeight,  _
                    IsPwp, MixID, IsSent, IsStkQty, IsFreeOne,  _
                    FOC, MinPriceLogin, RecNo, ItemAmount, ItemTotal,  _
                    NegativeQtyLogin, DiscPercent, DiscountLogin, StkPoint4, StkPoints,  _
                    StkPointAmt, IsWeightItem, MinimumPrice, PromoPrice, StkDiscQty,  _
                    StkDiscount, PwpPrice, PwpAmount, DiscountPromo, DiscountQtyDisc,  _
                    DiscountMixMatch, DiscountPWP, MixDiscount, DiscountUser, FreeOneQty,  _
                    StkGroupPoints, StkGroupPointAmount, IsPrint, Type, OrderTerminal,  _
                    PositionNo, fGSTAmt, TaxPerc, DiscQtyIsValue, Printer,  _
                    KitchenItemPrintCount, TableNo, IsCookDone, IsCookProgress, KitchenWaitTime,  _
                    KitchenProgressTime, RefHoldSales, RefundQty, SmCode, ModifierGroup,  _
                    IsDiscPrice, ItemDiscValue, PrintLineNo, ItemProgressBy, ItemProgressDate,  _
                    ItemDoneBy, ItemDoneDate, ItemUndoBy, ItemUndoDate, IsModifier,  _
                    CardGroupDiscount, FreeDiffItemQty, IsStkGiveFreeDiffItem, IsFreeDiffItem, IsRangeDisc,  _
                    RangeDiscNo, RangeDiscAmt, RangeDiscValue, IsRangeDiscPercent, sIsGSTCom,  _
                    GSTComAmt, AcDiscountCode, NotAllowDiscount, Reason, VoidReason,  _
                    IsTradeIn, IsGstTaxExc, AcGstTaxCode, PriceWGST, PriceWOGST,  _
                    DiscountWGST, DiscountWOGST, ItemTotalWGST, PriceInput, fGstRate,  _
                    MixNoOfItem, Original_DocumentNo, Original_ItemNo, Original_StockID, Original_Qty,  _
                    Original_Cost, Original_Price, Original_Discount, Original_CreateBy, Original_CreateDate,  _
                    Original_EditBy, Original_EditDate, Original_BarCode, Original_UOM, Original_UomQty,  _
                    Original_StkPoint1, Original_StkPoint2, Original_StkPoint3, Original_StkPointMethod, Original_IsWeight,  _
                    Original_IsPwp, Original_MixID, Original_IsSent, Original_IsStkQty, Original_IsFreeOne,  _
                    Original_FOC, Original_MinPriceLogin, Original_RecNo, Original_ItemAmount, Original_ItemTotal,  _
                    Original_NegativeQtyLogin, Original_DiscPercent, Original_DiscountLogin, Original_StkPoint4, Original_StkPoints,  _
                    Original_StkPointAmt, Original_IsWeightItem, Original_MinimumPrice, Original_PromoPrice, Original_StkDiscQty,  _
                    Original_StkDiscount, Original_PwpPrice, Original_PwpAmount, Original_DiscountPromo, Original_DiscountQtyDisc,  _
                    Original_DiscountMixMatch, Original_DiscountPWP, Original_MixDiscount, Original_DiscountUser, Original_FreeOneQty,  _
                    Original_StkGroupPoints, Original_StkGroupPointAmount, Original_IsPrint, Original_Type, Original_OrderTerminal,  _
                    Original_PositionNo, Original_fGSTAmt, Original_TaxPerc, Original_DiscQtyIsValue, Original_Printer,  _
                    Original_KitchenItemPrintCount, Original_TableNo, Original_IsCookDone, Original_IsCookProgress, Original_KitchenWaitTime,  _
                    Original_KitchenProgressTime, Original_RefHoldSales, Original_RefundQty, Original_SmCode, Original_ModifierGroup,  _
                    Original_IsDiscPrice, Original_ItemDiscValue, Original_PrintLineNo, Original_ItemProgressBy, Original_ItemProgressDate,  _
                    Original_ItemDoneBy, Original_ItemDoneDate, Original_ItemUndoBy, Original_ItemUndoDate, Original_IsModifier,  _
                    Original_CardGroupDiscount, Original_FreeDiffItemQty, Original_IsStkGiveFreeDiffItem, Original_IsFreeDiffItem, Original_IsRangeDisc,  _
                    Original_RangeDiscNo, Original_RangeDiscAmt, Original_RangeDiscValue, Original_IsRangeDiscPercent, Original_sIsGSTCom,  _
                    Original_GSTComAmt, Original_AcDiscountCode, Original_NotAllowDiscount, Original_Reason, Original_VoidReason,  _
                    Original_IsTradeIn, Original_IsGstTaxExc, Original_AcGstTaxCode, Original_PriceWGST, Original_PriceWOGST,  _
                    Original_DiscountWGST, Original_DiscountWOGST, Original_ItemTotalWGST, Original_PriceInput, Original_fGstRate,  _
                    Original_MixNoOfItem)
        End Function
        
        Public Property InsertCommandTimeout() As Integer
            Get
                Return Me.Adapter.InsertCommand.CommandTimeout
            End Get
            Set
                Me.Adapter.InsertCommand.CommandTimeout = value
            End Set
        End Property
        
        Public Property UpdateCommandTimeout() As Integer
            Get
                Return Me.Adapter.UpdateCommand.CommandTimeout
            End Get
            Set
                Me.Adapter.UpdateCommand.CommandTimeout = value
            End Set
        End Property
        
        Public Property DeleteCommandTimeout() As Integer
            Get
                Return Me.Adapter.DeleteCommand.CommandTimeout
            End Get
            Set
                Me.Adapter.DeleteCommand.CommandTimeout = value
            End Set
        End Property
        
    End Class
    
End Namespace
