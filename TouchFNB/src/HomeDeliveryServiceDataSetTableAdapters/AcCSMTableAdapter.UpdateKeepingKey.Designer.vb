Namespace HomeDeliveryServiceDataSetTableAdapters
    
    Partial Public Class AcCSMTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update( _
                    ByVal CardID As String,  _
                    ByVal DocumentDate As Date,  _
                    ByVal SalesPerson As String,  _
                    ByVal Area As String,  _
                    ByVal ShipVia As String,  _
                    ByVal ShipAttention As String,  _
                    ByVal ShipAddress1 As String,  _
                    ByVal ShipAddress2 As String,  _
                    ByVal ShipAddress3 As String,  _
                    ByVal ShipAddress4 As String,  _
                    ByVal ShipTel1 As String,  _
                    ByVal ShipTel2 As String,  _
                    ByVal Amount As Global.System.Nullable(Of Decimal),  _
                    ByVal Discount As Global.System.Nullable(Of Decimal),  _
                    ByVal Tax As Global.System.Nullable(Of Decimal),  _
                    ByVal Remark As String,  _
                    ByVal CreateBy As String,  _
                    ByVal CreateDate As Date,  _
                    ByVal EditBy As String,  _
                    ByVal EditDate As Date,  _
                    ByVal Counter As String,  _
                    ByVal IsSync As String,  _
                    ByVal Terminal As String,  _
                    ByVal Cash As Global.System.Nullable(Of Decimal),  _
                    ByVal Cashier As String,  _
                    ByVal TotalQty As Global.System.Nullable(Of Decimal),  _
                    ByVal Change As Global.System.Nullable(Of Decimal),  _
                    ByVal DocumentTime As Global.System.Nullable(Of Date),  _
                    ByVal Card As Global.System.Nullable(Of Decimal),  _
                    ByVal Other As Global.System.Nullable(Of Decimal),  _
                    ByVal CardNo As String,  _
                    ByVal BankCharges As Global.System.Nullable(Of Decimal),  _
                    ByVal ApprovalCode As String,  _
                    ByVal CardType As String,  _
                    ByVal CardAccount As String,  _
                    ByVal TableNo As String,  _
                    ByVal Tax1 As Global.System.Nullable(Of Decimal),  _
                    ByVal BankChargesType As String,  _
                    ByVal Point1 As Global.System.Nullable(Of Decimal),  _
                    ByVal Point2 As Global.System.Nullable(Of Decimal),  _
                    ByVal Point3 As Global.System.Nullable(Of Decimal),  _
                    ByVal PointMethod As String,  _
                    ByVal Points As Global.System.Nullable(Of Decimal),  _
                    ByVal PointAmount As Global.System.Nullable(Of Decimal),  _
                    ByVal AllowPoint As String,  _
                    ByVal UploadDate As Global.System.Nullable(Of Date),  _
                    ByVal PointExcludeDiscount As String,  _
                    ByVal SupervisorLogin As String,  _
                    ByVal Void As String,  _
                    ByVal IsVoidSync As String,  _
                    ByVal TermID As String,  _
                    ByVal JobNo As String,  _
                    ByVal DeleteLogin As String,  _
                    ByVal Point4 As Global.System.Nullable(Of Decimal),  _
                    ByVal VoidLogin As String,  _
                    ByVal DiscountLogin As String,  _
                    ByVal ItemDiscount As Global.System.Nullable(Of Decimal),  _
                    ByVal NetAmount As Global.System.Nullable(Of Decimal),  _
                    ByVal PointCollect As Global.System.Nullable(Of Decimal),  _
                    ByVal Status As String,  _
                    ByVal Pax As Global.System.Nullable(Of Integer),  _
                    ByVal Type As String,  _
                    ByVal ReceiptNo As String,  _
                    ByVal IsHold As String,  _
                    ByVal CentBalance As Global.System.Nullable(Of Decimal),  _
                    ByVal IsPrinted As String,  _
                    ByVal TableOriginal As String,  _
                    ByVal PrintCount As Global.System.Nullable(Of Integer),  _
                    ByVal HoldPrintCount As Global.System.Nullable(Of Integer),  _
                    ByVal Entertainment As Global.System.Nullable(Of Decimal),  _
                    ByVal RefHoldSales As String,  _
                    ByVal RefundReceiptNo As String,  _
                    ByVal TableSection As String,  _
                    ByVal deposit As Global.System.Nullable(Of Decimal),  _
                    ByVal TerminalHold As String,  _
                    ByVal OrderSeq As Global.System.Nullable(Of Integer),  _
                    ByVal IsExportCSV As String,  _
                    ByVal DepositCash As Global.System.Nullable(Of Decimal),  _
                    ByVal DepositCard As Global.System.Nullable(Of Decimal),  _
                    ByVal DepositOther As Global.System.Nullable(Of Decimal),  _
                    ByVal DepositNo As String,  _
                    ByVal ReSync As String,  _
                    ByVal IsPDASync As String,  _
                    ByVal AcDiscountCode As String,  _
                    ByVal Reason As String,  _
                    ByVal IsDepositTransaction As String,  _
                    ByVal DepositCollectionDate As Global.System.Nullable(Of Date),  _
                    ByVal IsDepositVoid As String,  _
                    ByVal DepositRemark As String,  _
                    ByVal IsDepositRefund As String,  _
                    ByVal InCardNo As String,  _
                    ByVal InCardName As String,  _
                    ByVal InCardOpenPointBalance As Global.System.Nullable(Of Integer),  _
                    ByVal InCardPointCollect As Global.System.Nullable(Of Integer),  _
                    ByVal InCardPointBalance As Global.System.Nullable(Of Integer),  _
                    ByVal InCardAmountAvailable As Global.System.Nullable(Of Decimal),  _
                    ByVal InCardSaleApprovalNo As String,  _
                    ByVal InCardRedeemApprovalNo As String,  _
                    ByVal InCardRedeemAmount As Global.System.Nullable(Of Decimal),  _
                    ByVal InCardPointRedeem As Global.System.Nullable(Of Integer),  _
                    ByVal IsGSTReg As String,  _
                    ByVal fGSTAmt As Global.System.Nullable(Of Decimal),  _
                    ByVal fGSTAmtExc As Global.System.Nullable(Of Decimal),  _
                    ByVal Tax1fGSTAmt As Global.System.Nullable(Of Decimal),  _
                    ByVal Tax1WGST As Global.System.Nullable(Of Decimal),  _
                    ByVal Tax1WOGST As Global.System.Nullable(Of Decimal),  _
                    ByVal fGSTAmtDep As Global.System.Nullable(Of Decimal),  _
                    ByVal IsTax1CompoundTax As String,  _
                    ByVal Tax1AcGstTaxCode As String,  _
                    ByVal fGstRate As Global.System.Nullable(Of Decimal),  _
                    ByVal IsGSTFullTaxInv As String,  _
                    ByVal InCardOpenCreditBalance As Global.System.Nullable(Of Decimal),  _
                    ByVal CustomerName As String,  _
                    ByVal OrderStatus As String,  _
                    ByVal SolvaDexOrderID As String,  _
                    ByVal SolvaDexPaymentStatus As String,  _
                    ByVal Email As String,  _
                    ByVal AcDocumentChannelID As String,  _
                    ByVal AcDocumentChannelOrderID As String,  _
                    ByVal IncardRemark1 As String,  _
                    ByVal IncardRemark2 As String,  _
                    ByVal IsEnableSVT As String,  _
                    ByVal IsEnableSLT As String,  _
                    ByVal InCardIsUploadFailed As String,  _
                    ByVal InCardUploadFailedLog As String,  _
                    ByVal ParcelHandlingMethod As String,  _
                    ByVal AcReferralID As String,  _
                    ByVal POSMallCustCardNo As String,  _
                    ByVal POSMallCustMobile As String,  _
                    ByVal ReferralID As String,  _
                    ByVal InCard_MXP As Global.System.Nullable(Of Decimal),  _
                    ByVal InCard_OXP As Global.System.Nullable(Of Decimal),  _
                    ByVal InCard_BXP As Global.System.Nullable(Of Decimal),  _
                    ByVal TotalItemBasePoint As Global.System.Nullable(Of Decimal),  _
                    ByVal TotalItemBonusPoint As Global.System.Nullable(Of Decimal),  _
                    ByVal AcVendorChannelID As String,  _
                    ByVal Original_DocumentNo As String,  _
                    ByVal Original_CardID As String,  _
                    ByVal Original_DocumentDate As Date,  _
                    ByVal Original_SalesPerson As String,  _
                    ByVal Original_Area As String,  _
                    ByVal Original_ShipVia As String,  _
                    ByVal Original_ShipAttention As String,  _
                    ByVal Original_ShipAddress1 As String,  _
                    ByVal Original_ShipAddress2 As String,  _
                    ByVal Original_ShipAddress3 As String,  _
                    ByVal Original_ShipAddress4 As String,  _
                    ByVal Original_ShipTel1 As String,  _
                    ByVal Original_ShipTel2 As String,  _
                    ByVal Original_Amount As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_Discount As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_Tax As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_Remark As String,  _
                    ByVal Original_CreateBy As String,  _
                    ByVal Original_CreateDate As Date,  _
                    ByVal Original_EditBy As String,  _
                    ByVal Original_EditDate As Date,  _
                    ByVal Original_Counter As String,  _
                    ByVal Original_IsSync As String,  _
                    ByVal Original_Terminal As String,  _
                    ByVal Original_Cash As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_Cashier As String,  _
                    ByVal Original_TotalQty As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_Change As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_DocumentTime As Global.System.Nullable(Of Date),  _
                    ByVal Original_Card As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_Other As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_CardNo As String,  _
                    ByVal Original_BankCharges As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_ApprovalCode As String,  _
                    ByVal Original_CardType As String,  _
                    ByVal Original_CardAccount As String,  _
                    ByVal Original_TableNo As String,  _
                    ByVal Original_Tax1 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_BankChargesType As String,  _
                    ByVal Original_Point1 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_Point2 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_Point3 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_PointMethod As String,  _
                    ByVal Original_Points As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_PointAmount As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_AllowPoint As String,  _
                    ByVal Original_UploadDate As Global.System.Nullable(Of Date),  _
                    ByVal Original_PointExcludeDiscount As String,  _
                    ByVal Original_SupervisorLogin As String,  _
                    ByVal Original_Void As String,  _
                    ByVal Original_IsVoidSync As String,  _
                    ByVal Original_TermID As String,  _
                    ByVal Original_JobNo As String,  _
                    ByVal Original_DeleteLogin As String,  _
                    ByVal Original_Point4 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_VoidLogin As String,  _
                    ByVal Original_DiscountLogin As String,  _
                    ByVal Original_ItemDiscount As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_NetAmount As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_PointCollect As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_Status As String,  _
                    ByVal Original_Pax As Global.System.Nullable(Of Integer),  _
                    ByVal Original_Type As String,  _
                    ByVal Original_ReceiptNo As String,  _
                    ByVal Original_IsHold As String,  _
                    ByVal Original_CentBalance As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_IsPrinted As String,  _
                    ByVal Original_TableOriginal As String,  _
                    ByVal Original_PrintCount As Global.System.Nullable(Of Integer),  _
                    ByVal Original_HoldPrintCount As Global.System.Nullable(Of Integer),  _
                    ByVal Original_Entertainment As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_RefHoldSales As String,  _
                    ByVal Original_RefundReceiptNo As String,  _
                    ByVal Original_TableSection As String,  _
                    ByVal Original_deposit As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TerminalHold As String,  _
                    ByVal Original_OrderSeq As Global.System.Nullable(Of Integer),  _
                    ByVal Original_IsExportCSV As String,  _
                    ByVal Original_DepositCash As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_DepositCard As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_DepositOther As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_DepositNo As String,  _
                    ByVal Original_ReSync As String,  _
                    ByVal Original_IsPDASync As String,  _
                    ByVal Original_AcDiscountCode As String,  _
                    ByVal Original_Reason As String,  _
                    ByVal Original_IsDepositTransaction As String,  _
                    ByVal Original_DepositCollectionDate As Global.System.Nullable(Of Date),  _
                    ByVal Original_IsDepositVoid As String,  _
                    ByVal Original_IsDepositRefund As String,  _
                    ByVal Original_InCardNo As String,  _
                    ByVal Original_InCardName As String,  _
                    ByVal Original_InCardOpenPointBalance As Global.System.Nullable(Of Integer),  _
                    ByVal Original_InCardPointCollect As Global.System.Nullable(Of Integer),  _
                    ByVal Original_InCardPointBalance As Global.System.Nullable(Of Integer),  _
                    ByVal Original_InCardAmountAvailable As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_InCardSaleApprovalNo As String,  _
                    ByVal Original_InCardRedeemApprovalNo As String,  _
                    ByVal Original_InCardRedeemAmount As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_InCardPointRedeem As Global.System.Nullable(Of Integer),  _
                    ByVal Original_IsGSTReg As String,  _
                    ByVal Original_fGSTAmt As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_fGSTAmtExc As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_Tax1fGSTAmt As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_Tax1WGST As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_Tax1WOGST As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_fGSTAmtDep As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_IsTax1CompoundTax As String,  _
                    ByVal Original_Tax1AcGstTaxCode As String,  _
                    ByVal Original_fGstRate As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_IsGSTFullTaxInv As String,  _
                    ByVal Original_InCardOpenCreditBalance As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_CustomerName As String,  _
                    ByVal Original_OrderStatus As String,  _
                    ByVal Original_SolvaDexOrderID As String,  _
                    ByVal Original_SolvaDexPaymentStatus As String,  _
                    ByVal Original_Email As String,  _
                    ByVal Original_AcDocumentChannelID As String,  _
                    ByVal Original_AcDocumentChannelOrderID As String,  _
                    ByVal Original_IncardRemark1 As String,  _
                    ByVal Original_IncardRemark2 As String,  _
                    ByVal Original_IsEnableSVT As String,  _
                    ByVal Original_IsEnableSLT As String,  _
                    ByVal Original_InCardIsUploadFailed As String,  _
                    ByVal Original_InCardUploadFailedLog As String,  _
                    ByVal Original_ParcelHandlingMethod As String,  _
                    ByVal Original_AcReferralID As String,  _
                    ByVal Original_POSMallCustCardNo As String,  _
                    ByVal Original_POSMallCustMobile As String,  _
                    ByVal Original_ReferralID As String,  _
                    ByVal Original_InCard_MXP As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_InCard_OXP As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_InCard_BXP As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TotalItemBasePoint As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TotalItemBonusPoint As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_AcVendorChannelID As String) As Integer
            Return Me.Update(Original_DocumentNo, CardID, DocumentDate, SalesPerson, Area, ShipVia,  _
                        ShipAttention, ShipAddress1, ShipAddress2, ShipAddress3, ShipAddress4, ShipTel1,  _
                        ShipTel2, Amount, Discount, Tax, Remark, CreateBy, CreateDate, EditBy, EditDate, Counter,  _
                        IsSync, Terminal, Cash, Cashier, TotalQty, Change, DocumentTime, Card, Other,  _
                        CardNo, BankCharges, ApprovalCode, CardType, CardAccount, TableNo, Tax1, BankChargesType,  _
                        Point1, Point2, Point3, PointMethod, Points, PointAmount, AllowPoint, UploadDate,  _
                        PointExcludeDiscount, SupervisorLogin, Void, IsVoidSync, TermID, JobNo, DeleteLogin,  _
                        Point4, VoidLogin, DiscountLogin, ItemDiscount, NetAmount, PointCollect, Status, Pax, _
                        Type, ReceiptNo, IsHold, CentBalance, IsPrinted, TableOriginal, PrintCount, HoldPrintCount,  _
                        Entertainment, RefHoldSales, RefundReceiptNo, TableSection, deposit, TerminalHold,  _
                        OrderSeq, IsExportCSV, DepositCash, DepositCard, DepositOther, DepositNo, ReSync,  _
                        IsPDASync, AcDiscountCode, Reason, IsDepositTransaction, DepositCollectionDate, _
                        IsDepositVoid, DepositRemark, IsDepositRefund, InCardNo, InCardName, InCardOpenPointBalance, _
                        InCardPointCollect, InCardPointBalance, InCardAmountAvailable, InCardSaleApprovalNo, _
                        InCardRedeemApprovalNo, InCardRedeemAmount, InCardPointRedeem, IsGSTReg, fGSTAmt,  _
                        fGSTAmtExc, Tax1fGSTAmt, Tax1WGST, Tax1WOGST, fGSTAmtDep, IsTax1CompoundTax, Tax1AcGstTaxCode, _
                        fGstRate, IsGSTFullTaxInv, InCardOpenCreditBalance, CustomerName, OrderStatus,  _
                        SolvaDexOrderID, SolvaDexPaymentStatus, Email, AcDocumentChannelID, AcDocumentChannelOrderID, _
                        IncardRemark1, IncardRemark2, IsEnableSVT, IsEnableSLT, InCardIsUploadFailed, InCardUploadFailedLog, _
                        ParcelHandlingMethod, AcReferralID, POSMallCustCardNo, POSMallCustMobile, ReferralID, _
                        InCard_MXP, InCard_OXP, InCard_BXP, TotalItemBasePoint, TotalItemBonusPoint, AcVendorChannelID, Original_DocumentNo, _
                        Original_CardID, Original_DocumentDate, Original_SalesPerson, Original_Area, Original_ShipVia,  _
                        Original_ShipAttention, Original_ShipAddress1, Original_ShipAddress2, Original_ShipAddress3,  _
                        Original_ShipAddress4, Original_ShipTel1, Original_ShipTel2, Original_Amount, Original_Discount, _
                        Original_Tax, Original_Remark, Original_CreateBy, Original_CreateDate, Original_EditBy,  _
                        Original_EditDate, Original_Counter, Original_IsSync, Original_Terminal, Original_Cash, _
                        Original_Cashier, Original_TotalQty, Original_Change, Original_DocumentTime, Original_Card,  _
                        Original_Other, Original_CardNo, Original_BankCharges, Original_ApprovalCode, Original_CardType,  _
                        Original_CardAccount, Original_TableNo, Original_Tax1, Original_BankChargesType, Original_Point1,  _
                        Original_Point2, Original_Point3, Original_PointMethod, Original_Points, Original_PointAmount,  _
                        Original_AllowPoint, Original_UploadDate, Original_PointExcludeDiscount, Original_SupervisorLogin,  _
                        Original_Void, Original_IsVoidSync, Original_TermID, Original_JobNo, Original_DeleteLogin,  _
                        Original_Point4, Original_VoidLogin, Original_DiscountLogin, Original_ItemDiscount, Original_NetAmount,  _
                        Original_PointCollect, Original_Status, Original_Pax, Original_Type, Original_ReceiptNo,  _
                        Original_IsHold, Original_CentBalance, Original_IsPrinted, Original_TableOriginal, Original_PrintCount,  _
                        Original_HoldPrintCount, Original_Entertainment, Original_RefHoldSales, Original_RefundReceiptNo,  _
                        Original_TableSection, Original_deposit, Original_TerminalHold, Original_OrderSeq,  _
                        Original_IsExportCSV, Original_DepositCash, Original_DepositCard, Original_DepositOther,  _
                        Original_DepositNo, Original_ReSync, Original_IsPDASync, Original_AcDiscountCode,  _
                        Original_Reason, Original_IsDepositTransaction, Original_DepositCollectionDate, Original_IsDepositVoid,  _
                        Original_IsDepositRefund, Original_InCardNo, Original_InCardName, Original_InCardOpenPointBalance,  _
                        Original_InCardPointCollect, Original_InCardPointBalance, Original_InCardAmountAvailable,  _
                        Original_InCardSaleApprovalNo, Original_InCardRedeemApprovalNo, Original_InCardRedeemAmount,  _
                        Original_InCardPointRedeem, Original_IsGSTReg, Original_fGSTAmt, Original_fGSTAmtExc,  _
                        Original_Tax1fGSTAmt, Original_Tax1WGST, Original_Tax1WOGST, Original_fGSTAmtDep,  _
                        Original_IsTax1CompoundTax, Original_Tax1AcGstTaxCode, Original_fGstRate, Original_IsGSTFullTaxInv, _
                        Original_InCardOpenCreditBalance, Original_CustomerName, Original_OrderStatus, _
                        Original_SolvaDexOrderID, Original_SolvaDexPaymentStatus, Original_Email, Original_AcDocumentChannelID, _
                        Original_AcDocumentChannelOrderID, Original_IncardRemark1, Original_IncardRemark2, _
                        Original_IsEnableSVT, Original_IsEnableSLT, Original_InCardIsUploadFailed, Original_InCardUploadFailedLog, _
                        Original_ParcelHandlingMethod, Original_AcReferralID, Original_POSMallCustCardNo, _
                        Original_POSMallCustMobile, Original_ReferralID, Original_InCard_MXP, Original_InCard_OXP,  _
                        Original_InCard_BXP, Original_TotalItemBasePoint, Original_TotalItemBonusPoint, Original_AcVendorChannelID)
        End Function
    End Class
    
End Namespace
