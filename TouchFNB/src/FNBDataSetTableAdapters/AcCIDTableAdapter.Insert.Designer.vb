Namespace FNBDataSetTableAdapters
    
    Partial Public Class AcCIDTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert(ByVal DocumentNo As String, ByVal ItemNo As Integer, ByVal StockID As String, ByVal Qty As Global.System.Nullable(Of Decimal), ByVal Cost As Global.System.Nullable(Of Decimal), ByVal Price As Global.System.Nullable(Of Decimal), ByVal Discount As Global.System.Nullable(Of Decimal), ByVal Notes As String, ByVal CreateBy As String, ByVal CreateDate As Date, ByVal EditBy As String, ByVal EditDate As Date, ByVal BarCode As String, ByVal UOM As String, ByVal UomQty As Global.System.Nullable(Of Decimal), ByVal StkPoint1 As Global.System.Nullable(Of Decimal), ByVal StkPoint2 As Global.System.Nullable(Of Decimal), ByVal StkPoint3 As Global.System.Nullable(Of Decimal), ByVal StkPointMethod As String, ByVal IsWeight As String, ByVal IsPwp As String, ByVal MixID As String, ByVal IsSent As String, ByVal IsStkQty As String, ByVal IsFreeOne As String, ByVal FOC As String, ByVal MinPriceLogin As String, ByVal RecNo As String, ByVal ItemAmount As Global.System.Nullable(Of Decimal), ByVal ItemTotal As Global.System.Nullable(Of Decimal), ByVal NegativeQtyLogin As String, ByVal DiscPercent As Global.System.Nullable(Of Decimal), ByVal DiscountLogin As String, ByVal StkPoint4 As Global.System.Nullable(Of Decimal), ByVal StkPoints As Global.System.Nullable(Of Decimal), ByVal StkPointAmt As Global.System.Nullable(Of Decimal), ByVal IsWeightItem As String, ByVal MinimumPrice As Global.System.Nullable(Of Decimal), ByVal PromoPrice As Global.System.Nullable(Of Decimal), ByVal StkDiscQty As Global.System.Nullable(Of Decimal), ByVal StkDiscount As Global.System.Nullable(Of Decimal), ByVal PwpPrice As Global.System.Nullable(Of Decimal), ByVal PwpAmount As Global.System.Nullable(Of Decimal), ByVal DiscountPromo As Global.System.Nullable(Of Decimal), ByVal DiscountQtyDisc As Global.System.Nullable(Of Decimal), ByVal DiscountMixMatch As Global.System.Nullable(Of Decimal), ByVal DiscountPWP As Global.System.Nullable(Of Decimal), ByVal MixDiscount As Global.System.Nullable(Of Decimal), ByVal DiscountUser As Global.System.Nullable(Of Decimal), ByVal FreeOneQty As Global.System.Nullable(Of Integer), ByVal StkGroupPoints As Global.System.Nullable(Of Decimal), ByVal StkGroupPointAmount As Global.System.Nullable(Of Decimal), ByVal IsPrint As String, ByVal Type As String, ByVal OrderTerminal As String, ByVal PositionNo As Global.System.Nullable(Of Integer), ByVal fGSTAmt As Global.System.Nullable(Of Decimal), ByVal TaxPerc As Global.System.Nullable(Of Decimal), ByVal DiscQtyIsValue As String, ByVal Printer As Global.System.Nullable(Of Integer), ByVal KitchenItemPrintCount As Global.System.Nullable(Of Integer), ByVal TableNo As String, ByVal IsCookDone As String, ByVal IsCookProgress As String, ByVal KitchenWaitTime As Global.System.Nullable(Of Integer), ByVal KitchenProgressTime As Global.System.Nullable(Of Integer), ByVal RefHoldSales As String, ByVal RefundQty As Global.System.Nullable(Of Decimal), ByVal SmCode As String, ByVal ModifierGroup As String, ByVal IsDiscPrice As String, ByVal ItemDiscValue As Global.System.Nullable(Of Decimal), ByVal PrintLineNo As Global.System.Nullable(Of Integer), ByVal ItemProgressBy As String, ByVal ItemProgressDate As Global.System.Nullable(Of Date), ByVal ItemDoneBy As String, ByVal ItemDoneDate As Global.System.Nullable(Of Date), ByVal ItemUndoBy As String, ByVal ItemUndoDate As Global.System.Nullable(Of Date), ByVal IsModifier As String, ByVal CardGroupDiscount As Global.System.Nullable(Of Decimal), ByVal FreeDiffItemQty As Global.System.Nullable(Of Decimal), ByVal IsStkGiveFreeDiffItem As String, ByVal IsFreeDiffItem As String, ByVal IsRangeDisc As String, ByVal RangeDiscNo As String, ByVal RangeDiscAmt As Global.System.Nullable(Of Decimal), ByVal RangeDiscValue As Global.System.Nullable(Of Decimal), ByVal IsRangeDiscPercent As String, ByVal sIsGSTCom As String, ByVal GSTComAmt As Global.System.Nullable(Of Decimal), ByVal AcDiscountCode As String, ByVal NotAllowDiscount As String, ByVal Reason As String, ByVal VoidReason As String, ByVal IsTradeIn As String, ByVal IsGstTaxExc As String, ByVal AcGstTaxCode As String, ByVal PriceWGST As Global.System.Nullable(Of Decimal), ByVal PriceWOGST As Global.System.Nullable(Of Decimal), ByVal DiscountWGST As Global.System.Nullable(Of Decimal), ByVal DiscountWOGST As Global.System.Nullable(Of Decimal), ByVal ItemTotalWGST As Global.System.Nullable(Of Decimal), ByVal PriceInput As Global.System.Nullable(Of Decimal), ByVal fGstRate As Global.System.Nullable(Of Decimal), ByVal MixNoOfItem As Global.System.Nullable(Of Decimal)) As Integer
            If (DocumentNo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("DocumentNo")
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(DocumentNo,String)
            End If
            Me.Adapter.InsertCommand.Parameters(1).Value = CType(ItemNo,Integer)
            If (StockID Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(StockID,String)
            End If
            If (Qty.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(Qty.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (Cost.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(Cost.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (Price.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(Price.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (Discount.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(Discount.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (Notes Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(Notes,String)
            End If
            If (CreateBy Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CreateBy")
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(CreateBy,String)
            End If
            Me.Adapter.InsertCommand.Parameters(9).Value = CType(CreateDate,Date)
            If (EditBy Is Nothing) Then
                Throw New Global.System.ArgumentNullException("EditBy")
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(EditBy,String)
            End If
            Me.Adapter.InsertCommand.Parameters(11).Value = CType(EditDate,Date)
            If (BarCode Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(BarCode,String)
            End If
            If (UOM Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(UOM,String)
            End If
            If (UomQty.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(UomQty.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (StkPoint1.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(StkPoint1.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (StkPoint2.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(StkPoint2.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (StkPoint3.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(StkPoint3.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (StkPointMethod Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(18).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(StkPointMethod,String)
            End If
            If (IsWeight Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(19).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(IsWeight,String)
            End If
            If (IsPwp Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(20).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(IsPwp,String)
            End If
            If (MixID Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(21).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(MixID,String)
            End If
            If (IsSent Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(22).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(IsSent,String)
            End If
            If (IsStkQty Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(23).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(IsStkQty,String)
            End If
            If (IsFreeOne Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(24).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(24).Value = CType(IsFreeOne,String)
            End If
            If (FOC Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(25).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(FOC,String)
            End If
            If (MinPriceLogin Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(26).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(26).Value = CType(MinPriceLogin,String)
            End If
            If (RecNo Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(27).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(27).Value = CType(RecNo,String)
            End If
            If (ItemAmount.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(28).Value = CType(ItemAmount.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(28).Value = Global.System.DBNull.Value
            End If
            If (ItemTotal.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(29).Value = CType(ItemTotal.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(29).Value = Global.System.DBNull.Value
            End If
            If (NegativeQtyLogin Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(30).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(30).Value = CType(NegativeQtyLogin,String)
            End If
            If (DiscPercent.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(31).Value = CType(DiscPercent.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(31).Value = Global.System.DBNull.Value
            End If
            If (DiscountLogin Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(32).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(32).Value = CType(DiscountLogin,String)
            End If
            If (StkPoint4.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(33).Value = CType(StkPoint4.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(33).Value = Global.System.DBNull.Value
            End If
            If (StkPoints.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(34).Value = CType(StkPoints.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(34).Value = Global.System.DBNull.Value
            End If
            If (StkPointAmt.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(35).Value = CType(StkPointAmt.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(35).Value = Global.System.DBNull.Value
            End If
            If (IsWeightItem Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(36).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(36).Value = CType(IsWeightItem,String)
            End If
            If (MinimumPrice.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(37).Value = CType(MinimumPrice.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(37).Value = Global.System.DBNull.Value
            End If
            If (PromoPrice.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(38).Value = CType(PromoPrice.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(38).Value = Global.System.DBNull.Value
            End If
            If (StkDiscQty.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(39).Value = CType(StkDiscQty.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(39).Value = Global.System.DBNull.Value
            End If
            If (StkDiscount.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(40).Value = CType(StkDiscount.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(40).Value = Global.System.DBNull.Value
            End If
            If (PwpPrice.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(41).Value = CType(PwpPrice.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(41).Value = Global.System.DBNull.Value
            End If
            If (PwpAmount.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(42).Value = CType(PwpAmount.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(42).Value = Global.System.DBNull.Value
            End If
            If (DiscountPromo.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(43).Value = CType(DiscountPromo.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(43).Value = Global.System.DBNull.Value
            End If
            If (DiscountQtyDisc.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(44).Value = CType(DiscountQtyDisc.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(44).Value = Global.System.DBNull.Value
            End If
            If (DiscountMixMatch.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(45).Value = CType(DiscountMixMatch.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(45).Value = Global.System.DBNull.Value
            End If
            If (DiscountPWP.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(46).Value = CType(DiscountPWP.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(46).Value = Global.System.DBNull.Value
            End If
            If (MixDiscount.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(47).Value = CType(MixDiscount.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(47).Value = Global.System.DBNull.Value
            End If
            If (DiscountUser.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(48).Value = CType(DiscountUser.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(48).Value = Global.System.DBNull.Value
            End If
            If (FreeOneQty.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(49).Value = CType(FreeOneQty.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(49).Value = Global.System.DBNull.Value
            End If
            If (StkGroupPoints.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(50).Value = CType(StkGroupPoints.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(50).Value = Global.System.DBNull.Value
            End If
            If (StkGroupPointAmount.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(51).Value = CType(StkGroupPointAmount.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(51).Value = Global.System.DBNull.Value
            End If
            If (IsPrint Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(52).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(52).Value = CType(IsPrint,String)
            End If
            If (Type Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(53).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(53).Value = CType(Type,String)
            End If
            If (OrderTerminal Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(54).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(54).Value = CType(OrderTerminal,String)
            End If
            If (PositionNo.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(55).Value = CType(PositionNo.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(55).Value = Global.System.DBNull.Value
            End If
            If (fGSTAmt.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(56).Value = CType(fGSTAmt.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(56).Value = Global.System.DBNull.Value
            End If
            If (TaxPerc.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(57).Value = CType(TaxPerc.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(57).Value = Global.System.DBNull.Value
            End If
            If (DiscQtyIsValue Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(58).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(58).Value = CType(DiscQtyIsValue,String)
            End If
            If (Printer.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(59).Value = CType(Printer.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(59).Value = Global.System.DBNull.Value
            End If
            If (KitchenItemPrintCount.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(60).Value = CType(KitchenItemPrintCount.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(60).Value = Global.System.DBNull.Value
            End If
            If (TableNo Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(61).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(61).Value = CType(TableNo,String)
            End If
            If (IsCookDone Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(62).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(62).Value = CType(IsCookDone,String)
            End If
            If (IsCookProgress Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(63).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(63).Value = CType(IsCookProgress,String)
            End If
            If (KitchenWaitTime.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(64).Value = CType(KitchenWaitTime.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(64).Value = Global.System.DBNull.Value
            End If
            If (KitchenProgressTime.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(65).Value = CType(KitchenProgressTime.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(65).Value = Global.System.DBNull.Value
            End If
            If (RefHoldSales Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(66).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(66).Value = CType(RefHoldSales,String)
            End If
            If (RefundQty.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(67).Value = CType(RefundQty.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(67).Value = Global.System.DBNull.Value
            End If
            If (SmCode Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(68).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(68).Value = CType(SmCode,String)
            End If
            If (ModifierGroup Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(69).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(69).Value = CType(ModifierGroup,String)
            End If
            If (IsDiscPrice Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(70).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(70).Value = CType(IsDiscPrice,String)
            End If
            If (ItemDiscValue.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(71).Value = CType(ItemDiscValue.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(71).Value = Global.System.DBNull.Value
            End If
            If (PrintLineNo.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(72).Value = CType(PrintLineNo.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(72).Value = Global.System.DBNull.Value
            End If
            If (ItemProgressBy Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(73).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(73).Value = CType(ItemProgressBy,String)
            End If
            If (ItemProgressDate.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(74).Value = CType(ItemProgressDate.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(74).Value = Global.System.DBNull.Value
            End If
            If (ItemDoneBy Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(75).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(75).Value = CType(ItemDoneBy,String)
            End If
            If (ItemDoneDate.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(76).Value = CType(ItemDoneDate.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(76).Value = Global.System.DBNull.Value
            End If
            If (ItemUndoBy Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(77).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(77).Value = CType(ItemUndoBy,String)
            End If
            If (ItemUndoDate.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(78).Value = CType(ItemUndoDate.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(78).Value = Global.System.DBNull.Value
            End If
            If (IsModifier Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(79).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(79).Value = CType(IsModifier,String)
            End If
            If (CardGroupDiscount.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(80).Value = CType(CardGroupDiscount.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(80).Value = Global.System.DBNull.Value
            End If
            If (FreeDiffItemQty.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(81).Value = CType(FreeDiffItemQty.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(81).Value = Global.System.DBNull.Value
            End If
            If (IsStkGiveFreeDiffItem Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(82).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(82).Value = CType(IsStkGiveFreeDiffItem,String)
            End If
            If (IsFreeDiffItem Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(83).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(83).Value = CType(IsFreeDiffItem,String)
            End If
            If (IsRangeDisc Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(84).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(84).Value = CType(IsRangeDisc,String)
            End If
            If (RangeDiscNo Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(85).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(85).Value = CType(RangeDiscNo,String)
            End If
            If (RangeDiscAmt.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(86).Value = CType(RangeDiscAmt.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(86).Value = Global.System.DBNull.Value
            End If
            If (RangeDiscValue.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(87).Value = CType(RangeDiscValue.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(87).Value = Global.System.DBNull.Value
            End If
            If (IsRangeDiscPercent Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(88).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(88).Value = CType(IsRangeDiscPercent,String)
            End If
            If (sIsGSTCom Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(89).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(89).Value = CType(sIsGSTCom,String)
            End If
            If (GSTComAmt.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(90).Value = CType(GSTComAmt.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(90).Value = Global.System.DBNull.Value
            End If
            If (AcDiscountCode Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(91).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(91).Value = CType(AcDiscountCode,String)
            End If
            If (NotAllowDiscount Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(92).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(92).Value = CType(NotAllowDiscount,String)
            End If
            If (Reason Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(93).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(93).Value = CType(Reason,String)
            End If
            If (VoidReason Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(94).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(94).Value = CType(VoidReason,String)
            End If
            If (IsTradeIn Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(95).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(95).Value = CType(IsTradeIn,String)
            End If
            If (IsGstTaxExc Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(96).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(96).Value = CType(IsGstTaxExc,String)
            End If
            If (AcGstTaxCode Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(97).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(97).Value = CType(AcGstTaxCode,String)
            End If
            If (PriceWGST.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(98).Value = CType(PriceWGST.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(98).Value = Global.System.DBNull.Value
            End If
            If (PriceWOGST.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(99).Value = CType(PriceWOGST.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(99).Value = Global.System.DBNull.Value
            End If
            If (DiscountWGST.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(100).Value = CType(DiscountWGST.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(100).Value = Global.System.DBNull.Value
            End If
            If (DiscountWOGST.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(101).Value = CType(DiscountWOGST.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(101).Value = Global.System.DBNull.Value
            End If
            If (ItemTotalWGST.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(102).Value = CType(ItemTotalWGST.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(102).Value = Global.System.DBNull.Value
            End If
            If (PriceInput.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(103).Value = CType(PriceInput.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(103).Value = Global.System.DBNull.Value
            End If
            If (fGstRate.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(104).Value = CType(fGstRate.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(104).Value = Global.System.DBNull.Value
            End If
            If (MixNoOfItem.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(105).Value = CType(MixNoOfItem.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(105).Value = Global.System.DBNull.Value
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            If ((Me.Adapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.InsertCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.InsertCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.InsertCommand.Connection.Close
                End If
            End Try
        End Function
        
    End Class
    
End Namespace
