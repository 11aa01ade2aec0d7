Namespace FNBDataSetTableAdapters
    
    Partial Public Class AcCSMTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update(ByVal DocumentNo As String, ByVal CardID As String, ByVal DocumentDate As Date, ByVal SalesPerson As String, ByVal Area As String, ByVal ShipVia As String, ByVal ShipAttention As String, ByVal ShipAddress1 As String, ByVal ShipAddress2 As String, ByVal ShipAddress3 As String, ByVal ShipAddress4 As String, ByVal ShipTel1 As String, ByVal ShipTel2 As String, ByVal Amount As Global.System.Nullable(Of Decimal), ByVal Discount As Global.System.Nullable(Of Decimal), ByVal Tax As Global.System.Nullable(Of Decimal), ByVal Remark As String, ByVal CreateBy As String, ByVal CreateDate As Date, ByVal EditBy As String, ByVal EditDate As Date, ByVal Counter As String, ByVal IsSync As String, ByVal Terminal As String, ByVal Cash As Global.System.Nullable(Of Decimal), ByVal Cashier As String, ByVal Change As Global.System.Nullable(Of Decimal), ByVal DocumentTime As Global.System.Nullable(Of Date), ByVal Card As Global.System.Nullable(Of Decimal), ByVal Other As Global.System.Nullable(Of Decimal), ByVal CardNo As String, ByVal BankCharges As Global.System.Nullable(Of Decimal), ByVal ApprovalCode As String, ByVal CardType As String, ByVal CardAccount As String, ByVal TableNo As String, ByVal Tax1 As Global.System.Nullable(Of Decimal), ByVal BankChargesType As String, ByVal PointMethod As String, ByVal PointAmount As Global.System.Nullable(Of Decimal), ByVal AllowPoint As String, ByVal PointExcludeDiscount As String, ByVal UploadDate As Global.System.Nullable(Of Date), ByVal SupervisorLogin As String, ByVal Void As String, ByVal IsVoidSync As String, ByVal TermID As String, ByVal JobNo As String, ByVal DeleteLogin As String, ByVal Point4 As Global.System.Nullable(Of Decimal), ByVal VoidLogin As String, ByVal DiscountLogin As String, ByVal ItemDiscount As Global.System.Nullable(Of Decimal), ByVal NetAmount As Global.System.Nullable(Of Decimal), ByVal PointCollect As Global.System.Nullable(Of Decimal), ByVal Status As String, ByVal Points As Global.System.Nullable(Of Decimal), ByVal Pax As Global.System.Nullable(Of Integer), ByVal ReceiptNo As String, ByVal IsHold As String, ByVal CentBalance As Global.System.Nullable(Of Decimal), ByVal TableOriginal As String, ByVal Entertainment As Global.System.Nullable(Of Decimal), ByVal RefHoldSales As String, ByVal RefundReceiptNo As String, ByVal deposit As Global.System.Nullable(Of Decimal), ByVal DepositCash As Global.System.Nullable(Of Decimal), ByVal DepositCard As Global.System.Nullable(Of Decimal), ByVal DepositOther As Global.System.Nullable(Of Decimal), ByVal AcDiscountCode As String, ByVal Reason As String, ByVal IsDepositTransaction As String, ByVal DepositCollectionDate As Global.System.Nullable(Of Date), ByVal IsDepositVoid As String, ByVal DepositRemark As String, ByVal IsDepositRefund As String, ByVal TotalQty As Global.System.Nullable(Of Decimal), ByVal InCardNo As String, ByVal InCardName As String, ByVal InCardOpenPointBalance As Global.System.Nullable(Of Integer), ByVal InCardPointBalance As Global.System.Nullable(Of Integer), ByVal InCardAmountAvailable As Global.System.Nullable(Of Decimal), ByVal InCardSaleApprovalNo As String, ByVal InCardPointCollect As Global.System.Nullable(Of Integer), ByVal InCardRedeemApprovalNo As String, ByVal InCardRedeemAmount As Global.System.Nullable(Of Decimal), ByVal InCardPointRedeem As Global.System.Nullable(Of Integer), ByVal IsGSTReg As String, ByVal fGSTAmt As Global.System.Nullable(Of Decimal), ByVal fGSTAmtExc As Global.System.Nullable(Of Decimal), ByVal Tax1fGSTAmt As Global.System.Nullable(Of Decimal), ByVal Tax1WGST As Global.System.Nullable(Of Decimal), ByVal Tax1WOGST As Global.System.Nullable(Of Decimal), ByVal fGSTAmtDep As Global.System.Nullable(Of Decimal), ByVal IsTax1CompoundTax As String, ByVal Tax1AcGstTaxCode As String, ByVal fGstRate As Global.System.Nullable(Of Decimal), ByVal InCardOpenCreditBalance As Global.System.Nullable(Of Decimal), ByVal CustomerName As String, ByVal IncardRemark1 As String, ByVal IncardRemark2 As String, ByVal IsEnableSVT As String, ByVal IsEnableSLT As String, ByVal ParcelHandlingMethod As String, ByVal POSMallCustCardNo As String, ByVal POSMallCustMobile As String, ByVal AcReferralID As String, ByVal InCard_MXP As Global.System.Nullable(Of Decimal), ByVal InCard_OXP As Global.System.Nullable(Of Decimal), ByVal InCard_BXP As Global.System.Nullable(Of Decimal), ByVal TotalItemBasePoint As Global.System.Nullable(Of Decimal), ByVal TotalItemBonusPoint As Global.System.Nullable(Of Decimal), ByVal Point1 As Global.System.Nullable(Of Decimal), ByVal Point2 As Global.System.Nullable(Of Decimal), ByVal Point3 As Global.System.Nullable(Of Decimal), ByVal IsStaffPurchase As String, ByVal StaffPurchaseLimitLogin As String, ByVal MAPPurchaseLimit As Global.System.Nullable(Of Decimal), ByVal MAPPercent As Decimal, ByVal MAPAmountTotal As Global.System.Nullable(Of Decimal), ByVal IsQuotation As String, ByVal DepositVoidDate As Global.System.Nullable(Of Date), ByVal AcINCardPackageID As String, ByVal IsCouponAwardDisable As String, ByVal IsExchangeTransaction As String, ByVal DepositNo As String, ByVal Original_DocumentNo As String) As Integer
            If (DocumentNo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("DocumentNo")
            Else
                Me.Adapter.UpdateCommand.Parameters(0).Value = CType(DocumentNo,String)
            End If
            If (CardID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CardID")
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(CardID,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(2).Value = CType(DocumentDate,Date)
            If (SalesPerson Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(SalesPerson,String)
            End If
            If (Area Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(Area,String)
            End If
            If (ShipVia Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(ShipVia,String)
            End If
            If (ShipAttention Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(ShipAttention,String)
            End If
            If (ShipAddress1 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(7).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(ShipAddress1,String)
            End If
            If (ShipAddress2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(ShipAddress2,String)
            End If
            If (ShipAddress3 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(9).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(ShipAddress3,String)
            End If
            If (ShipAddress4 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(10).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(ShipAddress4,String)
            End If
            If (ShipTel1 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(11).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(ShipTel1,String)
            End If
            If (ShipTel2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(12).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(ShipTel2,String)
            End If
            If (Amount.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(Amount.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = Global.System.DBNull.Value
            End If
            If (Discount.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(Discount.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (Tax.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(Tax.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (Remark Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(16).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(Remark,String)
            End If
            If (CreateBy Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CreateBy")
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(CreateBy,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(18).Value = CType(CreateDate,Date)
            If (EditBy Is Nothing) Then
                Throw New Global.System.ArgumentNullException("EditBy")
            Else
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(EditBy,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(20).Value = CType(EditDate,Date)
            If (Counter Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(21).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(Counter,String)
            End If
            If (IsSync Is Nothing) Then
                Throw New Global.System.ArgumentNullException("IsSync")
            Else
                Me.Adapter.UpdateCommand.Parameters(22).Value = CType(IsSync,String)
            End If
            If (Terminal Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Terminal")
            Else
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(Terminal,String)
            End If
            If (Cash.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(24).Value = CType(Cash.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (Cashier Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Cashier")
            Else
                Me.Adapter.UpdateCommand.Parameters(25).Value = CType(Cashier,String)
            End If
            If (Change.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(26).Value = CType(Change.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (DocumentTime.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(27).Value = CType(DocumentTime.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(27).Value = Global.System.DBNull.Value
            End If
            If (Card.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(28).Value = CType(Card.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(28).Value = Global.System.DBNull.Value
            End If
            If (Other.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(29).Value = CType(Other.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(29).Value = Global.System.DBNull.Value
            End If
            If (CardNo Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(30).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(30).Value = CType(CardNo,String)
            End If
            If (BankCharges.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(31).Value = CType(BankCharges.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(31).Value = Global.System.DBNull.Value
            End If
            If (ApprovalCode Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(32).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(32).Value = CType(ApprovalCode,String)
            End If
            If (CardType Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(33).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(33).Value = CType(CardType,String)
            End If
            If (CardAccount Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(34).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(34).Value = CType(CardAccount,String)
            End If
            If (TableNo Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(35).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(35).Value = CType(TableNo,String)
            End If
            If (Tax1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(36).Value = CType(Tax1.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(36).Value = Global.System.DBNull.Value
            End If
            If (BankChargesType Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(37).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(37).Value = CType(BankChargesType,String)
            End If
            If (PointMethod Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(38).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(38).Value = CType(PointMethod,String)
            End If
            If (PointAmount.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(39).Value = CType(PointAmount.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(39).Value = Global.System.DBNull.Value
            End If
            If (AllowPoint Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(40).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(40).Value = CType(AllowPoint,String)
            End If
            If (PointExcludeDiscount Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(41).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(41).Value = CType(PointExcludeDiscount,String)
            End If
            If (UploadDate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(42).Value = CType(UploadDate.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(42).Value = Global.System.DBNull.Value
            End If
            If (SupervisorLogin Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(43).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(43).Value = CType(SupervisorLogin,String)
            End If
            If (Void Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(44).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(44).Value = CType(Void,String)
            End If
            If (IsVoidSync Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(45).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(45).Value = CType(IsVoidSync,String)
            End If
            If (TermID Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(46).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(46).Value = CType(TermID,String)
            End If
            If (JobNo Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(47).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(47).Value = CType(JobNo,String)
            End If
            If (DeleteLogin Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(48).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(48).Value = CType(DeleteLogin,String)
            End If
            If (Point4.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(49).Value = CType(Point4.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(49).Value = Global.System.DBNull.Value
            End If
            If (VoidLogin Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(50).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(50).Value = CType(VoidLogin,String)
            End If
            If (DiscountLogin Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(51).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(51).Value = CType(DiscountLogin,String)
            End If
            If (ItemDiscount.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(52).Value = CType(ItemDiscount.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(52).Value = Global.System.DBNull.Value
            End If
            If (NetAmount.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(53).Value = CType(NetAmount.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(53).Value = Global.System.DBNull.Value
            End If
            If (PointCollect.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(54).Value = CType(PointCollect.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(54).Value = Global.System.DBNull.Value
            End If
            If (Status Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(55).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(55).Value = CType(Status,String)
            End If
            If (Points.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(56).Value = CType(Points.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(56).Value = Global.System.DBNull.Value
            End If
            If (Pax.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(57).Value = CType(Pax.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(57).Value = Global.System.DBNull.Value
            End If
            If (ReceiptNo Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(58).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(58).Value = CType(ReceiptNo,String)
            End If
            If (IsHold Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(59).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(59).Value = CType(IsHold,String)
            End If
            If (CentBalance.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(60).Value = CType(CentBalance.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(60).Value = Global.System.DBNull.Value
            End If
            If (TableOriginal Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(61).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(61).Value = CType(TableOriginal,String)
            End If
            If (Entertainment.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(62).Value = CType(Entertainment.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(62).Value = Global.System.DBNull.Value
            End If
            If (RefHoldSales Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(63).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(63).Value = CType(RefHoldSales,String)
            End If
            If (RefundReceiptNo Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(64).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(64).Value = CType(RefundReceiptNo,String)
            End If
            If (deposit.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(65).Value = CType(deposit.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(65).Value = Global.System.DBNull.Value
            End If
            If (DepositCash.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(66).Value = CType(DepositCash.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(66).Value = Global.System.DBNull.Value
            End If
            If (DepositCard.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(67).Value = CType(DepositCard.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(67).Value = Global.System.DBNull.Value
            End If
            If (DepositOther.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(68).Value = CType(DepositOther.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(68).Value = Global.System.DBNull.Value
            End If
            If (AcDiscountCode Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(69).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(69).Value = CType(AcDiscountCode,String)
            End If
            If (Reason Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(70).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(70).Value = CType(Reason,String)
            End If
            If (IsDepositTransaction Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(71).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(71).Value = CType(IsDepositTransaction,String)
            End If
            If (DepositCollectionDate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(72).Value = CType(DepositCollectionDate.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(72).Value = Global.System.DBNull.Value
            End If
            If (IsDepositVoid Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(73).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(73).Value = CType(IsDepositVoid,String)
            End If
            If (DepositRemark Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(74).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(74).Value = CType(DepositRemark,String)
            End If
            If (IsDepositRefund Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(75).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(75).Value = CType(IsDepositRefund,String)
            End If
            If (TotalQty.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(76).Value = CType(TotalQty.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(76).Value = Global.System.DBNull.Value
            End If
            If (InCardNo Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(77).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(77).Value = CType(InCardNo,String)
            End If
            If (InCardName Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(78).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(78).Value = CType(InCardName,String)
            End If
            If (InCardOpenPointBalance.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(79).Value = CType(InCardOpenPointBalance.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(79).Value = Global.System.DBNull.Value
            End If
            If (InCardPointBalance.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(80).Value = CType(InCardPointBalance.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(80).Value = Global.System.DBNull.Value
            End If
            If (InCardAmountAvailable.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(81).Value = CType(InCardAmountAvailable.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(81).Value = Global.System.DBNull.Value
            End If
            If (InCardSaleApprovalNo Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(82).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(82).Value = CType(InCardSaleApprovalNo,String)
            End If
            If (InCardPointCollect.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(83).Value = CType(InCardPointCollect.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(83).Value = Global.System.DBNull.Value
            End If
            If (InCardRedeemApprovalNo Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(84).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(84).Value = CType(InCardRedeemApprovalNo,String)
            End If
            If (InCardRedeemAmount.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(85).Value = CType(InCardRedeemAmount.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(85).Value = Global.System.DBNull.Value
            End If
            If (InCardPointRedeem.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(86).Value = CType(InCardPointRedeem.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(86).Value = Global.System.DBNull.Value
            End If
            If (IsGSTReg Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(87).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(87).Value = CType(IsGSTReg,String)
            End If
            If (fGSTAmt.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(88).Value = CType(fGSTAmt.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(88).Value = Global.System.DBNull.Value
            End If
            If (fGSTAmtExc.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(89).Value = CType(fGSTAmtExc.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(89).Value = Global.System.DBNull.Value
            End If
            If (Tax1fGSTAmt.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(90).Value = CType(Tax1fGSTAmt.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(90).Value = Global.System.DBNull.Value
            End If
            If (Tax1WGST.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(91).Value = CType(Tax1WGST.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(91).Value = Global.System.DBNull.Value
            End If
            If (Tax1WOGST.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(92).Value = CType(Tax1WOGST.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(92).Value = Global.System.DBNull.Value
            End If
            If (fGSTAmtDep.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(93).Value = CType(fGSTAmtDep.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(93).Value = Global.System.DBNull.Value
            End If
            If (IsTax1CompoundTax Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(94).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(94).Value = CType(IsTax1CompoundTax,String)
            End If
            If (Tax1AcGstTaxCode Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(95).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(95).Value = CType(Tax1AcGstTaxCode,String)
            End If
            If (fGstRate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(96).Value = CType(fGstRate.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(96).Value = Global.System.DBNull.Value
            End If
            If (InCardOpenCreditBalance.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(97).Value = CType(InCardOpenCreditBalance.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(97).Value = Global.System.DBNull.Value
            End If
            If (CustomerName Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(98).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(98).Value = CType(CustomerName,String)
            End If
            If (IncardRemark1 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(99).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(99).Value = CType(IncardRemark1,String)
            End If
            If (IncardRemark2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(100).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(100).Value = CType(IncardRemark2,String)
            End If
            If (IsEnableSVT Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(101).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(101).Value = CType(IsEnableSVT,String)
            End If
            If (IsEnableSLT Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(102).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(102).Value = CType(IsEnableSLT,String)
            End If
            If (ParcelHandlingMethod Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(103).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(103).Value = CType(ParcelHandlingMethod,String)
            End If
            If (POSMallCustCardNo Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(104).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(104).Value = CType(POSMallCustCardNo,String)
            End If
            If (POSMallCustMobile Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(105).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(105).Value = CType(POSMallCustMobile,String)
            End If
            If (AcReferralID Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(106).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(106).Value = CType(AcReferralID,String)
            End If
            If (InCard_MXP.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(107).Value = CType(InCard_MXP.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(107).Value = Global.System.DBNull.Value
            End If
            If (InCard_OXP.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(108).Value = CType(InCard_OXP.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(108).Value = Global.System.DBNull.Value
            End If
            If (InCard_BXP.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(109).Value = CType(InCard_BXP.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(109).Value = Global.System.DBNull.Value
            End If
            If (TotalItemBasePoint.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(110).Value = CType(TotalItemBasePoint.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(110).Value = Global.System.DBNull.Value
            End If
            If (TotalItemBonusPoint.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(111).Value = CType(TotalItemBonusPoint.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(111).Value = Global.System.DBNull.Value
            End If
            If (Point1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(112).Value = CType(Point1.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(112).Value = Global.System.DBNull.Value
            End If
            If (Point2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(113).Value = CType(Point2.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(113).Value = Global.System.DBNull.Value
            End If
            If (Point3.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(114).Value = CType(Point3.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(114).Value = Global.System.DBNull.Value
            End If
            If (IsStaffPurchase Is Nothing) Then
                Throw New Global.System.ArgumentNullException("IsStaffPurchase")
            Else
                Me.Adapter.UpdateCommand.Parameters(115).Value = CType(IsStaffPurchase,String)
            End If
            If (StaffPurchaseLimitLogin Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(116).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(116).Value = CType(StaffPurchaseLimitLogin,String)
            End If
            If (MAPPurchaseLimit.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(117).Value = CType(MAPPurchaseLimit.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(117).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(118).Value = CType(MAPPercent,Decimal)
            If (MAPAmountTotal.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(119).Value = CType(MAPAmountTotal.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(119).Value = Global.System.DBNull.Value
            End If
            If (IsQuotation Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(120).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(120).Value = CType(IsQuotation,String)
            End If
            If (DepositVoidDate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(121).Value = CType(DepositVoidDate.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(121).Value = Global.System.DBNull.Value
            End If
            If (AcINCardPackageID Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(122).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(122).Value = CType(AcINCardPackageID,String)
            End If
            If (IsCouponAwardDisable Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(123).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(123).Value = CType(IsCouponAwardDisable,String)
            End If
            If (IsExchangeTransaction Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(124).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(124).Value = CType(IsExchangeTransaction,String)
            End If
            If (DepositNo Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(125).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(125).Value = CType(DepositNo,String)
            End If
            If (Original_DocumentNo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_DocumentNo")
            Else
                Me.Adapter.UpdateCommand.Parameters(126).Value = CType(Original_DocumentNo,String)
            End If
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
