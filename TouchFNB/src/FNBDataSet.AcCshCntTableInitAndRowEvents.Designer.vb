Partial Public Class FNBDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcCshCntDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcCshCntRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnDocumentNo = MyBase.Columns("DocumentNo")
            Me.columnDocumentTime = MyBase.Columns("DocumentTime")
            Me.columnCashierId = MyBase.Columns("CashierId")
            Me.columnTerminal = MyBase.Columns("Terminal")
            Me.columnDocumentDate = MyBase.Columns("DocumentDate")
            Me.columnQty100 = MyBase.Columns("Qty100")
            Me.columnQty50 = MyBase.Columns("Qty50")
            Me.columnQty10 = MyBase.Columns("Qty10")
            Me.columnQty5 = MyBase.Columns("Qty5")
            Me.columnQty2 = MyBase.Columns("Qty2")
            Me.columnQty1 = MyBase.Columns("Qty1")
            Me.columnQty05 = MyBase.Columns("Qty05")
            Me.columnQty02 = MyBase.Columns("Qty02")
            Me.columnQty01 = MyBase.Columns("Qty01")
            Me.columnQty005 = MyBase.Columns("Qty005")
            Me.columnQty001 = MyBase.Columns("Qty001")
            Me.columnAmt100 = MyBase.Columns("Amt100")
            Me.columnAmt50 = MyBase.Columns("Amt50")
            Me.columnAmt10 = MyBase.Columns("Amt10")
            Me.columnAmt5 = MyBase.Columns("Amt5")
            Me.columnAmt2 = MyBase.Columns("Amt2")
            Me.columnAmt1 = MyBase.Columns("Amt1")
            Me.columnAmt05 = MyBase.Columns("Amt05")
            Me.columnAmt02 = MyBase.Columns("Amt02")
            Me.columnAmt01 = MyBase.Columns("Amt01")
            Me.columnAmt005 = MyBase.Columns("Amt005")
            Me.columnAmt001 = MyBase.Columns("Amt001")
            Me.columnCountTotal = MyBase.Columns("CountTotal")
            Me.columnOpeningAmt = MyBase.Columns("OpeningAmt")
            Me.columnCashIn = MyBase.Columns("CashIn")
            Me.columnCashOut = MyBase.Columns("CashOut")
            Me.columnTotalSales = MyBase.Columns("TotalSales")
            Me.columnBalance = MyBase.Columns("Balance")
            Me.columnAmt20 = MyBase.Columns("Amt20")
            Me.columnQty20 = MyBase.Columns("Qty20")
            Me.columnCashDeposit = MyBase.Columns("CashDeposit")
            Me.columnCardDeposit = MyBase.Columns("CardDeposit")
            Me.columnCardReceived = MyBase.Columns("CardReceived")
            Me.columnOtherDeposit = MyBase.Columns("OtherDeposit")
            Me.columnOtherReceived = MyBase.Columns("OtherReceived")
            Me.columnSumCash = MyBase.Columns("SumCash")
            Me.columnSumOther = MyBase.Columns("SumOther")
            Me.columnCashReceived = MyBase.Columns("CashReceived")
            Me.columnStartDateTime = MyBase.Columns("StartDateTime")
            Me.columnEndDateTime = MyBase.Columns("EndDateTime")
            Me.columnBankChargesCash = MyBase.Columns("BankChargesCash")
            Me.columnCounter = MyBase.Columns("Counter")
            Me.columnIsSync = MyBase.Columns("IsSync")
            Me.columnAmtVoucher = MyBase.Columns("AmtVoucher")
            Me.columnAmtCoupon = MyBase.Columns("AmtCoupon")
            Me.columnAmtCardMaster = MyBase.Columns("AmtCardMaster")
            Me.columnAmtCardVisa = MyBase.Columns("AmtCardVisa")
            Me.columnAmtCardOther = MyBase.Columns("AmtCardOther")
            Me.columnTotalVoucher = MyBase.Columns("TotalVoucher")
            Me.columnTotalCoupon = MyBase.Columns("TotalCoupon")
            Me.columnTotalCardVisa = MyBase.Columns("TotalCardVisa")
            Me.columnTotalCardMaster = MyBase.Columns("TotalCardMaster")
            Me.columnTotalCardOther = MyBase.Columns("TotalCardOther")
            Me.columnNetTotal = MyBase.Columns("NetTotal")
            Me.columnTotalCashCollect = MyBase.Columns("TotalCashCollect")
            Me.columnType = MyBase.Columns("Type")
            Me.columnIsClosed = MyBase.Columns("IsClosed")
            Me.columnDefaultType = MyBase.Columns("DefaultType")
            Me.columnCentBalance = MyBase.Columns("CentBalance")
            Me.columnBankChargesCard = MyBase.Columns("BankChargesCard")
            Me.columnTotalCardCollect = MyBase.Columns("TotalCardCollect")
            Me.columnTotalOtherCollect = MyBase.Columns("TotalOtherCollect")
            Me.columnDepositCash = MyBase.Columns("DepositCash")
            Me.columnDepositCard = MyBase.Columns("DepositCard")
            Me.columnDepositOther = MyBase.Columns("DepositOther")
            Me.columnPreviousDeposit = MyBase.Columns("PreviousDeposit")
            Me.columnTotalDeposit = MyBase.Columns("TotalDeposit")
            Me.columnShiftNo = MyBase.Columns("ShiftNo")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Private Sub InitClass()
            Me.columnDocumentNo = New Global.System.Data.DataColumn("DocumentNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentNo)
            Me.columnDocumentTime = New Global.System.Data.DataColumn("DocumentTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentTime)
            Me.columnCashierId = New Global.System.Data.DataColumn("CashierId", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCashierId)
            Me.columnTerminal = New Global.System.Data.DataColumn("Terminal", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTerminal)
            Me.columnDocumentDate = New Global.System.Data.DataColumn("DocumentDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentDate)
            Me.columnQty100 = New Global.System.Data.DataColumn("Qty100", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQty100)
            Me.columnQty50 = New Global.System.Data.DataColumn("Qty50", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQty50)
            Me.columnQty10 = New Global.System.Data.DataColumn("Qty10", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQty10)
            Me.columnQty5 = New Global.System.Data.DataColumn("Qty5", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQty5)
            Me.columnQty2 = New Global.System.Data.DataColumn("Qty2", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQty2)
            Me.columnQty1 = New Global.System.Data.DataColumn("Qty1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQty1)
            Me.columnQty05 = New Global.System.Data.DataColumn("Qty05", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQty05)
            Me.columnQty02 = New Global.System.Data.DataColumn("Qty02", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQty02)
            Me.columnQty01 = New Global.System.Data.DataColumn("Qty01", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQty01)
            Me.columnQty005 = New Global.System.Data.DataColumn("Qty005", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQty005)
            Me.columnQty001 = New Global.System.Data.DataColumn("Qty001", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQty001)
            Me.columnAmt100 = New Global.System.Data.DataColumn("Amt100", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmt100)
            Me.columnAmt50 = New Global.System.Data.DataColumn("Amt50", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmt50)
            Me.columnAmt10 = New Global.System.Data.DataColumn("Amt10", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmt10)
            Me.columnAmt5 = New Global.System.Data.DataColumn("Amt5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmt5)
            Me.columnAmt2 = New Global.System.Data.DataColumn("Amt2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmt2)
            Me.columnAmt1 = New Global.System.Data.DataColumn("Amt1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmt1)
            Me.columnAmt05 = New Global.System.Data.DataColumn("Amt05", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmt05)
            Me.columnAmt02 = New Global.System.Data.DataColumn("Amt02", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmt02)
            Me.columnAmt01 = New Global.System.Data.DataColumn("Amt01", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmt01)
            Me.columnAmt005 = New Global.System.Data.DataColumn("Amt005", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmt005)
            Me.columnAmt001 = New Global.System.Data.DataColumn("Amt001", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmt001)
            Me.columnCountTotal = New Global.System.Data.DataColumn("CountTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCountTotal)
            Me.columnOpeningAmt = New Global.System.Data.DataColumn("OpeningAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOpeningAmt)
            Me.columnCashIn = New Global.System.Data.DataColumn("CashIn", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCashIn)
            Me.columnCashOut = New Global.System.Data.DataColumn("CashOut", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCashOut)
            Me.columnTotalSales = New Global.System.Data.DataColumn("TotalSales", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalSales)
            Me.columnBalance = New Global.System.Data.DataColumn("Balance", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBalance)
            Me.columnAmt20 = New Global.System.Data.DataColumn("Amt20", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmt20)
            Me.columnQty20 = New Global.System.Data.DataColumn("Qty20", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQty20)
            Me.columnCashDeposit = New Global.System.Data.DataColumn("CashDeposit", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCashDeposit)
            Me.columnCardDeposit = New Global.System.Data.DataColumn("CardDeposit", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCardDeposit)
            Me.columnCardReceived = New Global.System.Data.DataColumn("CardReceived", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCardReceived)
            Me.columnOtherDeposit = New Global.System.Data.DataColumn("OtherDeposit", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOtherDeposit)
            Me.columnOtherReceived = New Global.System.Data.DataColumn("OtherReceived", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOtherReceived)
            Me.columnSumCash = New Global.System.Data.DataColumn("SumCash", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSumCash)
            Me.columnSumOther = New Global.System.Data.DataColumn("SumOther", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSumOther)
            Me.columnCashReceived = New Global.System.Data.DataColumn("CashReceived", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCashReceived)
            Me.columnStartDateTime = New Global.System.Data.DataColumn("StartDateTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStartDateTime)
            Me.columnEndDateTime = New Global.System.Data.DataColumn("EndDateTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEndDateTime)
            Me.columnBankChargesCash = New Global.System.Data.DataColumn("BankChargesCash", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBankChargesCash)
            Me.columnCounter = New Global.System.Data.DataColumn("Counter", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCounter)
            Me.columnIsSync = New Global.System.Data.DataColumn("IsSync", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsSync)
            Me.columnAmtVoucher = New Global.System.Data.DataColumn("AmtVoucher", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmtVoucher)
            Me.columnAmtCoupon = New Global.System.Data.DataColumn("AmtCoupon", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmtCoupon)
            Me.columnAmtCardMaster = New Global.System.Data.DataColumn("AmtCardMaster", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmtCardMaster)
            Me.columnAmtCardVisa = New Global.System.Data.DataColumn("AmtCardVisa", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmtCardVisa)
            Me.columnAmtCardOther = New Global.System.Data.DataColumn("AmtCardOther", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmtCardOther)
            Me.columnTotalVoucher = New Global.System.Data.DataColumn("TotalVoucher", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalVoucher)
            Me.columnTotalCoupon = New Global.System.Data.DataColumn("TotalCoupon", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalCoupon)
            Me.columnTotalCardVisa = New Global.System.Data.DataColumn("TotalCardVisa", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalCardVisa)
            Me.columnTotalCardMaster = New Global.System.Data.DataColumn("TotalCardMaster", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalCardMaster)
            Me.columnTotalCardOther = New Global.System.Data.DataColumn("TotalCardOther", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalCardOther)
            Me.columnNetTotal = New Global.System.Data.DataColumn("NetTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNetTotal)
            Me.columnTotalCashCollect = New Global.System.Data.DataColumn("TotalCashCollect", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalCashCollect)
            Me.columnType = New Global.System.Data.DataColumn("Type", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnType)
            Me.columnIsClosed = New Global.System.Data.DataColumn("IsClosed", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsClosed)
            Me.columnDefaultType = New Global.System.Data.DataColumn("DefaultType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDefaultType)
            Me.columnCentBalance = New Global.System.Data.DataColumn("CentBalance", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCentBalance)
            Me.columnBankChargesCard = New Global.System.Data.DataColumn("BankChargesCard", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBankChargesCard)
            Me.columnTotalCardCollect = New Global.System.Data.DataColumn("TotalCardCollect", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalCardCollect)
            Me.columnTotalOtherCollect = New Global.System.Data.DataColumn("TotalOtherCollect", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalOtherCollect)
            Me.columnDepositCash = New Global.System.Data.DataColumn("DepositCash", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDepositCash)
            Me.columnDepositCard = New Global.System.Data.DataColumn("DepositCard", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDepositCard)
            Me.columnDepositOther = New Global.System.Data.DataColumn("DepositOther", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDepositOther)
            Me.columnPreviousDeposit = New Global.System.Data.DataColumn("PreviousDeposit", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPreviousDeposit)
            Me.columnTotalDeposit = New Global.System.Data.DataColumn("TotalDeposit", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalDeposit)
            Me.columnShiftNo = New Global.System.Data.DataColumn("ShiftNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShiftNo)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnDocumentNo}, true))
            Me.columnDocumentNo.AllowDBNull = false
            Me.columnDocumentNo.Unique = true
            Me.columnDocumentNo.MaxLength = 20
            Me.columnDocumentTime.AllowDBNull = false
            Me.columnCashierId.MaxLength = 10
            Me.columnTerminal.AllowDBNull = false
            Me.columnTerminal.MaxLength = 10
            Me.columnDocumentDate.AllowDBNull = false
            Me.columnQty100.DefaultValue = CType(0,Integer)
            Me.columnQty50.DefaultValue = CType(0,Integer)
            Me.columnQty10.DefaultValue = CType(0,Integer)
            Me.columnQty5.DefaultValue = CType(0,Integer)
            Me.columnQty2.DefaultValue = CType(0,Integer)
            Me.columnQty1.DefaultValue = CType(0,Integer)
            Me.columnQty05.DefaultValue = CType(0,Integer)
            Me.columnQty02.DefaultValue = CType(0,Integer)
            Me.columnQty01.DefaultValue = CType(0,Integer)
            Me.columnQty005.DefaultValue = CType(0,Integer)
            Me.columnQty001.DefaultValue = CType(0,Integer)
            Me.columnAmt100.DefaultValue = CType(0,Decimal)
            Me.columnAmt50.DefaultValue = CType(0,Decimal)
            Me.columnAmt10.DefaultValue = CType(0,Decimal)
            Me.columnAmt5.DefaultValue = CType(0,Decimal)
            Me.columnAmt2.DefaultValue = CType(0,Decimal)
            Me.columnAmt1.DefaultValue = CType(0,Decimal)
            Me.columnAmt05.DefaultValue = CType(0,Decimal)
            Me.columnAmt02.DefaultValue = CType(0,Decimal)
            Me.columnAmt01.DefaultValue = CType(0,Decimal)
            Me.columnAmt005.DefaultValue = CType(0,Decimal)
            Me.columnAmt001.DefaultValue = CType(0,Decimal)
            Me.columnCountTotal.DefaultValue = CType(0,Decimal)
            Me.columnOpeningAmt.DefaultValue = CType(0,Decimal)
            Me.columnCashIn.DefaultValue = CType(0,Decimal)
            Me.columnCashOut.DefaultValue = CType(0,Decimal)
            Me.columnTotalSales.DefaultValue = CType(0,Decimal)
            Me.columnBalance.DefaultValue = CType(0,Decimal)
            Me.columnAmt20.DefaultValue = CType(0,Decimal)
            Me.columnQty20.DefaultValue = CType(0,Integer)
            Me.columnCashDeposit.DefaultValue = CType(0,Decimal)
            Me.columnCardDeposit.DefaultValue = CType(0,Decimal)
            Me.columnCardReceived.DefaultValue = CType(0,Decimal)
            Me.columnOtherDeposit.DefaultValue = CType(0,Decimal)
            Me.columnOtherReceived.DefaultValue = CType(0,Decimal)
            Me.columnSumCash.DefaultValue = CType(0,Decimal)
            Me.columnSumOther.DefaultValue = CType(0,Decimal)
            Me.columnCashReceived.DefaultValue = CType(0,Decimal)
            Me.columnBankChargesCash.DefaultValue = CType(0,Decimal)
            Me.columnCounter.MaxLength = 40
            Me.columnIsSync.DefaultValue = CType("N",String)
            Me.columnIsSync.MaxLength = 1
            Me.columnAmtVoucher.DefaultValue = CType(0,Decimal)
            Me.columnAmtCoupon.DefaultValue = CType(0,Decimal)
            Me.columnAmtCardMaster.DefaultValue = CType(0,Decimal)
            Me.columnAmtCardVisa.DefaultValue = CType(0,Decimal)
            Me.columnAmtCardOther.DefaultValue = CType(0,Decimal)
            Me.columnTotalVoucher.DefaultValue = CType(0,Decimal)
            Me.columnTotalCoupon.DefaultValue = CType(0,Decimal)
            Me.columnTotalCardVisa.DefaultValue = CType(0,Decimal)
            Me.columnTotalCardMaster.DefaultValue = CType(0,Decimal)
            Me.columnTotalCardOther.DefaultValue = CType(0,Decimal)
            Me.columnNetTotal.DefaultValue = CType(0,Decimal)
            Me.columnTotalCashCollect.DefaultValue = CType(0,Decimal)
            Me.columnType.MaxLength = 10
            Me.columnIsClosed.DefaultValue = CType("N",String)
            Me.columnIsClosed.MaxLength = 1
            Me.columnDefaultType.MaxLength = 50
            Me.columnCentBalance.DefaultValue = CType(0,Decimal)
            Me.columnBankChargesCard.DefaultValue = CType(0,Decimal)
            Me.columnDepositCash.DefaultValue = CType(0,Decimal)
            Me.columnDepositCard.DefaultValue = CType(0,Decimal)
            Me.columnDepositOther.DefaultValue = CType(0,Decimal)
            Me.columnPreviousDeposit.DefaultValue = CType(0,Decimal)
            Me.columnTotalDeposit.ReadOnly = true
            Me.columnTotalDeposit.DefaultValue = CType(0,Decimal)
            Me.columnShiftNo.MaxLength = 20
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Function NewAcCshCntRow() As AcCshCntRow
            Return CType(Me.NewRow,AcCshCntRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AcCshCntRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AcCshCntRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Private Sub InitExpressions()
            Me.TotalDepositColumn.Expression = "DepositCash+DepositCard+DepositOther"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent AcCshCntRowChanged(Me, New AcCshCntRowChangeEvent(CType(e.Row,AcCshCntRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent AcCshCntRowChanging(Me, New AcCshCntRowChangeEvent(CType(e.Row,AcCshCntRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent AcCshCntRowDeleted(Me, New AcCshCntRowChangeEvent(CType(e.Row,AcCshCntRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent AcCshCntRowDeleting(Me, New AcCshCntRowChangeEvent(CType(e.Row,AcCshCntRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub RemoveAcCshCntRow(ByVal row As AcCshCntRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As FNBDataSet = New FNBDataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "AcCshCntDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function

        Private Sub AcCshCntDataTable_ColumnChanging(sender As Object, e As System.Data.DataColumnChangeEventArgs) Handles Me.ColumnChanging
            If (e.Column.ColumnName = Me.Amt10Column.ColumnName) Then
            End If
        End Sub

        Private Sub AcCshCntDataTable_AcCshCntRowChanging(sender As Object, e As AcCshCntRowChangeEvent) Handles Me.AcCshCntRowChanging

        End Sub
    End Class
    
End Class
