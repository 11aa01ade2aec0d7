Option Strict Off
Option Explicit On

Namespace FNBDataSetTableAdapters
    
    Partial Public Class AcCSMTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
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
                    ByVal PointMethod As String,  _
                    ByVal PointAmount As Global.System.Nullable(Of Decimal),  _
                    ByVal AllowPoint As String,  _
                    ByVal PointExcludeDiscount As String,  _
                    ByVal UploadDate As Global.System.Nullable(Of Date),  _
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
                    ByVal Points As Global.System.Nullable(Of Decimal),  _
                    ByVal Pax As Global.System.Nullable(Of Integer),  _
                    ByVal ReceiptNo As String,  _
                    ByVal IsHold As String,  _
                    ByVal CentBalance As Global.System.Nullable(Of Decimal),  _
                    ByVal TableOriginal As String,  _
                    ByVal Entertainment As Global.System.Nullable(Of Decimal),  _
                    ByVal RefHoldSales As String,  _
                    ByVal RefundReceiptNo As String,  _
                    ByVal deposit As Global.System.Nullable(Of Decimal),  _
                    ByVal DepositCash As Global.System.Nullable(Of Decimal),  _
                    ByVal DepositCard As Global.System.Nullable(Of Decimal),  _
                    ByVal DepositOther As Global.System.Nullable(Of Decimal),  _
                    ByVal AcDiscountCode As String,  _
                    ByVal Reason As String,  _
                    ByVal IsDepositTransaction As String,  _
                    ByVal DepositCollectionDate As Global.System.Nullable(Of Date),  _
                    ByVal IsDepositVoid As String,  _
                    ByVal DepositRemark As String,  _
                    ByVal IsDepositRefund As String,  _
                    ByVal TotalQty As Global.System.Nullable(Of Decimal),  _
                    ByVal InCardNo As String,  _
                    ByVal InCardName As String,  _
                    ByVal InCardOpenPointBalance As Global.System.Nullable(Of Integer),  _
                    ByVal InCardPointBalance As Global.System.Nullable(Of Integer),  _
                    ByVal InCardAmountAvailable As Global.System.Nullable(Of Decimal),  _
                    ByVal InCardSaleApprovalNo As String,  _
                    ByVal InCardPointCollect As Global.System.Nullable(Of Integer),  _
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
                    ByVal InCardOpenCreditBalance As Global.System.Nullable(Of Decimal),  _
                    ByVal CustomerName As String,  _
                    ByVal IncardRemark1 As String,  _
                    ByVal IncardRemark2 As String,  _
                    ByVal IsEnableSVT As String,  _
                    ByVal IsEnableSLT As String,  _
                    ByVal ParcelHandlingMethod As String,  _
                    ByVal POSMallCustCardNo As String,  _
                    ByVal POSMallCustMobile As String,  _
                    ByVal AcReferralID As String,  _
                    ByVal InCard_MXP As Global.System.Nullable(Of Decimal),  _
                    ByVal InCard_OXP As Global.System.Nullable(Of Decimal),  _
                    ByVal InCard_BXP As Global.System.Nullable(Of Decimal),  _
                    ByVal TotalItemBasePoint As Global.System.Nullable(Of Decimal),  _
                    ByVal TotalItemBonusPoint As Global.System.Nullable(Of Decimal),  _
                    ByVal Point1 As Global.System.Nullable(Of Decimal),  _
                    ByVal Point2 As Global.System.Nullable(Of Decimal),  _
                    ByVal Point3 As Global.System.Nullable(Of Decimal),  _
                    ByVal IsStaffPurchase As String,  _
                    ByVal StaffPurchaseLimitLogin As String,  _
                    ByVal MAPPurchaseLimit As Global.System.Nullable(Of Decimal),  _
                    ByVal MAPPercent As Decimal,  _
                    ByVal MAPAmountTotal As Global.System.Nullable(Of Decimal),  _
                    ByVal IsQuotation As String,  _
                    ByVal DepositVoidDate As Global.System.Nullable(Of Date),  _
                    ByVal AcINCardPackageID As String,  _
                    ByVal IsCouponAwardDisable As String,  _
                    ByVal IsExchangeTransaction As String,  _
                    ByVal DepositNo As String,  _
                    ByVal Original_DocumentNo As String) As Integer
            Return Me.Update(Original_DocumentNo, CardID, DocumentDate, SalesPerson, Area, ShipVia, ShipAttention, ShipAddress1, ShipAddress2, ShipAddress3, ShipAddress4, ShipTel1, ShipTel2, Amount, Discount, Tax, Remark, CreateBy, CreateDate, EditBy, EditDate, Counter, IsSync, Terminal, Cash, Cashier, Change, DocumentTime, Card, Other, CardNo, BankCharges, ApprovalCode, CardType, CardAccount, TableNo, Tax1, BankChargesType, PointMethod, PointAmount, AllowPoint, PointExcludeDiscount, UploadDate, SupervisorLogin, Void, IsVoidSync, TermID, JobNo, DeleteLogin, Point4, VoidLogin, DiscountLogin, ItemDiscount, NetAmount, PointCollect, Status, Points, Pax, ReceiptNo, IsHold, CentBalance, TableOriginal, Entertainment, RefHoldSales, RefundReceiptNo, deposit, DepositCash, DepositCard, DepositOther, AcDiscountCode, Reason, IsDepositTransaction, DepositCollectionDate, IsDepositVoid, DepositRemark, IsDepositRefund, TotalQty, InCardNo, InCardName, InCardOpenPointBalance, InCardPointBalance, InCardAmountAvailable, InCardSaleApprovalNo, InCardPointCollect, InCardRedeemApprovalNo, InCardRedeemAmount, InCardPointRedeem, IsGSTReg, fGSTAmt, fGSTAmtExc, Tax1fGSTAmt, Tax1WGST, Tax1WOGST, fGSTAmtDep, IsTax1CompoundTax, Tax1AcGstTaxCode, fGstRate, InCardOpenCreditBalance, CustomerName, IncardRemark1, IncardRemark2, IsEnableSVT, IsEnableSLT, ParcelHandlingMethod, POSMallCustCardNo, POSMallCustMobile, AcReferralID, InCard_MXP, InCard_OXP, InCard_BXP, TotalItemBasePoint, TotalItemBonusPoint, Point1, Point2, Point3, IsStaffPurchase, StaffPurchaseLimitLogin, MAPPurchaseLimit, MAPPercent, MAPAmountTotal, IsQuotation, DepositVoidDate, AcINCardPackageID, IsCouponAwardDisable, IsExchangeTransaction, DepositNo, Original_DocumentNo)
        End Function
        
        Public Property CommandTimeout() As Integer
            Get
                Return Me.CommandCollection(0).CommandTimeout
            End Get
            Set
                Dim command As Global.System.Data.SqlClient.SqlCommand
                For Each command In Me.CommandCollection
                    command.CommandTimeout = value
                Next
            End Set
        End Property
        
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
