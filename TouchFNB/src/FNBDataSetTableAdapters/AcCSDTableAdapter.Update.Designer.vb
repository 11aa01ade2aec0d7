Namespace FNBDataSetTableAdapters
    
    Partial Public Class AcCSDTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update(ByVal DocumentNo As String, ByVal ItemNo As Integer, ByVal StockID As String, ByVal BarCode As String, ByVal Cost As Global.System.Nullable(Of Decimal), ByVal Price As Global.System.Nullable(Of Decimal), ByVal Discount As Global.System.Nullable(Of Decimal), ByVal UomQty As Global.System.Nullable(Of Decimal), ByVal Notes As String, ByVal CreateBy As String, ByVal CreateDate As Date, ByVal EditBy As String, ByVal EditDate As Date, ByVal UOM As String, ByVal StkPointMethod As String, ByVal IsWeight As String, ByVal IsPwp As String, ByVal MixID As String, ByVal IsSent As String, ByVal IsStkQty As String, ByVal IsFreeOne As String, ByVal FOC As String, ByVal MinPriceLogin As String, ByVal ItemAmount As Global.System.Nullable(Of Decimal), ByVal ItemTotal As Global.System.Nullable(Of Decimal), ByVal NegativeQtyLogin As String, ByVal DiscPercent As Global.System.Nullable(Of Decimal), ByVal DiscountLogin As String, ByVal StkPoint4 As Global.System.Nullable(Of Decimal), ByVal StkPoints As Global.System.Nullable(Of Decimal), ByVal StkPointAmt As Global.System.Nullable(Of Decimal), ByVal IsWeightItem As String, ByVal StkDiscQty As Global.System.Nullable(Of Decimal), ByVal StkDiscount As Global.System.Nullable(Of Decimal), ByVal DiscountPromo As Global.System.Nullable(Of Decimal), ByVal DiscountQtyDisc As Global.System.Nullable(Of Decimal), ByVal DiscountMixMatch As Global.System.Nullable(Of Decimal), ByVal DiscountPWP As Global.System.Nullable(Of Decimal), ByVal MixDiscount As Global.System.Nullable(Of Decimal), ByVal DiscountUser As Global.System.Nullable(Of Decimal), ByVal FreeOneQty As Global.System.Nullable(Of Integer), ByVal PwpPrice As Global.System.Nullable(Of Decimal), ByVal PwpAmount As Global.System.Nullable(Of Decimal), ByVal StkGroupPoints As Global.System.Nullable(Of Decimal), ByVal StkGroupPointAmount As Global.System.Nullable(Of Decimal), ByVal MinimumPrice As Global.System.Nullable(Of Decimal), ByVal PromoPrice As Global.System.Nullable(Of Decimal), ByVal IsPrint As String, ByVal Type As String, ByVal OrderTerminal As String, ByVal RecNo As String, ByVal PositionNo As Global.System.Nullable(Of Integer), ByVal fGSTAmt As Global.System.Nullable(Of Decimal), ByVal TaxPerc As Global.System.Nullable(Of Decimal), ByVal DiscQtyIsValue As String, ByVal Printer As Global.System.Nullable(Of Integer), ByVal TableNo As String, ByVal IsCookDone As String, ByVal RefHoldSales As String, ByVal RefundQty As Global.System.Nullable(Of Decimal), ByVal SmCode As String, ByVal ModifierGroup As String, ByVal IsDiscPrice As String, ByVal ItemDiscValue As Global.System.Nullable(Of Decimal), ByVal CardGroupDiscount As Global.System.Nullable(Of Decimal), ByVal FreeDiffItemQty As Global.System.Nullable(Of Decimal), ByVal IsStkGiveFreeDiffItem As String, ByVal IsFreeDiffItem As String, ByVal IsRangeDisc As String, ByVal RangeDiscAmt As Global.System.Nullable(Of Decimal), ByVal IsRangeDiscPercent As String, ByVal RangeDiscValue As Global.System.Nullable(Of Decimal), ByVal RangeDiscNo As String, ByVal sIsGSTCom As String, ByVal GSTComAmt As Global.System.Nullable(Of Decimal), ByVal AcDiscountCode As String, ByVal NotAllowDiscount As String, ByVal Reason As String, ByVal VoidReason As String, ByVal IsTradeIn As String, ByVal PriceWGST As Global.System.Nullable(Of Decimal), ByVal PriceWOGST As Global.System.Nullable(Of Decimal), ByVal DiscountWGST As Global.System.Nullable(Of Decimal), ByVal DiscountWOGST As Global.System.Nullable(Of Decimal), ByVal ItemTotalWGST As Global.System.Nullable(Of Decimal), ByVal IsGstTaxExc As String, ByVal AcGstTaxCode As String, ByVal PriceInput As Global.System.Nullable(Of Decimal), ByVal fGstRate As Global.System.Nullable(Of Decimal), ByVal StockIsSerialNumber As String, ByVal IsManualChangedPromo As String, ByVal MixNoOfItem As Global.System.Nullable(Of Decimal), ByVal IsPriceExclusive As String, ByVal ItemBasePoint As Global.System.Nullable(Of Decimal), ByVal ItemBonusPoint As Global.System.Nullable(Of Decimal), ByVal AcINCardBonusPointPlanMID As String, ByVal ItemBonusPointMultiplier As Decimal, ByVal Z001 As String, ByVal Z001DiscPerQty As Global.System.Nullable(Of Decimal), ByVal Z001PromoPrice As Global.System.Nullable(Of Decimal), ByVal Z002 As String, ByVal Z002DiscPerQty As Global.System.Nullable(Of Decimal), ByVal Z002PromoPrice As Global.System.Nullable(Of Decimal), ByVal Z003 As String, ByVal Z003BuyID As String, ByVal Z003GetID As String, ByVal Z003DiscPerQty As Global.System.Nullable(Of Decimal), ByVal Z003PromoPrice As Global.System.Nullable(Of Decimal), ByVal Z003PromoQty As Global.System.Nullable(Of Decimal), ByVal Z003BuyQty As Global.System.Nullable(Of Decimal), ByVal Z004 As String, ByVal Z004GetID As String, ByVal Z004FixDiscAmt As Global.System.Nullable(Of Decimal), ByVal Z004HighestPromoPrice As Global.System.Nullable(Of Decimal), ByVal Z004PromoQty As Global.System.Nullable(Of Decimal), ByVal Z004Tier As String, ByVal Z004TierDiscPerQty As Global.System.Nullable(Of Decimal), ByVal Z004TierPromoPrice As Global.System.Nullable(Of Decimal), ByVal Z004TierPromoQty As Global.System.Nullable(Of Decimal), ByVal Z005 As String, ByVal Z005BuyID As String, ByVal Z005GetID As String, ByVal Z005DiscPerQty As Global.System.Nullable(Of Decimal), ByVal Z005PromoPrice As Global.System.Nullable(Of Decimal), ByVal Z005PromoQty As Global.System.Nullable(Of Decimal), ByVal Z006 As String, ByVal Z006BuyID As String, ByVal Z006GetID As String, ByVal Z006PromoQty As Global.System.Nullable(Of Decimal), ByVal Z006BuyQty As Global.System.Nullable(Of Decimal), ByVal Z007 As String, ByVal Z007FixDiscAmt As Global.System.Nullable(Of Decimal), ByVal Z007Auto As String, ByVal Z007AutoFixDiscAmt As Global.System.Nullable(Of Decimal), ByVal Z008 As String, ByVal Z008GetID As String, ByVal Z008DiscPerQty As Global.System.Nullable(Of Decimal), ByVal Z008PromoPrice As Global.System.Nullable(Of Decimal), ByVal Z008PromoQty As Global.System.Nullable(Of Decimal), ByVal ItemPromoQty As Global.System.Nullable(Of Decimal), ByVal StockPriceGlobal As Decimal, ByVal StockPriceGlobalTotal As Decimal, ByVal PromotionType As String, ByVal PosCost As Decimal, ByVal IsManualDiscount As String, ByVal IsManualChangePrice As String, ByVal ItemPriceDefault As Global.System.Nullable(Of Decimal), ByVal POSPrice As Global.System.Nullable(Of Decimal), ByVal IsRefund As String, ByVal AcINCardPointExemptID As String, ByVal Original_DocumentNo As String, ByVal Original_ItemNo As Integer) As Integer
            If (DocumentNo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("DocumentNo")
            Else
                Me.Adapter.UpdateCommand.Parameters(0).Value = CType(DocumentNo,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(1).Value = CType(ItemNo,Integer)
            If (StockID Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(StockID,String)
            End If
            If (BarCode Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(BarCode,String)
            End If
            If (Cost.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(Cost.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (Price.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(Price.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (Discount.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(Discount.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (UomQty.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(UomQty.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (Notes Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(Notes,String)
            End If
            If (CreateBy Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CreateBy")
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(CreateBy,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(10).Value = CType(CreateDate,Date)
            If (EditBy Is Nothing) Then
                Throw New Global.System.ArgumentNullException("EditBy")
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(EditBy,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(12).Value = CType(EditDate,Date)
            If (UOM Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(13).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(UOM,String)
            End If
            If (StkPointMethod Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(14).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(StkPointMethod,String)
            End If
            If (IsWeight Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(15).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(IsWeight,String)
            End If
            If (IsPwp Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(16).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(IsPwp,String)
            End If
            If (MixID Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(17).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(MixID,String)
            End If
            If (IsSent Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(18).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(IsSent,String)
            End If
            If (IsStkQty Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(19).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(IsStkQty,String)
            End If
            If (IsFreeOne Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(20).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(IsFreeOne,String)
            End If
            If (FOC Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(21).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(FOC,String)
            End If
            If (MinPriceLogin Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(22).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(22).Value = CType(MinPriceLogin,String)
            End If
            If (ItemAmount.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(ItemAmount.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(23).Value = Global.System.DBNull.Value
            End If
            If (ItemTotal.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(24).Value = CType(ItemTotal.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (NegativeQtyLogin Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(25).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(25).Value = CType(NegativeQtyLogin,String)
            End If
            If (DiscPercent.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(26).Value = CType(DiscPercent.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (DiscountLogin Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(27).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(27).Value = CType(DiscountLogin,String)
            End If
            If (StkPoint4.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(28).Value = CType(StkPoint4.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(28).Value = Global.System.DBNull.Value
            End If
            If (StkPoints.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(29).Value = CType(StkPoints.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(29).Value = Global.System.DBNull.Value
            End If
            If (StkPointAmt.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(30).Value = CType(StkPointAmt.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(30).Value = Global.System.DBNull.Value
            End If
            If (IsWeightItem Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(31).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(31).Value = CType(IsWeightItem,String)
            End If
            If (StkDiscQty.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(32).Value = CType(StkDiscQty.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(32).Value = Global.System.DBNull.Value
            End If
            If (StkDiscount.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(33).Value = CType(StkDiscount.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(33).Value = Global.System.DBNull.Value
            End If
            If (DiscountPromo.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(34).Value = CType(DiscountPromo.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(34).Value = Global.System.DBNull.Value
            End If
            If (DiscountQtyDisc.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(35).Value = CType(DiscountQtyDisc.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(35).Value = Global.System.DBNull.Value
            End If
            If (DiscountMixMatch.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(36).Value = CType(DiscountMixMatch.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(36).Value = Global.System.DBNull.Value
            End If
            If (DiscountPWP.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(37).Value = CType(DiscountPWP.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(37).Value = Global.System.DBNull.Value
            End If
            If (MixDiscount.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(38).Value = CType(MixDiscount.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(38).Value = Global.System.DBNull.Value
            End If
            If (DiscountUser.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(39).Value = CType(DiscountUser.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(39).Value = Global.System.DBNull.Value
            End If
            If (FreeOneQty.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(40).Value = CType(FreeOneQty.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(40).Value = Global.System.DBNull.Value
            End If
            If (PwpPrice.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(41).Value = CType(PwpPrice.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(41).Value = Global.System.DBNull.Value
            End If
            If (PwpAmount.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(42).Value = CType(PwpAmount.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(42).Value = Global.System.DBNull.Value
            End If
            If (StkGroupPoints.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(43).Value = CType(StkGroupPoints.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(43).Value = Global.System.DBNull.Value
            End If
            If (StkGroupPointAmount.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(44).Value = CType(StkGroupPointAmount.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(44).Value = Global.System.DBNull.Value
            End If
            If (MinimumPrice.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(45).Value = CType(MinimumPrice.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(45).Value = Global.System.DBNull.Value
            End If
            If (PromoPrice.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(46).Value = CType(PromoPrice.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(46).Value = Global.System.DBNull.Value
            End If
            If (IsPrint Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(47).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(47).Value = CType(IsPrint,String)
            End If
            If (Type Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(48).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(48).Value = CType(Type,String)
            End If
            If (OrderTerminal Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(49).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(49).Value = CType(OrderTerminal,String)
            End If
            If (RecNo Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(50).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(50).Value = CType(RecNo,String)
            End If
            If (PositionNo.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(51).Value = CType(PositionNo.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(51).Value = Global.System.DBNull.Value
            End If
            If (fGSTAmt.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(52).Value = CType(fGSTAmt.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(52).Value = Global.System.DBNull.Value
            End If
            If (TaxPerc.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(53).Value = CType(TaxPerc.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(53).Value = Global.System.DBNull.Value
            End If
            If (DiscQtyIsValue Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(54).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(54).Value = CType(DiscQtyIsValue,String)
            End If
            If (Printer.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(55).Value = CType(Printer.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(55).Value = Global.System.DBNull.Value
            End If
            If (TableNo Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(56).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(56).Value = CType(TableNo,String)
            End If
            If (IsCookDone Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(57).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(57).Value = CType(IsCookDone,String)
            End If
            If (RefHoldSales Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(58).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(58).Value = CType(RefHoldSales,String)
            End If
            If (RefundQty.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(59).Value = CType(RefundQty.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(59).Value = Global.System.DBNull.Value
            End If
            If (SmCode Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(60).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(60).Value = CType(SmCode,String)
            End If
            If (ModifierGroup Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(61).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(61).Value = CType(ModifierGroup,String)
            End If
            If (IsDiscPrice Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(62).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(62).Value = CType(IsDiscPrice,String)
            End If
            If (ItemDiscValue.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(63).Value = CType(ItemDiscValue.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(63).Value = Global.System.DBNull.Value
            End If
            If (CardGroupDiscount.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(64).Value = CType(CardGroupDiscount.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(64).Value = Global.System.DBNull.Value
            End If
            If (FreeDiffItemQty.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(65).Value = CType(FreeDiffItemQty.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(65).Value = Global.System.DBNull.Value
            End If
            If (IsStkGiveFreeDiffItem Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(66).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(66).Value = CType(IsStkGiveFreeDiffItem,String)
            End If
            If (IsFreeDiffItem Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(67).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(67).Value = CType(IsFreeDiffItem,String)
            End If
            If (IsRangeDisc Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(68).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(68).Value = CType(IsRangeDisc,String)
            End If
            If (RangeDiscAmt.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(69).Value = CType(RangeDiscAmt.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(69).Value = Global.System.DBNull.Value
            End If
            If (IsRangeDiscPercent Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(70).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(70).Value = CType(IsRangeDiscPercent,String)
            End If
            If (RangeDiscValue.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(71).Value = CType(RangeDiscValue.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(71).Value = Global.System.DBNull.Value
            End If
            If (RangeDiscNo Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(72).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(72).Value = CType(RangeDiscNo,String)
            End If
            If (sIsGSTCom Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(73).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(73).Value = CType(sIsGSTCom,String)
            End If
            If (GSTComAmt.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(74).Value = CType(GSTComAmt.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(74).Value = Global.System.DBNull.Value
            End If
            If (AcDiscountCode Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(75).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(75).Value = CType(AcDiscountCode,String)
            End If
            If (NotAllowDiscount Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(76).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(76).Value = CType(NotAllowDiscount,String)
            End If
            If (Reason Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(77).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(77).Value = CType(Reason,String)
            End If
            If (VoidReason Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(78).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(78).Value = CType(VoidReason,String)
            End If
            If (IsTradeIn Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(79).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(79).Value = CType(IsTradeIn,String)
            End If
            If (PriceWGST.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(80).Value = CType(PriceWGST.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(80).Value = Global.System.DBNull.Value
            End If
            If (PriceWOGST.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(81).Value = CType(PriceWOGST.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(81).Value = Global.System.DBNull.Value
            End If
            If (DiscountWGST.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(82).Value = CType(DiscountWGST.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(82).Value = Global.System.DBNull.Value
            End If
            If (DiscountWOGST.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(83).Value = CType(DiscountWOGST.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(83).Value = Global.System.DBNull.Value
            End If
            If (ItemTotalWGST.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(84).Value = CType(ItemTotalWGST.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(84).Value = Global.System.DBNull.Value
            End If
            If (IsGstTaxExc Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(85).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(85).Value = CType(IsGstTaxExc,String)
            End If
            If (AcGstTaxCode Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(86).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(86).Value = CType(AcGstTaxCode,String)
            End If
            If (PriceInput.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(87).Value = CType(PriceInput.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(87).Value = Global.System.DBNull.Value
            End If
            If (fGstRate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(88).Value = CType(fGstRate.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(88).Value = Global.System.DBNull.Value
            End If
            If (StockIsSerialNumber Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(89).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(89).Value = CType(StockIsSerialNumber,String)
            End If
            If (IsManualChangedPromo Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(90).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(90).Value = CType(IsManualChangedPromo,String)
            End If
            If (MixNoOfItem.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(91).Value = CType(MixNoOfItem.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(91).Value = Global.System.DBNull.Value
            End If
            If (IsPriceExclusive Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(92).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(92).Value = CType(IsPriceExclusive,String)
            End If
            If (ItemBasePoint.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(93).Value = CType(ItemBasePoint.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(93).Value = Global.System.DBNull.Value
            End If
            If (ItemBonusPoint.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(94).Value = CType(ItemBonusPoint.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(94).Value = Global.System.DBNull.Value
            End If
            If (AcINCardBonusPointPlanMID Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(95).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(95).Value = CType(AcINCardBonusPointPlanMID,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(96).Value = CType(ItemBonusPointMultiplier,Decimal)
            If (Z001 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(97).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(97).Value = CType(Z001,String)
            End If
            If (Z001DiscPerQty.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(98).Value = CType(Z001DiscPerQty.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(98).Value = Global.System.DBNull.Value
            End If
            If (Z001PromoPrice.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(99).Value = CType(Z001PromoPrice.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(99).Value = Global.System.DBNull.Value
            End If
            If (Z002 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(100).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(100).Value = CType(Z002,String)
            End If
            If (Z002DiscPerQty.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(101).Value = CType(Z002DiscPerQty.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(101).Value = Global.System.DBNull.Value
            End If
            If (Z002PromoPrice.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(102).Value = CType(Z002PromoPrice.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(102).Value = Global.System.DBNull.Value
            End If
            If (Z003 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(103).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(103).Value = CType(Z003,String)
            End If
            If (Z003BuyID Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(104).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(104).Value = CType(Z003BuyID,String)
            End If
            If (Z003GetID Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(105).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(105).Value = CType(Z003GetID,String)
            End If
            If (Z003DiscPerQty.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(106).Value = CType(Z003DiscPerQty.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(106).Value = Global.System.DBNull.Value
            End If
            If (Z003PromoPrice.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(107).Value = CType(Z003PromoPrice.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(107).Value = Global.System.DBNull.Value
            End If
            If (Z003PromoQty.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(108).Value = CType(Z003PromoQty.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(108).Value = Global.System.DBNull.Value
            End If
            If (Z003BuyQty.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(109).Value = CType(Z003BuyQty.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(109).Value = Global.System.DBNull.Value
            End If
            If (Z004 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(110).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(110).Value = CType(Z004,String)
            End If
            If (Z004GetID Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(111).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(111).Value = CType(Z004GetID,String)
            End If
            If (Z004FixDiscAmt.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(112).Value = CType(Z004FixDiscAmt.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(112).Value = Global.System.DBNull.Value
            End If
            If (Z004HighestPromoPrice.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(113).Value = CType(Z004HighestPromoPrice.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(113).Value = Global.System.DBNull.Value
            End If
            If (Z004PromoQty.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(114).Value = CType(Z004PromoQty.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(114).Value = Global.System.DBNull.Value
            End If
            If (Z004Tier Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(115).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(115).Value = CType(Z004Tier,String)
            End If
            If (Z004TierDiscPerQty.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(116).Value = CType(Z004TierDiscPerQty.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(116).Value = Global.System.DBNull.Value
            End If
            If (Z004TierPromoPrice.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(117).Value = CType(Z004TierPromoPrice.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(117).Value = Global.System.DBNull.Value
            End If
            If (Z004TierPromoQty.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(118).Value = CType(Z004TierPromoQty.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(118).Value = Global.System.DBNull.Value
            End If
            If (Z005 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(119).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(119).Value = CType(Z005,String)
            End If
            If (Z005BuyID Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(120).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(120).Value = CType(Z005BuyID,String)
            End If
            If (Z005GetID Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(121).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(121).Value = CType(Z005GetID,String)
            End If
            If (Z005DiscPerQty.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(122).Value = CType(Z005DiscPerQty.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(122).Value = Global.System.DBNull.Value
            End If
            If (Z005PromoPrice.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(123).Value = CType(Z005PromoPrice.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(123).Value = Global.System.DBNull.Value
            End If
            If (Z005PromoQty.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(124).Value = CType(Z005PromoQty.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(124).Value = Global.System.DBNull.Value
            End If
            If (Z006 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(125).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(125).Value = CType(Z006,String)
            End If
            If (Z006BuyID Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(126).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(126).Value = CType(Z006BuyID,String)
            End If
            If (Z006GetID Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(127).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(127).Value = CType(Z006GetID,String)
            End If
            If (Z006PromoQty.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(128).Value = CType(Z006PromoQty.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(128).Value = Global.System.DBNull.Value
            End If
            If (Z006BuyQty.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(129).Value = CType(Z006BuyQty.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(129).Value = Global.System.DBNull.Value
            End If
            If (Z007 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(130).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(130).Value = CType(Z007,String)
            End If
            If (Z007FixDiscAmt.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(131).Value = CType(Z007FixDiscAmt.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(131).Value = Global.System.DBNull.Value
            End If
            If (Z007Auto Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(132).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(132).Value = CType(Z007Auto,String)
            End If
            If (Z007AutoFixDiscAmt.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(133).Value = CType(Z007AutoFixDiscAmt.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(133).Value = Global.System.DBNull.Value
            End If
            If (Z008 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(134).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(134).Value = CType(Z008,String)
            End If
            If (Z008GetID Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(135).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(135).Value = CType(Z008GetID,String)
            End If
            If (Z008DiscPerQty.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(136).Value = CType(Z008DiscPerQty.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(136).Value = Global.System.DBNull.Value
            End If
            If (Z008PromoPrice.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(137).Value = CType(Z008PromoPrice.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(137).Value = Global.System.DBNull.Value
            End If
            If (Z008PromoQty.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(138).Value = CType(Z008PromoQty.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(138).Value = Global.System.DBNull.Value
            End If
            If (ItemPromoQty.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(139).Value = CType(ItemPromoQty.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(139).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(140).Value = CType(StockPriceGlobal,Decimal)
            Me.Adapter.UpdateCommand.Parameters(141).Value = CType(StockPriceGlobalTotal,Decimal)
            If (PromotionType Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(142).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(142).Value = CType(PromotionType,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(143).Value = CType(PosCost,Decimal)
            If (IsManualDiscount Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(144).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(144).Value = CType(IsManualDiscount,String)
            End If
            If (IsManualChangePrice Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(145).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(145).Value = CType(IsManualChangePrice,String)
            End If
            If (ItemPriceDefault.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(146).Value = CType(ItemPriceDefault.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(146).Value = Global.System.DBNull.Value
            End If
            If (POSPrice.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(147).Value = CType(POSPrice.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(147).Value = Global.System.DBNull.Value
            End If
            If (IsRefund Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(148).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(148).Value = CType(IsRefund,String)
            End If
            If (AcINCardPointExemptID Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(149).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(149).Value = CType(AcINCardPointExemptID,String)
            End If
            If (Original_DocumentNo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_DocumentNo")
            Else
                Me.Adapter.UpdateCommand.Parameters(150).Value = CType(Original_DocumentNo,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(151).Value = CType(Original_ItemNo,Integer)
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.UpdateCommand.Connection.State
            If ((Me.Adapter.UpdateCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.UpdateCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.UpdateCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.UpdateCommand.Connection.Close
                End If
            End Try
        End Function
    End Class
    
End Namespace
