Partial Public Class FNBDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcCSMOnlineOrderDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcCSMOnlineOrderRow)
        
        Private columnDocumentNo As Global.System.Data.DataColumn
        
        Private columnCardID As Global.System.Data.DataColumn
        
        Private columnDocumentDate As Global.System.Data.DataColumn
        
        Private columnSalesPerson As Global.System.Data.DataColumn
        
        Private columnArea As Global.System.Data.DataColumn
        
        Private columnShipVia As Global.System.Data.DataColumn
        
        Private columnShipAttention As Global.System.Data.DataColumn
        
        Private columnShipAddress1 As Global.System.Data.DataColumn
        
        Private columnShipAddress2 As Global.System.Data.DataColumn
        
        Private columnShipAddress3 As Global.System.Data.DataColumn
        
        Private columnShipAddress4 As Global.System.Data.DataColumn
        
        Private columnShipTel1 As Global.System.Data.DataColumn
        
        Private columnShipTel2 As Global.System.Data.DataColumn
        
        Private columnAmount As Global.System.Data.DataColumn
        
        Private columnDiscount As Global.System.Data.DataColumn
        
        Private columnTax As Global.System.Data.DataColumn
        
        Private columnRemark As Global.System.Data.DataColumn
        
        Private columnCreateBy As Global.System.Data.DataColumn
        
        Private columnCreateDate As Global.System.Data.DataColumn
        
        Private columnEditBy As Global.System.Data.DataColumn
        
        Private columnEditDate As Global.System.Data.DataColumn
        
        Private columnCounter As Global.System.Data.DataColumn
        
        Private columnIsSync As Global.System.Data.DataColumn
        
        Private columnTerminal As Global.System.Data.DataColumn
        
        Private columnCash As Global.System.Data.DataColumn
        
        Private columnCashier As Global.System.Data.DataColumn
        
        Private columnTotalQty As Global.System.Data.DataColumn
        
        Private columnChange As Global.System.Data.DataColumn
        
        Private columnDocumentTime As Global.System.Data.DataColumn
        
        Private columnCard As Global.System.Data.DataColumn
        
        Private columnOther As Global.System.Data.DataColumn
        
        Private columnCardNo As Global.System.Data.DataColumn
        
        Private columnBankCharges As Global.System.Data.DataColumn
        
        Private columnApprovalCode As Global.System.Data.DataColumn
        
        Private columnCardType As Global.System.Data.DataColumn
        
        Private columnCardAccount As Global.System.Data.DataColumn
        
        Private columnTableNo As Global.System.Data.DataColumn
        
        Private columnTax1 As Global.System.Data.DataColumn
        
        Private columnBankChargesType As Global.System.Data.DataColumn
        
        Private columnPoint1 As Global.System.Data.DataColumn
        
        Private columnPoint2 As Global.System.Data.DataColumn
        
        Private columnPoint3 As Global.System.Data.DataColumn
        
        Private columnPointMethod As Global.System.Data.DataColumn
        
        Private columnPoints As Global.System.Data.DataColumn
        
        Private columnPointAmount As Global.System.Data.DataColumn
        
        Private columnAllowPoint As Global.System.Data.DataColumn
        
        Private columnUploadDate As Global.System.Data.DataColumn
        
        Private columnPointExcludeDiscount As Global.System.Data.DataColumn
        
        Private columnSupervisorLogin As Global.System.Data.DataColumn
        
        Private columnVoid As Global.System.Data.DataColumn
        
        Private columnIsVoidSync As Global.System.Data.DataColumn
        
        Private columnTermID As Global.System.Data.DataColumn
        
        Private columnJobNo As Global.System.Data.DataColumn
        
        Private columnDeleteLogin As Global.System.Data.DataColumn
        
        Private columnPoint4 As Global.System.Data.DataColumn
        
        Private columnVoidLogin As Global.System.Data.DataColumn
        
        Private columnDiscountLogin As Global.System.Data.DataColumn
        
        Private columnItemDiscount As Global.System.Data.DataColumn
        
        Private columnNetAmount As Global.System.Data.DataColumn
        
        Private columnPointCollect As Global.System.Data.DataColumn
        
        Private columnStatus As Global.System.Data.DataColumn
        
        Private columnPax As Global.System.Data.DataColumn
        
        Private columnType As Global.System.Data.DataColumn
        
        Private columnReceiptNo As Global.System.Data.DataColumn
        
        Private columnIsHold As Global.System.Data.DataColumn
        
        Private columnCentBalance As Global.System.Data.DataColumn
        
        Private columnIsPrinted As Global.System.Data.DataColumn
        
        Private columnTableOriginal As Global.System.Data.DataColumn
        
        Private columnPrintCount As Global.System.Data.DataColumn
        
        Private columnHoldPrintCount As Global.System.Data.DataColumn
        
        Private columnEntertainment As Global.System.Data.DataColumn
        
        Private columnRefHoldSales As Global.System.Data.DataColumn
        
        Private columnRefundReceiptNo As Global.System.Data.DataColumn
        
        Private columnTableSection As Global.System.Data.DataColumn
        
        Private columndeposit As Global.System.Data.DataColumn
        
        Private columnTerminalHold As Global.System.Data.DataColumn
        
        Private columnOrderSeq As Global.System.Data.DataColumn
        
        Private columnIsExportCSV As Global.System.Data.DataColumn
        
        Private columnDepositCash As Global.System.Data.DataColumn
        
        Private columnDepositCard As Global.System.Data.DataColumn
        
        Private columnDepositOther As Global.System.Data.DataColumn
        
        Private columnDepositNo As Global.System.Data.DataColumn
        
        Private columnReSync As Global.System.Data.DataColumn
        
        Private columnIsPDASync As Global.System.Data.DataColumn
        
        Private columnAcDiscountCode As Global.System.Data.DataColumn
        
        Private columnReason As Global.System.Data.DataColumn
        
        Private columnFBTotal As Global.System.Data.DataColumn
        
        Private columnKTotal As Global.System.Data.DataColumn
        
        Private columnIsDepositTransaction As Global.System.Data.DataColumn
        
        Private columnDepositCollectionDate As Global.System.Data.DataColumn
        
        Private columnIsDepositVoid As Global.System.Data.DataColumn
        
        Private columnDepositRemark As Global.System.Data.DataColumn
        
        Private columnIsDepositRefund As Global.System.Data.DataColumn
        
        Private columnInCardNo As Global.System.Data.DataColumn
        
        Private columnInCardName As Global.System.Data.DataColumn
        
        Private columnInCardOpenPointBalance As Global.System.Data.DataColumn
        
        Private columnInCardPointCollect As Global.System.Data.DataColumn
        
        Private columnInCardPointBalance As Global.System.Data.DataColumn
        
        Private columnInCardAmountAvailable As Global.System.Data.DataColumn
        
        Private columnInCardSaleApprovalNo As Global.System.Data.DataColumn
        
        Private columnInCardRedeemApprovalNo As Global.System.Data.DataColumn
        
        Private columnInCardRedeemAmount As Global.System.Data.DataColumn
        
        Private columnInCardPointRedeem As Global.System.Data.DataColumn
        
        Private columnIsGSTReg As Global.System.Data.DataColumn
        
        Private columnfGSTAmt As Global.System.Data.DataColumn
        
        Private columnfGSTAmtExc As Global.System.Data.DataColumn
        
        Private columnTax1fGSTAmt As Global.System.Data.DataColumn
        
        Private columnTax1WGST As Global.System.Data.DataColumn
        
        Private columnTax1WOGST As Global.System.Data.DataColumn
        
        Private columnfGSTAmtDep As Global.System.Data.DataColumn
        
        Private columnIsTax1CompoundTax As Global.System.Data.DataColumn
        
        Private columnTax1AcGstTaxCode As Global.System.Data.DataColumn
        
        Private columnfGstRate As Global.System.Data.DataColumn
        
        Private columnIsGSTFullTaxInv As Global.System.Data.DataColumn
        
        Private columnInCardOpenCreditBalance As Global.System.Data.DataColumn
        
        Private columnCustomerName As Global.System.Data.DataColumn
        
        Private columnOrderStatus As Global.System.Data.DataColumn
        
        Private columnSolvaDexOrderID As Global.System.Data.DataColumn
        
        Private columnSolvaDexPaymentStatus As Global.System.Data.DataColumn
        
        Private columnPaymentMethod As Global.System.Data.DataColumn
        
        Private columnDeliveryType As Global.System.Data.DataColumn
        
        Private columnDriverType As Global.System.Data.DataColumn
        
        Private columnDeliveryOrderNo As Global.System.Data.DataColumn
        
        Private columnPreferredSlot As Global.System.Data.DataColumn
        
        Private columnNextDayDelivery As Global.System.Data.DataColumn
        
        Private columnMemberCardNumber As Global.System.Data.DataColumn
        
        Private columnShippingAddress1 As Global.System.Data.DataColumn
        
        Private columnShippingAddress2 As Global.System.Data.DataColumn
        
        Private columnCity As Global.System.Data.DataColumn
        
        Private columnPostCode As Global.System.Data.DataColumn
        
        Private columnState As Global.System.Data.DataColumn
        
        Private columnEmail As Global.System.Data.DataColumn
        
        Private columnAcDocumentChannelID As Global.System.Data.DataColumn
        
        Private columnAcDocumentChannelOrderID As Global.System.Data.DataColumn
        
        Private columnIncardRemark1 As Global.System.Data.DataColumn
        
        Private columnIncardRemark2 As Global.System.Data.DataColumn
        
        Private columnIsEnableSVT As Global.System.Data.DataColumn
        
        Private columnIsEnableSLT As Global.System.Data.DataColumn
        
        Private columnInCardIsUploadFailed As Global.System.Data.DataColumn
        
        Private columnInCardUploadFailedLog As Global.System.Data.DataColumn
        
        Private columnIsConvertFromExpressDelivery As Global.System.Data.DataColumn
        
        Private columnVerificationCode As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event AcCSMOnlineOrderRowChanging As AcCSMOnlineOrderRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event AcCSMOnlineOrderRowChanged As AcCSMOnlineOrderRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event AcCSMOnlineOrderRowDeleting As AcCSMOnlineOrderRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event AcCSMOnlineOrderRowDeleted As AcCSMOnlineOrderRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overloads Sub AddAcCSMOnlineOrderRow(ByVal row As AcCSMOnlineOrderRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overloads Function AddAcCSMOnlineOrderRow( _
                    ByVal DocumentNo As String,  _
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
                    ByVal Amount As Decimal,  _
                    ByVal Discount As Decimal,  _
                    ByVal Tax As Decimal,  _
                    ByVal Remark As String,  _
                    ByVal CreateBy As String,  _
                    ByVal CreateDate As Date,  _
                    ByVal EditBy As String,  _
                    ByVal EditDate As Date,  _
                    ByVal Counter As String,  _
                    ByVal IsSync As String,  _
                    ByVal Terminal As String,  _
                    ByVal Cash As Decimal,  _
                    ByVal Cashier As String,  _
                    ByVal TotalQty As Decimal,  _
                    ByVal Change As Decimal,  _
                    ByVal DocumentTime As Date,  _
                    ByVal Card As Decimal,  _
                    ByVal Other As Decimal,  _
                    ByVal CardNo As String,  _
                    ByVal BankCharges As Decimal,  _
                    ByVal ApprovalCode As String,  _
                    ByVal CardType As String,  _
                    ByVal CardAccount As String,  _
                    ByVal TableNo As String,  _
                    ByVal Tax1 As Decimal,  _
                    ByVal BankChargesType As String,  _
                    ByVal Point1 As Decimal,  _
                    ByVal Point2 As Decimal,  _
                    ByVal Point3 As Decimal,  _
                    ByVal PointMethod As String,  _
                    ByVal Points As Decimal,  _
                    ByVal PointAmount As Decimal,  _
                    ByVal AllowPoint As String,  _
                    ByVal UploadDate As Date,  _
                    ByVal PointExcludeDiscount As String,  _
                    ByVal SupervisorLogin As String,  _
                    ByVal Void As String,  _
                    ByVal IsVoidSync As String,  _
                    ByVal TermID As String,  _
                    ByVal JobNo As String,  _
                    ByVal DeleteLogin As String,  _
                    ByVal Point4 As Decimal,  _
                    ByVal VoidLogin As String,  _
                    ByVal DiscountLogin As String,  _
                    ByVal ItemDiscount As Decimal,  _
                    ByVal NetAmount As Decimal,  _
                    ByVal PointCollect As Decimal,  _
                    ByVal Status As String,  _
                    ByVal Pax As Integer,  _
                    ByVal Type As String,  _
                    ByVal ReceiptNo As String,  _
                    ByVal IsHold As String,  _
                    ByVal CentBalance As Decimal,  _
                    ByVal IsPrinted As String,  _
                    ByVal TableOriginal As String,  _
                    ByVal PrintCount As Integer,  _
                    ByVal HoldPrintCount As Integer,  _
                    ByVal Entertainment As Decimal,  _
                    ByVal RefHoldSales As String,  _
                    ByVal RefundReceiptNo As String,  _
                    ByVal TableSection As String,  _
                    ByVal deposit As Decimal,  _
                    ByVal TerminalHold As String,  _
                    ByVal OrderSeq As Integer,  _
                    ByVal IsExportCSV As String,  _
                    ByVal DepositCash As Decimal,  _
                    ByVal DepositCard As Decimal,  _
                    ByVal DepositOther As Decimal,  _
                    ByVal DepositNo As String,  _
                    ByVal ReSync As String,  _
                    ByVal IsPDASync As String,  _
                    ByVal AcDiscountCode As String,  _
                    ByVal Reason As String,  _
                    ByVal FBTotal As Decimal,  _
                    ByVal KTotal As Decimal,  _
                    ByVal IsDepositTransaction As String,  _
                    ByVal DepositCollectionDate As Date,  _
                    ByVal IsDepositVoid As String,  _
                    ByVal DepositRemark As String,  _
                    ByVal IsDepositRefund As String,  _
                    ByVal InCardNo As String,  _
                    ByVal InCardName As String,  _
                    ByVal InCardOpenPointBalance As Integer,  _
                    ByVal InCardPointCollect As Integer,  _
                    ByVal InCardPointBalance As Integer,  _
                    ByVal InCardAmountAvailable As Decimal,  _
                    ByVal InCardSaleApprovalNo As String,  _
                    ByVal InCardRedeemApprovalNo As String,  _
                    ByVal InCardRedeemAmount As Decimal,  _
                    ByVal InCardPointRedeem As Integer,  _
                    ByVal IsGSTReg As String,  _
                    ByVal fGSTAmt As Decimal,  _
                    ByVal fGSTAmtExc As Decimal,  _
                    ByVal Tax1fGSTAmt As Decimal,  _
                    ByVal Tax1WGST As Decimal,  _
                    ByVal Tax1WOGST As Decimal,  _
                    ByVal fGSTAmtDep As Decimal,  _
                    ByVal IsTax1CompoundTax As String,  _
                    ByVal Tax1AcGstTaxCode As String,  _
                    ByVal fGstRate As Decimal,  _
                    ByVal IsGSTFullTaxInv As String,  _
                    ByVal InCardOpenCreditBalance As Decimal,  _
                    ByVal CustomerName As String,  _
                    ByVal OrderStatus As String,  _
                    ByVal SolvaDexOrderID As String,  _
                    ByVal SolvaDexPaymentStatus As String,  _
                    ByVal PaymentMethod As String,  _
                    ByVal DeliveryType As String,  _
                    ByVal DriverType As String,  _
                    ByVal DeliveryOrderNo As String,  _
                    ByVal PreferredSlot As String,  _
                    ByVal NextDayDelivery As Boolean,  _
                    ByVal MemberCardNumber As String,  _
                    ByVal ShippingAddress1 As String,  _
                    ByVal ShippingAddress2 As String,  _
                    ByVal City As String,  _
                    ByVal PostCode As String,  _
                    ByVal State As String,  _
                    ByVal Email As String,  _
                    ByVal AcDocumentChannelID As String,  _
                    ByVal AcDocumentChannelOrderID As String,  _
                    ByVal IncardRemark1 As String,  _
                    ByVal IncardRemark2 As String,  _
                    ByVal IsEnableSVT As String,  _
                    ByVal IsEnableSLT As String,  _
                    ByVal InCardIsUploadFailed As String,  _
                    ByVal InCardUploadFailedLog As String,  _
                    ByVal IsConvertFromExpressDelivery As String,  _
                    ByVal VerificationCode As String) As AcCSMOnlineOrderRow
            Dim rowAcCSMOnlineOrderRow As AcCSMOnlineOrderRow = CType(Me.NewRow,AcCSMOnlineOrderRow)
            Dim columnValuesArray() As Object = New Object() {DocumentNo, CardID, DocumentDate, SalesPerson, Area, ShipVia, ShipAttention, ShipAddress1, ShipAddress2, ShipAddress3, ShipAddress4, ShipTel1, ShipTel2, Amount, Discount, Tax, Remark, CreateBy, CreateDate, EditBy, EditDate, Counter, IsSync, Terminal, Cash, Cashier, TotalQty, Change, DocumentTime, Card, Other, CardNo, BankCharges, ApprovalCode, CardType, CardAccount, TableNo, Tax1, BankChargesType, Point1, Point2, Point3, PointMethod, Points, PointAmount, AllowPoint, UploadDate, PointExcludeDiscount, SupervisorLogin, Void, IsVoidSync, TermID, JobNo, DeleteLogin, Point4, VoidLogin, DiscountLogin, ItemDiscount, NetAmount, PointCollect, Status, Pax, Type, ReceiptNo, IsHold, CentBalance, IsPrinted, TableOriginal, PrintCount, HoldPrintCount, Entertainment, RefHoldSales, RefundReceiptNo, TableSection, deposit, TerminalHold, OrderSeq, IsExportCSV, DepositCash, DepositCard, DepositOther, DepositNo, ReSync, IsPDASync, AcDiscountCode, Reason, FBTotal, KTotal, IsDepositTransaction, DepositCollectionDate, IsDepositVoid, DepositRemark, IsDepositRefund, InCardNo, InCardName, InCardOpenPointBalance, InCardPointCollect, InCardPointBalance, InCardAmountAvailable, InCardSaleApprovalNo, InCardRedeemApprovalNo, InCardRedeemAmount, InCardPointRedeem, IsGSTReg, fGSTAmt, fGSTAmtExc, Tax1fGSTAmt, Tax1WGST, Tax1WOGST, fGSTAmtDep, IsTax1CompoundTax, Tax1AcGstTaxCode, fGstRate, IsGSTFullTaxInv, InCardOpenCreditBalance, CustomerName, OrderStatus, SolvaDexOrderID, SolvaDexPaymentStatus, PaymentMethod, DeliveryType, DriverType, DeliveryOrderNo, PreferredSlot, NextDayDelivery, MemberCardNumber, ShippingAddress1, ShippingAddress2, City, PostCode, State, Email, AcDocumentChannelID, AcDocumentChannelOrderID, IncardRemark1, IncardRemark2, IsEnableSVT, IsEnableSLT, InCardIsUploadFailed, InCardUploadFailedLog, IsConvertFromExpressDelivery, VerificationCode}
            rowAcCSMOnlineOrderRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAcCSMOnlineOrderRow)
            Return rowAcCSMOnlineOrderRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Function FindByDocumentNo(ByVal DocumentNo As String) As AcCSMOnlineOrderRow
            Return CType(Me.Rows.Find(New Object() {DocumentNo}),AcCSMOnlineOrderRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AcCSMOnlineOrderDataTable = CType(MyBase.Clone,AcCSMOnlineOrderDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AcCSMOnlineOrderDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnDocumentNo = MyBase.Columns("DocumentNo")
            Me.columnCardID = MyBase.Columns("CardID")
            Me.columnDocumentDate = MyBase.Columns("DocumentDate")
            Me.columnSalesPerson = MyBase.Columns("SalesPerson")
            Me.columnArea = MyBase.Columns("Area")
            Me.columnShipVia = MyBase.Columns("ShipVia")
            Me.columnShipAttention = MyBase.Columns("ShipAttention")
            Me.columnShipAddress1 = MyBase.Columns("ShipAddress1")
            Me.columnShipAddress2 = MyBase.Columns("ShipAddress2")
            Me.columnShipAddress3 = MyBase.Columns("ShipAddress3")
            Me.columnShipAddress4 = MyBase.Columns("ShipAddress4")
            Me.columnShipTel1 = MyBase.Columns("ShipTel1")
            Me.columnShipTel2 = MyBase.Columns("ShipTel2")
            Me.columnAmount = MyBase.Columns("Amount")
            Me.columnDiscount = MyBase.Columns("Discount")
            Me.columnTax = MyBase.Columns("Tax")
            Me.columnRemark = MyBase.Columns("Remark")
            Me.columnCreateBy = MyBase.Columns("CreateBy")
            Me.columnCreateDate = MyBase.Columns("CreateDate")
            Me.columnEditBy = MyBase.Columns("EditBy")
            Me.columnEditDate = MyBase.Columns("EditDate")
            Me.columnCounter = MyBase.Columns("Counter")
            Me.columnIsSync = MyBase.Columns("IsSync")
            Me.columnTerminal = MyBase.Columns("Terminal")
            Me.columnCash = MyBase.Columns("Cash")
            Me.columnCashier = MyBase.Columns("Cashier")
            Me.columnTotalQty = MyBase.Columns("TotalQty")
            Me.columnChange = MyBase.Columns("Change")
            Me.columnDocumentTime = MyBase.Columns("DocumentTime")
            Me.columnCard = MyBase.Columns("Card")
            Me.columnOther = MyBase.Columns("Other")
            Me.columnCardNo = MyBase.Columns("CardNo")
            Me.columnBankCharges = MyBase.Columns("BankCharges")
            Me.columnApprovalCode = MyBase.Columns("ApprovalCode")
            Me.columnCardType = MyBase.Columns("CardType")
            Me.columnCardAccount = MyBase.Columns("CardAccount")
            Me.columnTableNo = MyBase.Columns("TableNo")
            Me.columnTax1 = MyBase.Columns("Tax1")
            Me.columnBankChargesType = MyBase.Columns("BankChargesType")
            Me.columnPoint1 = MyBase.Columns("Point1")
            Me.columnPoint2 = MyBase.Columns("Point2")
            Me.columnPoint3 = MyBase.Columns("Point3")
            Me.columnPointMethod = MyBase.Columns("PointMethod")
            Me.columnPoints = MyBase.Columns("Points")
            Me.columnPointAmount = MyBase.Columns("PointAmount")
            Me.columnAllowPoint = MyBase.Columns("AllowPoint")
            Me.columnUploadDate = MyBase.Columns("UploadDate")
            Me.columnPointExcludeDiscount = MyBase.Columns("PointExcludeDiscount")
            Me.columnSupervisorLogin = MyBase.Columns("SupervisorLogin")
            Me.columnVoid = MyBase.Columns("Void")
            Me.columnIsVoidSync = MyBase.Columns("IsVoidSync")
            Me.columnTermID = MyBase.Columns("TermID")
            Me.columnJobNo = MyBase.Columns("JobNo")
            Me.columnDeleteLogin = MyBase.Columns("DeleteLogin")
            Me.columnPoint4 = MyBase.Columns("Point4")
            Me.columnVoidLogin = MyBase.Columns("VoidLogin")
            Me.columnDiscountLogin = MyBase.Columns("DiscountLogin")
            Me.columnItemDiscount = MyBase.Columns("ItemDiscount")
            Me.columnNetAmount = MyBase.Columns("NetAmount")
            Me.columnPointCollect = MyBase.Columns("PointCollect")
            Me.columnStatus = MyBase.Columns("Status")
            Me.columnPax = MyBase.Columns("Pax")
            Me.columnType = MyBase.Columns("Type")
            Me.columnReceiptNo = MyBase.Columns("ReceiptNo")
            Me.columnIsHold = MyBase.Columns("IsHold")
            Me.columnCentBalance = MyBase.Columns("CentBalance")
            Me.columnIsPrinted = MyBase.Columns("IsPrinted")
            Me.columnTableOriginal = MyBase.Columns("TableOriginal")
            Me.columnPrintCount = MyBase.Columns("PrintCount")
            Me.columnHoldPrintCount = MyBase.Columns("HoldPrintCount")
            Me.columnEntertainment = MyBase.Columns("Entertainment")
            Me.columnRefHoldSales = MyBase.Columns("RefHoldSales")
            Me.columnRefundReceiptNo = MyBase.Columns("RefundReceiptNo")
            Me.columnTableSection = MyBase.Columns("TableSection")
            Me.columndeposit = MyBase.Columns("deposit")
            Me.columnTerminalHold = MyBase.Columns("TerminalHold")
            Me.columnOrderSeq = MyBase.Columns("OrderSeq")
            Me.columnIsExportCSV = MyBase.Columns("IsExportCSV")
            Me.columnDepositCash = MyBase.Columns("DepositCash")
            Me.columnDepositCard = MyBase.Columns("DepositCard")
            Me.columnDepositOther = MyBase.Columns("DepositOther")
            Me.columnDepositNo = MyBase.Columns("DepositNo")
            Me.columnReSync = MyBase.Columns("ReSync")
            Me.columnIsPDASync = MyBase.Columns("IsPDASync")
            Me.columnAcDiscountCode = MyBase.Columns("AcDiscountCode")
            Me.columnReason = MyBase.Columns("Reason")
            Me.columnFBTotal = MyBase.Columns("FBTotal")
            Me.columnKTotal = MyBase.Columns("KTotal")
            Me.columnIsDepositTransaction = MyBase.Columns("IsDepositTransaction")
            Me.columnDepositCollectionDate = MyBase.Columns("DepositCollectionDate")
            Me.columnIsDepositVoid = MyBase.Columns("IsDepositVoid")
            Me.columnDepositRemark = MyBase.Columns("DepositRemark")
            Me.columnIsDepositRefund = MyBase.Columns("IsDepositRefund")
            Me.columnInCardNo = MyBase.Columns("InCardNo")
            Me.columnInCardName = MyBase.Columns("InCardName")
            Me.columnInCardOpenPointBalance = MyBase.Columns("InCardOpenPointBalance")
            Me.columnInCardPointCollect = MyBase.Columns("InCardPointCollect")
            Me.columnInCardPointBalance = MyBase.Columns("InCardPointBalance")
            Me.columnInCardAmountAvailable = MyBase.Columns("InCardAmountAvailable")
            Me.columnInCardSaleApprovalNo = MyBase.Columns("InCardSaleApprovalNo")
            Me.columnInCardRedeemApprovalNo = MyBase.Columns("InCardRedeemApprovalNo")
            Me.columnInCardRedeemAmount = MyBase.Columns("InCardRedeemAmount")
            Me.columnInCardPointRedeem = MyBase.Columns("InCardPointRedeem")
            Me.columnIsGSTReg = MyBase.Columns("IsGSTReg")
            Me.columnfGSTAmt = MyBase.Columns("fGSTAmt")
            Me.columnfGSTAmtExc = MyBase.Columns("fGSTAmtExc")
            Me.columnTax1fGSTAmt = MyBase.Columns("Tax1fGSTAmt")
            Me.columnTax1WGST = MyBase.Columns("Tax1WGST")
            Me.columnTax1WOGST = MyBase.Columns("Tax1WOGST")
            Me.columnfGSTAmtDep = MyBase.Columns("fGSTAmtDep")
            Me.columnIsTax1CompoundTax = MyBase.Columns("IsTax1CompoundTax")
            Me.columnTax1AcGstTaxCode = MyBase.Columns("Tax1AcGstTaxCode")
            Me.columnfGstRate = MyBase.Columns("fGstRate")
            Me.columnIsGSTFullTaxInv = MyBase.Columns("IsGSTFullTaxInv")
            Me.columnInCardOpenCreditBalance = MyBase.Columns("InCardOpenCreditBalance")
            Me.columnCustomerName = MyBase.Columns("CustomerName")
            Me.columnOrderStatus = MyBase.Columns("OrderStatus")
            Me.columnSolvaDexOrderID = MyBase.Columns("SolvaDexOrderID")
            Me.columnSolvaDexPaymentStatus = MyBase.Columns("SolvaDexPaymentStatus")
            Me.columnPaymentMethod = MyBase.Columns("PaymentMethod")
            Me.columnDeliveryType = MyBase.Columns("DeliveryType")
            Me.columnDriverType = MyBase.Columns("DriverType")
            Me.columnDeliveryOrderNo = MyBase.Columns("DeliveryOrderNo")
            Me.columnPreferredSlot = MyBase.Columns("PreferredSlot")
            Me.columnNextDayDelivery = MyBase.Columns("NextDayDelivery")
            Me.columnMemberCardNumber = MyBase.Columns("MemberCardNumber")
            Me.columnShippingAddress1 = MyBase.Columns("ShippingAddress1")
            Me.columnShippingAddress2 = MyBase.Columns("ShippingAddress2")
            Me.columnCity = MyBase.Columns("City")
            Me.columnPostCode = MyBase.Columns("PostCode")
            Me.columnState = MyBase.Columns("State")
            Me.columnEmail = MyBase.Columns("Email")
            Me.columnAcDocumentChannelID = MyBase.Columns("AcDocumentChannelID")
            Me.columnAcDocumentChannelOrderID = MyBase.Columns("AcDocumentChannelOrderID")
            Me.columnIncardRemark1 = MyBase.Columns("IncardRemark1")
            Me.columnIncardRemark2 = MyBase.Columns("IncardRemark2")
            Me.columnIsEnableSVT = MyBase.Columns("IsEnableSVT")
            Me.columnIsEnableSLT = MyBase.Columns("IsEnableSLT")
            Me.columnInCardIsUploadFailed = MyBase.Columns("InCardIsUploadFailed")
            Me.columnInCardUploadFailedLog = MyBase.Columns("InCardUploadFailedLog")
            Me.columnIsConvertFromExpressDelivery = MyBase.Columns("IsConvertFromExpressDelivery")
            Me.columnVerificationCode = MyBase.Columns("VerificationCode")
        End Sub
        
    End Class
    
End Class
