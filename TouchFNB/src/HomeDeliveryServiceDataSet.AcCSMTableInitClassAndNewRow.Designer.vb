Option Strict Off
Option Explicit On

Partial Public Class HomeDeliveryServiceDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcCSMDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcCSMRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnDocumentNo = New Global.System.Data.DataColumn("DocumentNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentNo)
            Me.columnCardID = New Global.System.Data.DataColumn("CardID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCardID)
            Me.columnDocumentDate = New Global.System.Data.DataColumn("DocumentDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentDate)
            Me.columnSalesPerson = New Global.System.Data.DataColumn("SalesPerson", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSalesPerson)
            Me.columnArea = New Global.System.Data.DataColumn("Area", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArea)
            Me.columnShipVia = New Global.System.Data.DataColumn("ShipVia", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShipVia)
            Me.columnShipAttention = New Global.System.Data.DataColumn("ShipAttention", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShipAttention)
            Me.columnShipAddress1 = New Global.System.Data.DataColumn("ShipAddress1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShipAddress1)
            Me.columnShipAddress2 = New Global.System.Data.DataColumn("ShipAddress2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShipAddress2)
            Me.columnShipAddress3 = New Global.System.Data.DataColumn("ShipAddress3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShipAddress3)
            Me.columnShipAddress4 = New Global.System.Data.DataColumn("ShipAddress4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShipAddress4)
            Me.columnShipTel1 = New Global.System.Data.DataColumn("ShipTel1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShipTel1)
            Me.columnShipTel2 = New Global.System.Data.DataColumn("ShipTel2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShipTel2)
            Me.columnAmount = New Global.System.Data.DataColumn("Amount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmount)
            Me.columnDiscount = New Global.System.Data.DataColumn("Discount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiscount)
            Me.columnTax = New Global.System.Data.DataColumn("Tax", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTax)
            Me.columnRemark = New Global.System.Data.DataColumn("Remark", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRemark)
            Me.columnCreateBy = New Global.System.Data.DataColumn("CreateBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCreateBy)
            Me.columnCreateDate = New Global.System.Data.DataColumn("CreateDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCreateDate)
            Me.columnEditBy = New Global.System.Data.DataColumn("EditBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEditBy)
            Me.columnEditDate = New Global.System.Data.DataColumn("EditDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEditDate)
            Me.columnCounter = New Global.System.Data.DataColumn("Counter", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCounter)
            Me.columnIsSync = New Global.System.Data.DataColumn("IsSync", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsSync)
            Me.columnTerminal = New Global.System.Data.DataColumn("Terminal", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTerminal)
            Me.columnCash = New Global.System.Data.DataColumn("Cash", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCash)
            Me.columnCashier = New Global.System.Data.DataColumn("Cashier", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCashier)
            Me.columnTotalQty = New Global.System.Data.DataColumn("TotalQty", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalQty)
            Me.columnChange = New Global.System.Data.DataColumn("Change", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChange)
            Me.columnDocumentTime = New Global.System.Data.DataColumn("DocumentTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentTime)
            Me.columnCard = New Global.System.Data.DataColumn("Card", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCard)
            Me.columnOther = New Global.System.Data.DataColumn("Other", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOther)
            Me.columnCardNo = New Global.System.Data.DataColumn("CardNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCardNo)
            Me.columnBankCharges = New Global.System.Data.DataColumn("BankCharges", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBankCharges)
            Me.columnApprovalCode = New Global.System.Data.DataColumn("ApprovalCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApprovalCode)
            Me.columnCardType = New Global.System.Data.DataColumn("CardType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCardType)
            Me.columnCardAccount = New Global.System.Data.DataColumn("CardAccount", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCardAccount)
            Me.columnTableNo = New Global.System.Data.DataColumn("TableNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTableNo)
            Me.columnTax1 = New Global.System.Data.DataColumn("Tax1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTax1)
            Me.columnBankChargesType = New Global.System.Data.DataColumn("BankChargesType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBankChargesType)
            Me.columnPoint1 = New Global.System.Data.DataColumn("Point1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPoint1)
            Me.columnPoint2 = New Global.System.Data.DataColumn("Point2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPoint2)
            Me.columnPoint3 = New Global.System.Data.DataColumn("Point3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPoint3)
            Me.columnPointMethod = New Global.System.Data.DataColumn("PointMethod", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPointMethod)
            Me.columnPoints = New Global.System.Data.DataColumn("Points", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPoints)
            Me.columnPointAmount = New Global.System.Data.DataColumn("PointAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPointAmount)
            Me.columnAllowPoint = New Global.System.Data.DataColumn("AllowPoint", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAllowPoint)
            Me.columnUploadDate = New Global.System.Data.DataColumn("UploadDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUploadDate)
            Me.columnPointExcludeDiscount = New Global.System.Data.DataColumn("PointExcludeDiscount", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPointExcludeDiscount)
            Me.columnSupervisorLogin = New Global.System.Data.DataColumn("SupervisorLogin", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSupervisorLogin)
            Me.columnVoid = New Global.System.Data.DataColumn("Void", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVoid)
            Me.columnIsVoidSync = New Global.System.Data.DataColumn("IsVoidSync", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsVoidSync)
            Me.columnTermID = New Global.System.Data.DataColumn("TermID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTermID)
            Me.columnJobNo = New Global.System.Data.DataColumn("JobNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJobNo)
            Me.columnDeleteLogin = New Global.System.Data.DataColumn("DeleteLogin", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDeleteLogin)
            Me.columnPoint4 = New Global.System.Data.DataColumn("Point4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPoint4)
            Me.columnVoidLogin = New Global.System.Data.DataColumn("VoidLogin", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVoidLogin)
            Me.columnDiscountLogin = New Global.System.Data.DataColumn("DiscountLogin", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiscountLogin)
            Me.columnItemDiscount = New Global.System.Data.DataColumn("ItemDiscount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemDiscount)
            Me.columnNetAmount = New Global.System.Data.DataColumn("NetAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNetAmount)
            Me.columnPointCollect = New Global.System.Data.DataColumn("PointCollect", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPointCollect)
            Me.columnStatus = New Global.System.Data.DataColumn("Status", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStatus)
            Me.columnPax = New Global.System.Data.DataColumn("Pax", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPax)
            Me.columnType = New Global.System.Data.DataColumn("Type", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnType)
            Me.columnReceiptNo = New Global.System.Data.DataColumn("ReceiptNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReceiptNo)
            Me.columnIsHold = New Global.System.Data.DataColumn("IsHold", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsHold)
            Me.columnCentBalance = New Global.System.Data.DataColumn("CentBalance", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCentBalance)
            Me.columnIsPrinted = New Global.System.Data.DataColumn("IsPrinted", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsPrinted)
            Me.columnTableOriginal = New Global.System.Data.DataColumn("TableOriginal", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTableOriginal)
            Me.columnPrintCount = New Global.System.Data.DataColumn("PrintCount", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrintCount)
            Me.columnHoldPrintCount = New Global.System.Data.DataColumn("HoldPrintCount", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHoldPrintCount)
            Me.columnEntertainment = New Global.System.Data.DataColumn("Entertainment", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEntertainment)
            Me.columnRefHoldSales = New Global.System.Data.DataColumn("RefHoldSales", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRefHoldSales)
            Me.columnRefundReceiptNo = New Global.System.Data.DataColumn("RefundReceiptNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRefundReceiptNo)
            Me.columnTableSection = New Global.System.Data.DataColumn("TableSection", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTableSection)
            Me.columndeposit = New Global.System.Data.DataColumn("deposit", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndeposit)
            Me.columnTerminalHold = New Global.System.Data.DataColumn("TerminalHold", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTerminalHold)
            Me.columnOrderSeq = New Global.System.Data.DataColumn("OrderSeq", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOrderSeq)
            Me.columnIsExportCSV = New Global.System.Data.DataColumn("IsExportCSV", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsExportCSV)
            Me.columnDepositCash = New Global.System.Data.DataColumn("DepositCash", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDepositCash)
            Me.columnDepositCard = New Global.System.Data.DataColumn("DepositCard", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDepositCard)
            Me.columnDepositOther = New Global.System.Data.DataColumn("DepositOther", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDepositOther)
            Me.columnDepositNo = New Global.System.Data.DataColumn("DepositNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDepositNo)
            Me.columnReSync = New Global.System.Data.DataColumn("ReSync", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReSync)
            Me.columnIsPDASync = New Global.System.Data.DataColumn("IsPDASync", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsPDASync)
            Me.columnAcDiscountCode = New Global.System.Data.DataColumn("AcDiscountCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcDiscountCode)
            Me.columnReason = New Global.System.Data.DataColumn("Reason", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReason)
            Me.columnIsDepositTransaction = New Global.System.Data.DataColumn("IsDepositTransaction", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsDepositTransaction)
            Me.columnDepositCollectionDate = New Global.System.Data.DataColumn("DepositCollectionDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDepositCollectionDate)
            Me.columnIsDepositVoid = New Global.System.Data.DataColumn("IsDepositVoid", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsDepositVoid)
            Me.columnDepositRemark = New Global.System.Data.DataColumn("DepositRemark", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDepositRemark)
            Me.columnIsDepositRefund = New Global.System.Data.DataColumn("IsDepositRefund", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsDepositRefund)
            Me.columnInCardNo = New Global.System.Data.DataColumn("InCardNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInCardNo)
            Me.columnInCardName = New Global.System.Data.DataColumn("InCardName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInCardName)
            Me.columnInCardOpenPointBalance = New Global.System.Data.DataColumn("InCardOpenPointBalance", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInCardOpenPointBalance)
            Me.columnInCardPointCollect = New Global.System.Data.DataColumn("InCardPointCollect", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInCardPointCollect)
            Me.columnInCardPointBalance = New Global.System.Data.DataColumn("InCardPointBalance", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInCardPointBalance)
            Me.columnInCardAmountAvailable = New Global.System.Data.DataColumn("InCardAmountAvailable", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInCardAmountAvailable)
            Me.columnInCardSaleApprovalNo = New Global.System.Data.DataColumn("InCardSaleApprovalNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInCardSaleApprovalNo)
            Me.columnInCardRedeemApprovalNo = New Global.System.Data.DataColumn("InCardRedeemApprovalNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInCardRedeemApprovalNo)
            Me.columnInCardRedeemAmount = New Global.System.Data.DataColumn("InCardRedeemAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInCardRedeemAmount)
            Me.columnInCardPointRedeem = New Global.System.Data.DataColumn("InCardPointRedeem", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInCardPointRedeem)
            Me.columnIsGSTReg = New Global.System.Data.DataColumn("IsGSTReg", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsGSTReg)
            Me.columnfGSTAmt = New Global.System.Data.DataColumn("fGSTAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfGSTAmt)
            Me.columnfGSTAmtExc = New Global.System.Data.DataColumn("fGSTAmtExc", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfGSTAmtExc)
            Me.columnTax1fGSTAmt = New Global.System.Data.DataColumn("Tax1fGSTAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTax1fGSTAmt)
            Me.columnTax1WGST = New Global.System.Data.DataColumn("Tax1WGST", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTax1WGST)
            Me.columnTax1WOGST = New Global.System.Data.DataColumn("Tax1WOGST", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTax1WOGST)
            Me.columnfGSTAmtDep = New Global.System.Data.DataColumn("fGSTAmtDep", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfGSTAmtDep)
            Me.columnIsTax1CompoundTax = New Global.System.Data.DataColumn("IsTax1CompoundTax", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsTax1CompoundTax)
            Me.columnTax1AcGstTaxCode = New Global.System.Data.DataColumn("Tax1AcGstTaxCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTax1AcGstTaxCode)
            Me.columnfGstRate = New Global.System.Data.DataColumn("fGstRate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfGstRate)
            Me.columnIsGSTFullTaxInv = New Global.System.Data.DataColumn("IsGSTFullTaxInv", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsGSTFullTaxInv)
            Me.columnInCardOpenCreditBalance = New Global.System.Data.DataColumn("InCardOpenCreditBalance", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInCardOpenCreditBalance)
            Me.columnCustomerName = New Global.System.Data.DataColumn("CustomerName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustomerName)
            Me.columnOrderStatus = New Global.System.Data.DataColumn("OrderStatus", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOrderStatus)
            Me.columnSolvaDexOrderID = New Global.System.Data.DataColumn("SolvaDexOrderID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSolvaDexOrderID)
            Me.columnSolvaDexPaymentStatus = New Global.System.Data.DataColumn("SolvaDexPaymentStatus", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSolvaDexPaymentStatus)
            Me.columnEmail = New Global.System.Data.DataColumn("Email", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmail)
            Me.columnAcDocumentChannelID = New Global.System.Data.DataColumn("AcDocumentChannelID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcDocumentChannelID)
            Me.columnAcDocumentChannelOrderID = New Global.System.Data.DataColumn("AcDocumentChannelOrderID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcDocumentChannelOrderID)
            Me.columnIncardRemark1 = New Global.System.Data.DataColumn("IncardRemark1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIncardRemark1)
            Me.columnIncardRemark2 = New Global.System.Data.DataColumn("IncardRemark2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIncardRemark2)
            Me.columnIsEnableSVT = New Global.System.Data.DataColumn("IsEnableSVT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsEnableSVT)
            Me.columnIsEnableSLT = New Global.System.Data.DataColumn("IsEnableSLT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsEnableSLT)
            Me.columnInCardIsUploadFailed = New Global.System.Data.DataColumn("InCardIsUploadFailed", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInCardIsUploadFailed)
            Me.columnInCardUploadFailedLog = New Global.System.Data.DataColumn("InCardUploadFailedLog", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInCardUploadFailedLog)
            Me.columnParcelHandlingMethod = New Global.System.Data.DataColumn("ParcelHandlingMethod", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnParcelHandlingMethod)
            Me.columnAcReferralID = New Global.System.Data.DataColumn("AcReferralID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcReferralID)
            Me.columnPOSMallCustCardNo = New Global.System.Data.DataColumn("POSMallCustCardNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPOSMallCustCardNo)
            Me.columnPOSMallCustMobile = New Global.System.Data.DataColumn("POSMallCustMobile", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPOSMallCustMobile)
            Me.columnReferralID = New Global.System.Data.DataColumn("ReferralID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReferralID)
            Me.columnInCard_MXP = New Global.System.Data.DataColumn("InCard_MXP", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInCard_MXP)
            Me.columnInCard_OXP = New Global.System.Data.DataColumn("InCard_OXP", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInCard_OXP)
            Me.columnInCard_BXP = New Global.System.Data.DataColumn("InCard_BXP", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInCard_BXP)
            Me.columnTotalItemBasePoint = New Global.System.Data.DataColumn("TotalItemBasePoint", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalItemBasePoint)
            Me.columnTotalItemBonusPoint = New Global.System.Data.DataColumn("TotalItemBonusPoint", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalItemBonusPoint)
            Me.columnAcVendorChannelID = New Global.System.Data.DataColumn("AcVendorChannelID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcVendorChannelID)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnDocumentNo}, true))
            Me.columnDocumentNo.AllowDBNull = false
            Me.columnDocumentNo.Unique = true
            Me.columnDocumentNo.MaxLength = 20
            Me.columnCardID.AllowDBNull = false
            Me.columnCardID.MaxLength = 20
            Me.columnDocumentDate.AllowDBNull = false
            Me.columnSalesPerson.MaxLength = 20
            Me.columnArea.MaxLength = 20
            Me.columnShipVia.MaxLength = 20
            Me.columnShipAttention.MaxLength = 100
            Me.columnShipAddress1.MaxLength = 100
            Me.columnShipAddress2.MaxLength = 100
            Me.columnShipAddress3.MaxLength = 100
            Me.columnShipAddress4.MaxLength = 100
            Me.columnShipTel1.MaxLength = 100
            Me.columnShipTel2.MaxLength = 100
            Me.columnRemark.MaxLength = 100
            Me.columnCreateBy.AllowDBNull = false
            Me.columnCreateBy.MaxLength = 10
            Me.columnCreateDate.AllowDBNull = false
            Me.columnEditBy.AllowDBNull = false
            Me.columnEditBy.MaxLength = 10
            Me.columnEditDate.AllowDBNull = false
            Me.columnCounter.MaxLength = 40
            Me.columnIsSync.AllowDBNull = false
            Me.columnIsSync.MaxLength = 1
            Me.columnTerminal.AllowDBNull = false
            Me.columnTerminal.MaxLength = 10
            Me.columnCashier.AllowDBNull = false
            Me.columnCashier.MaxLength = 10
            Me.columnCardNo.MaxLength = 50
            Me.columnApprovalCode.MaxLength = 50
            Me.columnCardType.MaxLength = 100
            Me.columnCardAccount.MaxLength = 10
            Me.columnTableNo.MaxLength = 20
            Me.columnBankChargesType.MaxLength = 5
            Me.columnPointMethod.MaxLength = 1
            Me.columnAllowPoint.MaxLength = 1
            Me.columnPointExcludeDiscount.MaxLength = 1
            Me.columnSupervisorLogin.MaxLength = 10
            Me.columnVoid.MaxLength = 1
            Me.columnIsVoidSync.MaxLength = 1
            Me.columnTermID.MaxLength = 10
            Me.columnJobNo.MaxLength = 10
            Me.columnDeleteLogin.MaxLength = 10
            Me.columnVoidLogin.MaxLength = 10
            Me.columnDiscountLogin.MaxLength = 10
            Me.columnStatus.MaxLength = 1
            Me.columnType.MaxLength = 50
            Me.columnReceiptNo.MaxLength = 20
            Me.columnIsHold.MaxLength = 1
            Me.columnIsPrinted.MaxLength = 1
            Me.columnTableOriginal.MaxLength = 20
            Me.columnRefHoldSales.MaxLength = 20
            Me.columnRefundReceiptNo.MaxLength = 20
            Me.columnTableSection.MaxLength = 5
            Me.columnTerminalHold.MaxLength = 50
            Me.columnIsExportCSV.MaxLength = 1
            Me.columnDepositNo.MaxLength = 20
            Me.columnReSync.MaxLength = 1
            Me.columnIsPDASync.MaxLength = 1
            Me.columnAcDiscountCode.MaxLength = 10
            Me.columnReason.MaxLength = 100
            Me.columnIsDepositTransaction.MaxLength = 1
            Me.columnIsDepositVoid.MaxLength = 1
            Me.columnDepositRemark.MaxLength = 2147483647
            Me.columnIsDepositRefund.MaxLength = 1
            Me.columnInCardNo.MaxLength = 20
            Me.columnInCardName.MaxLength = 50
            Me.columnInCardSaleApprovalNo.MaxLength = 20
            Me.columnInCardRedeemApprovalNo.MaxLength = 20
            Me.columnIsGSTReg.MaxLength = 1
            Me.columnIsTax1CompoundTax.MaxLength = 1
            Me.columnTax1AcGstTaxCode.MaxLength = 20
            Me.columnIsGSTFullTaxInv.MaxLength = 1
            Me.columnCustomerName.MaxLength = 100
            Me.columnOrderStatus.MaxLength = 50
            Me.columnSolvaDexOrderID.MaxLength = 50
            Me.columnSolvaDexPaymentStatus.MaxLength = 20
            Me.columnEmail.MaxLength = 100
            Me.columnAcDocumentChannelID.AllowDBNull = false
            Me.columnAcDocumentChannelID.MaxLength = 20
            Me.columnAcDocumentChannelOrderID.MaxLength = 50
            Me.columnIncardRemark1.MaxLength = 100
            Me.columnIncardRemark2.MaxLength = 100
            Me.columnIsEnableSVT.MaxLength = 1
            Me.columnIsEnableSLT.MaxLength = 1
            Me.columnInCardIsUploadFailed.MaxLength = 1
            Me.columnInCardUploadFailedLog.MaxLength = 100
            Me.columnParcelHandlingMethod.MaxLength = 20
            Me.columnAcReferralID.MaxLength = 20
            Me.columnPOSMallCustCardNo.MaxLength = 50
            Me.columnPOSMallCustMobile.MaxLength = 50
            Me.columnReferralID.MaxLength = 20
            Me.columnAcVendorChannelID.MaxLength = 100
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewAcCSMRow() As AcCSMRow
            Return CType(Me.NewRow,AcCSMRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AcCSMRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AcCSMRow)
        End Function
        
    End Class
    
End Class
