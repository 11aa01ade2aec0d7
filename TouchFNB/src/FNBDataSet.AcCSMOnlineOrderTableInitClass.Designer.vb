Partial Public Class FNBDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcCSMOnlineOrderDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcCSMOnlineOrderRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Private Sub InitClass()
            Me.columnDocumentNo = New Global.System.Data.DataColumn("DocumentNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentNo)
            Me.columnCardID = New Global.System.Data.DataColumn("CardID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCardID)
            Me.columnDocumentDate = New Global.System.Data.DataColumn("DocumentDate", GetType(System.DateTime), Nothing, Global.System.Data.MappingType.Element)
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
            Me.columnCreateDate = New Global.System.Data.DataColumn("CreateDate", GetType(System.DateTime), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCreateDate)
            Me.columnEditBy = New Global.System.Data.DataColumn("EditBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEditBy)
            Me.columnEditDate = New Global.System.Data.DataColumn("EditDate", GetType(System.DateTime), Nothing, Global.System.Data.MappingType.Element)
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
            Me.columnDocumentTime = New Global.System.Data.DataColumn("DocumentTime", GetType(System.DateTime), Nothing, Global.System.Data.MappingType.Element)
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
            Me.columnUploadDate = New Global.System.Data.DataColumn("UploadDate", GetType(System.DateTime), Nothing, Global.System.Data.MappingType.Element)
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
            Me.columnFBTotal = New Global.System.Data.DataColumn("FBTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFBTotal)
            Me.columnKTotal = New Global.System.Data.DataColumn("KTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKTotal)
            Me.columnIsDepositTransaction = New Global.System.Data.DataColumn("IsDepositTransaction", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsDepositTransaction)
            Me.columnDepositCollectionDate = New Global.System.Data.DataColumn("DepositCollectionDate", GetType(System.DateTime), Nothing, Global.System.Data.MappingType.Element)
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
            Me.columnPaymentMethod = New Global.System.Data.DataColumn("PaymentMethod", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaymentMethod)
            Me.columnDeliveryType = New Global.System.Data.DataColumn("DeliveryType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDeliveryType)
            Me.columnDriverType = New Global.System.Data.DataColumn("DriverType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDriverType)
            Me.columnDeliveryOrderNo = New Global.System.Data.DataColumn("DeliveryOrderNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDeliveryOrderNo)
            Me.columnPreferredSlot = New Global.System.Data.DataColumn("PreferredSlot", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPreferredSlot)
            Me.columnNextDayDelivery = New Global.System.Data.DataColumn("NextDayDelivery", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNextDayDelivery)
            Me.columnMemberCardNumber = New Global.System.Data.DataColumn("MemberCardNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMemberCardNumber)
            Me.columnShippingAddress1 = New Global.System.Data.DataColumn("ShippingAddress1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShippingAddress1)
            Me.columnShippingAddress2 = New Global.System.Data.DataColumn("ShippingAddress2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShippingAddress2)
            Me.columnCity = New Global.System.Data.DataColumn("City", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCity)
            Me.columnPostCode = New Global.System.Data.DataColumn("PostCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPostCode)
            Me.columnState = New Global.System.Data.DataColumn("State", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnState)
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
            Me.columnIsConvertFromExpressDelivery = New Global.System.Data.DataColumn("IsConvertFromExpressDelivery", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsConvertFromExpressDelivery)
            Me.columnVerificationCode = New Global.System.Data.DataColumn("VerificationCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVerificationCode)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnDocumentNo}, true))
            Me.columnDocumentNo.AllowDBNull = false
            Me.columnDocumentNo.Unique = true
            Me.columnDocumentNo.Caption = "Document No"
            Me.columnDocumentNo.MaxLength = 20
            Me.columnCardID.AllowDBNull = false
            Me.columnCardID.Caption = "Customer"
            Me.columnCardID.MaxLength = 20
            Me.columnDocumentDate.AllowDBNull = false
            Me.columnDocumentDate.Caption = "Document Date"
            Me.columnSalesPerson.Caption = "Sales Person"
            Me.columnSalesPerson.MaxLength = 20
            Me.columnArea.MaxLength = 10
            Me.columnShipVia.Caption = "Ship Via"
            Me.columnShipVia.MaxLength = 20
            Me.columnShipAttention.Caption = "Ship Attention"
            Me.columnShipAttention.MaxLength = 100
            Me.columnShipAddress1.Caption = "Ship Address 1"
            Me.columnShipAddress1.MaxLength = 100
            Me.columnShipAddress2.Caption = "Ship Address 2"
            Me.columnShipAddress2.MaxLength = 100
            Me.columnShipAddress3.Caption = "Ship Address 3"
            Me.columnShipAddress3.MaxLength = 100
            Me.columnShipAddress4.Caption = "Ship Address 4"
            Me.columnShipAddress4.MaxLength = 100
            Me.columnShipTel1.Caption = "Ship Tel 1"
            Me.columnShipTel1.MaxLength = 100
            Me.columnShipTel2.Caption = "Ship Tel 2"
            Me.columnShipTel2.MaxLength = 100
            Me.columnRemark.MaxLength = 100
            Me.columnCreateBy.AllowDBNull = false
            Me.columnCreateBy.Caption = "Create By"
            Me.columnCreateBy.MaxLength = 10
            Me.columnCreateDate.AllowDBNull = false
            Me.columnCreateDate.Caption = "Create Date"
            Me.columnEditBy.AllowDBNull = false
            Me.columnEditBy.Caption = "Edit By"
            Me.columnEditBy.MaxLength = 10
            Me.columnEditDate.AllowDBNull = false
            Me.columnEditDate.Caption = "Edit Date"
            Me.columnCounter.MaxLength = 40
            Me.columnIsSync.AllowDBNull = false
            Me.columnIsSync.Caption = "Is Sync"
            Me.columnIsSync.MaxLength = 1
            Me.columnTerminal.AllowDBNull = false
            Me.columnTerminal.MaxLength = 10
            Me.columnCashier.AllowDBNull = false
            Me.columnCashier.MaxLength = 10
            Me.columnTotalQty.Caption = "Total Quantity"
            Me.columnDocumentTime.Caption = "Document Time"
            Me.columnCardNo.Caption = "Card No"
            Me.columnCardNo.MaxLength = 20
            Me.columnBankCharges.Caption = "Bank Charges"
            Me.columnApprovalCode.Caption = "Approval Code"
            Me.columnApprovalCode.MaxLength = 20
            Me.columnCardType.Caption = "Card Type"
            Me.columnCardType.MaxLength = 100
            Me.columnCardAccount.Caption = "Card Account"
            Me.columnCardAccount.MaxLength = 10
            Me.columnTableNo.Caption = "Table No"
            Me.columnTableNo.MaxLength = 20
            Me.columnTax1.Caption = "Tax 1"
            Me.columnBankChargesType.Caption = "Bank Charges Type"
            Me.columnBankChargesType.MaxLength = 5
            Me.columnPoint1.Caption = "Point 1"
            Me.columnPoint2.Caption = "Point 2"
            Me.columnPoint3.Caption = "Point 3"
            Me.columnPointMethod.Caption = "Point Method"
            Me.columnPointMethod.MaxLength = 1
            Me.columnPointAmount.Caption = "Point Amount"
            Me.columnAllowPoint.Caption = "Allow Point"
            Me.columnAllowPoint.MaxLength = 1
            Me.columnUploadDate.Caption = "Upload Date"
            Me.columnPointExcludeDiscount.Caption = "Point Exclude Discount"
            Me.columnPointExcludeDiscount.MaxLength = 1
            Me.columnSupervisorLogin.Caption = "Supervisor Login"
            Me.columnSupervisorLogin.MaxLength = 10
            Me.columnVoid.MaxLength = 1
            Me.columnIsVoidSync.Caption = "Is Void Sync"
            Me.columnIsVoidSync.MaxLength = 1
            Me.columnTermID.Caption = "Term ID"
            Me.columnTermID.MaxLength = 10
            Me.columnJobNo.Caption = "Job No"
            Me.columnJobNo.MaxLength = 10
            Me.columnDeleteLogin.Caption = "Delete Login"
            Me.columnDeleteLogin.MaxLength = 10
            Me.columnPoint4.Caption = "Point 4"
            Me.columnVoidLogin.Caption = "Void Login"
            Me.columnVoidLogin.MaxLength = 10
            Me.columnDiscountLogin.Caption = "Discount Login"
            Me.columnDiscountLogin.MaxLength = 10
            Me.columnItemDiscount.Caption = "Item Discount"
            Me.columnNetAmount.Caption = "Net Amount"
            Me.columnPointCollect.Caption = "Point Collect"
            Me.columnStatus.MaxLength = 1
            Me.columnType.MaxLength = 50
            Me.columnReceiptNo.Caption = "Receipt No"
            Me.columnReceiptNo.MaxLength = 20
            Me.columnIsHold.Caption = "Is Hold"
            Me.columnIsHold.MaxLength = 1
            Me.columnCentBalance.Caption = "Cent Balance"
            Me.columnIsPrinted.Caption = "Is Printed"
            Me.columnIsPrinted.MaxLength = 1
            Me.columnTableOriginal.Caption = "Table Original"
            Me.columnTableOriginal.MaxLength = 20
            Me.columnPrintCount.Caption = "Print Count"
            Me.columnHoldPrintCount.Caption = "Hold Print Count"
            Me.columnRefHoldSales.Caption = "Referenfe No (Hold Sales)"
            Me.columnRefHoldSales.MaxLength = 20
            Me.columnRefundReceiptNo.Caption = "Receipt No (Refund No)"
            Me.columnRefundReceiptNo.MaxLength = 20
            Me.columnTableSection.Caption = "Table Section"
            Me.columnTableSection.MaxLength = 5
            Me.columnTerminalHold.Caption = "Terminal Hold"
            Me.columnTerminalHold.MaxLength = 50
            Me.columnOrderSeq.Caption = "Order Sequence"
            Me.columnIsExportCSV.Caption = "Is Export CSV"
            Me.columnIsExportCSV.MaxLength = 1
            Me.columnDepositCash.Caption = "Cash (Deposit)"
            Me.columnDepositCard.Caption = "Card (Deposit)"
            Me.columnDepositOther.Caption = "Other (Deposit)"
            Me.columnDepositNo.Caption = "Deposit No"
            Me.columnDepositNo.MaxLength = 20
            Me.columnReSync.MaxLength = 1
            Me.columnIsPDASync.Caption = "Is PDA Sync"
            Me.columnIsPDASync.MaxLength = 1
            Me.columnAcDiscountCode.Caption = "Discount Code"
            Me.columnAcDiscountCode.MaxLength = 10
            Me.columnReason.MaxLength = 100
            Me.columnFBTotal.Caption = "FB Total"
            Me.columnKTotal.Caption = "K Total"
            Me.columnIsDepositTransaction.Caption = "Is Deposit Transaction"
            Me.columnIsDepositTransaction.MaxLength = 1
            Me.columnDepositCollectionDate.Caption = "Deposit Collection Date"
            Me.columnIsDepositVoid.Caption = "Is Deposit Void"
            Me.columnIsDepositVoid.MaxLength = 1
            Me.columnDepositRemark.Caption = "Deposit Remark"
            Me.columnDepositRemark.MaxLength = 2147483647
            Me.columnIsDepositRefund.Caption = "Is Deposit Refund"
            Me.columnIsDepositRefund.MaxLength = 1
            Me.columnInCardNo.Caption = "INCard No"
            Me.columnInCardNo.MaxLength = 20
            Me.columnInCardName.Caption = "INCard Name"
            Me.columnInCardName.MaxLength = 50
            Me.columnInCardOpenPointBalance.Caption = "Open Point Balance (INCard)"
            Me.columnInCardPointCollect.Caption = "Point Collect (INCard)"
            Me.columnInCardPointBalance.Caption = "Point Balance (INCard)"
            Me.columnInCardAmountAvailable.Caption = "Amount Available (INCard)"
            Me.columnInCardSaleApprovalNo.Caption = "Sale Approval No (INCard)"
            Me.columnInCardSaleApprovalNo.MaxLength = 20
            Me.columnInCardRedeemApprovalNo.Caption = "Redeem Approval No (INCard)"
            Me.columnInCardRedeemApprovalNo.MaxLength = 20
            Me.columnInCardRedeemAmount.Caption = "Redeem Amount (INCard)"
            Me.columnInCardPointRedeem.Caption = "Point Redeem (INCard)"
            Me.columnIsGSTReg.Caption = "Is GST Register"
            Me.columnIsGSTReg.MaxLength = 1
            Me.columnfGSTAmt.Caption = "GST Amount"
            Me.columnfGSTAmtExc.Caption = "GST Amount (Exclusive)"
            Me.columnTax1fGSTAmt.Caption = "Tax 1 GST Amountt"
            Me.columnTax1WGST.Caption = "Tax 1 (With GST)"
            Me.columnTax1WOGST.Caption = "Tax1 (Without GST)"
            Me.columnfGSTAmtDep.Caption = "GST Amount (Deposit)"
            Me.columnIsTax1CompoundTax.Caption = "Tax 1 Compound Tax"
            Me.columnIsTax1CompoundTax.MaxLength = 1
            Me.columnTax1AcGstTaxCode.Caption = "Tax 1 GST Tax Code"
            Me.columnTax1AcGstTaxCode.MaxLength = 20
            Me.columnfGstRate.Caption = "GST Rate"
            Me.columnIsGSTFullTaxInv.Caption = "Is GST Full Tax Invoice"
            Me.columnIsGSTFullTaxInv.MaxLength = 1
            Me.columnInCardOpenCreditBalance.Caption = "Open Credit Balance (INCard)"
            Me.columnCustomerName.Caption = "Customer Name"
            Me.columnCustomerName.MaxLength = 100
            Me.columnOrderStatus.Caption = "Order Status (SolvaDex)"
            Me.columnOrderStatus.MaxLength = 50
            Me.columnSolvaDexOrderID.Caption = "Order ID (SolvaDex)"
            Me.columnSolvaDexOrderID.MaxLength = 50
            Me.columnSolvaDexPaymentStatus.Caption = "Payment Status (SolvaDex)"
            Me.columnSolvaDexPaymentStatus.MaxLength = 20
            Me.columnPaymentMethod.AllowDBNull = false
            Me.columnPaymentMethod.MaxLength = 50
            Me.columnDeliveryType.AllowDBNull = false
            Me.columnDeliveryType.MaxLength = 50
            Me.columnDriverType.MaxLength = 50
            Me.columnDeliveryOrderNo.AllowDBNull = false
            Me.columnDeliveryOrderNo.MaxLength = 30
            Me.columnPreferredSlot.AllowDBNull = false
            Me.columnPreferredSlot.MaxLength = 20
            Me.columnNextDayDelivery.AllowDBNull = false
            Me.columnMemberCardNumber.MaxLength = 100
            Me.columnShippingAddress1.MaxLength = 256
            Me.columnShippingAddress2.MaxLength = 256
            Me.columnCity.MaxLength = 100
            Me.columnPostCode.MaxLength = 20
            Me.columnState.MaxLength = 20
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
            Me.columnIsConvertFromExpressDelivery.MaxLength = 1
            Me.columnVerificationCode.MaxLength = 50
        End Sub
        
    End Class
    
End Class
