Partial Public Class FNBDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcCIMDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcCIMRow)
        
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
        
        Private columnIsEnableSVT As Global.System.Data.DataColumn
        
        Private columnIsEnableSLT As Global.System.Data.DataColumn
        
        Private columnCustomerName As Global.System.Data.DataColumn
        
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
            Me.columnIsEnableSVT = MyBase.Columns("IsEnableSVT")
            Me.columnIsEnableSLT = MyBase.Columns("IsEnableSLT")
            Me.columnCustomerName = MyBase.Columns("CustomerName")
        End Sub
        
    End Class
    
End Class
