Option Strict Off
Option Explicit On

Partial Public Class Report
    Inherits Global.System.Data.DataSet
    
    Partial Public Class pfRpPOSRePrintReceiptDataTable
        Inherits Global.System.Data.TypedTableBase(Of pfRpPOSRePrintReceiptRow)
        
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
        
        Private columnControlAccount As Global.System.Data.DataColumn
        
        Private columnChange As Global.System.Data.DataColumn
        
        Private columnDocumentTime As Global.System.Data.DataColumn
        
        Private columnCard As Global.System.Data.DataColumn
        
        Private columnOther As Global.System.Data.DataColumn
        
        Private columnDepositDate As Global.System.Data.DataColumn
        
        Private columnReceiptNo As Global.System.Data.DataColumn
        
        Private columnIsHold As Global.System.Data.DataColumn
        
        Private columnDeposit As Global.System.Data.DataColumn
        
        Private columnCardNo As Global.System.Data.DataColumn
        
        Private columnBankCharges As Global.System.Data.DataColumn
        
        Private columnApprovalCode As Global.System.Data.DataColumn
        
        Private columnCardType As Global.System.Data.DataColumn
        
        Private columnCardAccount As Global.System.Data.DataColumn
        
        Private columnTableNo As Global.System.Data.DataColumn
        
        Private columnTax1 As Global.System.Data.DataColumn
        
        Private columnBankChargesType As Global.System.Data.DataColumn
        
        Private columnReceiptType As Global.System.Data.DataColumn
        
        Private columnCollectionDate As Global.System.Data.DataColumn
        
        Private columnPoint1 As Global.System.Data.DataColumn
        
        Private columnPoint2 As Global.System.Data.DataColumn
        
        Private columnPoint3 As Global.System.Data.DataColumn
        
        Private columnPointMethod As Global.System.Data.DataColumn
        
        Private columnPoints As Global.System.Data.DataColumn
        
        Private columnPointAmount As Global.System.Data.DataColumn
        
        Private columnAllowPoint As Global.System.Data.DataColumn
        
        Private columnCurrency As Global.System.Data.DataColumn
        
        Private columnExchangeRate As Global.System.Data.DataColumn
        
        Private columnUploadDate As Global.System.Data.DataColumn
        
        Private columnPointExcludeDiscount As Global.System.Data.DataColumn
        
        Private columnSupervisorLogin As Global.System.Data.DataColumn
        
        Private columnVoid As Global.System.Data.DataColumn
        
        Private columnIsVoidSync As Global.System.Data.DataColumn
        
        Private columnIsINV As Global.System.Data.DataColumn
        
        Private columnTermID As Global.System.Data.DataColumn
        
        Private columnJobNo As Global.System.Data.DataColumn
        
        Private columnDeleteLogin As Global.System.Data.DataColumn
        
        Private columnPoint4 As Global.System.Data.DataColumn
        
        Private columnVoidLogin As Global.System.Data.DataColumn
        
        Private columnDiscountLogin As Global.System.Data.DataColumn
        
        Private columnItemDiscount As Global.System.Data.DataColumn
        
        Private columnIsSyncBucc As Global.System.Data.DataColumn
        
        Private columnNetAmount As Global.System.Data.DataColumn
        
        Private columnPointCollect As Global.System.Data.DataColumn
        
        Private columnStatus As Global.System.Data.DataColumn
        
        Private columnPax As Global.System.Data.DataColumn
        
        Private columnDocumentNo1 As Global.System.Data.DataColumn
        
        Private columnItemNo As Global.System.Data.DataColumn
        
        Private columnStockID As Global.System.Data.DataColumn
        
        Private columnQty As Global.System.Data.DataColumn
        
        Private columnCost As Global.System.Data.DataColumn
        
        Private columnPrice As Global.System.Data.DataColumn
        
        Private columnDiscount1 As Global.System.Data.DataColumn
        
        Private columnNotes As Global.System.Data.DataColumn
        
        Private columnAccount As Global.System.Data.DataColumn
        
        Private columnDepartment As Global.System.Data.DataColumn
        
        Private columnCreateBy1 As Global.System.Data.DataColumn
        
        Private columnCreateDate1 As Global.System.Data.DataColumn
        
        Private columnEditBy1 As Global.System.Data.DataColumn
        
        Private columnEditDate1 As Global.System.Data.DataColumn
        
        Private columnBarCode As Global.System.Data.DataColumn
        
        Private columnUOM As Global.System.Data.DataColumn
        
        Private columnBaseUom As Global.System.Data.DataColumn
        
        Private columnOperator As Global.System.Data.DataColumn
        
        Private columnConversion_Rate As Global.System.Data.DataColumn
        
        Private columnUomQty As Global.System.Data.DataColumn
        
        Private columnStkPoint1 As Global.System.Data.DataColumn
        
        Private columnStkPoint2 As Global.System.Data.DataColumn
        
        Private columnStkPoint3 As Global.System.Data.DataColumn
        
        Private columnStkPointMethod As Global.System.Data.DataColumn
        
        Private columnIsWeight As Global.System.Data.DataColumn
        
        Private columnIsPwp As Global.System.Data.DataColumn
        
        Private columnMixID As Global.System.Data.DataColumn
        
        Private columnIsSent As Global.System.Data.DataColumn
        
        Private columnIsStkQty As Global.System.Data.DataColumn
        
        Private columnIsFreeOne As Global.System.Data.DataColumn
        
        Private columnFOC As Global.System.Data.DataColumn
        
        Private columnMinPriceLogin As Global.System.Data.DataColumn
        
        Private columnRecNo As Global.System.Data.DataColumn
        
        Private columnGWeight As Global.System.Data.DataColumn
        
        Private columnItemAmount As Global.System.Data.DataColumn
        
        Private columnItemTotal As Global.System.Data.DataColumn
        
        Private columnTradeIn As Global.System.Data.DataColumn
        
        Private columnNegativeQtyLogin As Global.System.Data.DataColumn
        
        Private columnDiscPercent As Global.System.Data.DataColumn
        
        Private columnDiscountLogin1 As Global.System.Data.DataColumn
        
        Private columnStkPoint4 As Global.System.Data.DataColumn
        
        Private columnStkPoints As Global.System.Data.DataColumn
        
        Private columnStkPointAmt As Global.System.Data.DataColumn
        
        Private columnSlipFormat As Global.System.Data.DataColumn
        
        Private columnIsWeightItem As Global.System.Data.DataColumn
        
        Private columnMinimumPrice As Global.System.Data.DataColumn
        
        Private columnPromoPrice As Global.System.Data.DataColumn
        
        Private columnStkDiscQty As Global.System.Data.DataColumn
        
        Private columnStkDiscount As Global.System.Data.DataColumn
        
        Private columnPwpPrice As Global.System.Data.DataColumn
        
        Private columnPwpAmount As Global.System.Data.DataColumn
        
        Private columnDiscountPromo As Global.System.Data.DataColumn
        
        Private columnDiscountQtyDisc As Global.System.Data.DataColumn
        
        Private columnDiscountMixMatch As Global.System.Data.DataColumn
        
        Private columnDiscountPWP As Global.System.Data.DataColumn
        
        Private columnMixNoOfItem As Global.System.Data.DataColumn
        
        Private columnMixDiscount As Global.System.Data.DataColumn
        
        Private columnDiscountUser As Global.System.Data.DataColumn
        
        Private columnFreeOneQty As Global.System.Data.DataColumn
        
        Private columnStkGroupPoints As Global.System.Data.DataColumn
        
        Private columnStkGroupPointAmount As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event pfRpPOSRePrintReceiptRowChanging As pfRpPOSRePrintReceiptRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event pfRpPOSRePrintReceiptRowChanged As pfRpPOSRePrintReceiptRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event pfRpPOSRePrintReceiptRowDeleting As pfRpPOSRePrintReceiptRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event pfRpPOSRePrintReceiptRowDeleted As pfRpPOSRePrintReceiptRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overloads Sub AddpfRpPOSRePrintReceiptRow(ByVal row As pfRpPOSRePrintReceiptRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overloads Function AddpfRpPOSRePrintReceiptRow( _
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
                    ByVal TotalQty As Double,  _
                    ByVal ControlAccount As String,  _
                    ByVal Change As Decimal,  _
                    ByVal DocumentTime As Date,  _
                    ByVal Card As Decimal,  _
                    ByVal Other As Decimal,  _
                    ByVal DepositDate As Date,  _
                    ByVal ReceiptNo As String,  _
                    ByVal IsHold As String,  _
                    ByVal Deposit As Decimal,  _
                    ByVal CardNo As String,  _
                    ByVal BankCharges As Decimal,  _
                    ByVal ApprovalCode As String,  _
                    ByVal CardType As String,  _
                    ByVal CardAccount As String,  _
                    ByVal TableNo As String,  _
                    ByVal Tax1 As Decimal,  _
                    ByVal BankChargesType As String,  _
                    ByVal ReceiptType As String,  _
                    ByVal CollectionDate As Date,  _
                    ByVal Point1 As Double,  _
                    ByVal Point2 As Double,  _
                    ByVal Point3 As Double,  _
                    ByVal PointMethod As String,  _
                    ByVal Points As Decimal,  _
                    ByVal PointAmount As Decimal,  _
                    ByVal AllowPoint As String,  _
                    ByVal Currency As String,  _
                    ByVal ExchangeRate As Decimal,  _
                    ByVal UploadDate As Date,  _
                    ByVal PointExcludeDiscount As String,  _
                    ByVal SupervisorLogin As String,  _
                    ByVal Void As String,  _
                    ByVal IsVoidSync As String,  _
                    ByVal IsINV As String,  _
                    ByVal TermID As String,  _
                    ByVal JobNo As String,  _
                    ByVal DeleteLogin As String,  _
                    ByVal Point4 As Decimal,  _
                    ByVal VoidLogin As String,  _
                    ByVal DiscountLogin As String,  _
                    ByVal ItemDiscount As Decimal,  _
                    ByVal IsSyncBucc As String,  _
                    ByVal NetAmount As Decimal,  _
                    ByVal PointCollect As Decimal,  _
                    ByVal Status As String,  _
                    ByVal Pax As Integer,  _
                    ByVal DocumentNo1 As String,  _
                    ByVal ItemNo As Integer,  _
                    ByVal StockID As String,  _
                    ByVal Qty As Decimal,  _
                    ByVal Cost As Decimal,  _
                    ByVal Price As Decimal,  _
                    ByVal Discount1 As Decimal,  _
                    ByVal Notes As String,  _
                    ByVal Account As String,  _
                    ByVal Department As String,  _
                    ByVal CreateBy1 As String,  _
                    ByVal CreateDate1 As Date,  _
                    ByVal EditBy1 As String,  _
                    ByVal EditDate1 As Date,  _
                    ByVal BarCode As String,  _
                    ByVal UOM As String,  _
                    ByVal BaseUom As String,  _
                    ByVal _Operator As String,  _
                    ByVal Conversion_Rate As Decimal,  _
                    ByVal UomQty As Decimal,  _
                    ByVal StkPoint1 As Decimal,  _
                    ByVal StkPoint2 As Decimal,  _
                    ByVal StkPoint3 As Decimal,  _
                    ByVal StkPointMethod As String,  _
                    ByVal IsWeight As String,  _
                    ByVal IsPwp As String,  _
                    ByVal MixID As String,  _
                    ByVal IsSent As String,  _
                    ByVal IsStkQty As String,  _
                    ByVal IsFreeOne As String,  _
                    ByVal FOC As String,  _
                    ByVal MinPriceLogin As String,  _
                    ByVal RecNo As Integer,  _
                    ByVal GWeight As Decimal,  _
                    ByVal ItemAmount As Decimal,  _
                    ByVal ItemTotal As Decimal,  _
                    ByVal TradeIn As String,  _
                    ByVal NegativeQtyLogin As String,  _
                    ByVal DiscPercent As Decimal,  _
                    ByVal DiscountLogin1 As String,  _
                    ByVal StkPoint4 As Decimal,  _
                    ByVal StkPoints As Decimal,  _
                    ByVal StkPointAmt As Decimal,  _
                    ByVal SlipFormat As String,  _
                    ByVal IsWeightItem As String,  _
                    ByVal MinimumPrice As Decimal,  _
                    ByVal PromoPrice As Decimal,  _
                    ByVal StkDiscQty As Decimal,  _
                    ByVal StkDiscount As Decimal,  _
                    ByVal PwpPrice As Decimal,  _
                    ByVal PwpAmount As Decimal,  _
                    ByVal DiscountPromo As Decimal,  _
                    ByVal DiscountQtyDisc As Decimal,  _
                    ByVal DiscountMixMatch As Decimal,  _
                    ByVal DiscountPWP As Decimal,  _
                    ByVal MixNoOfItem As Integer,  _
                    ByVal MixDiscount As Decimal,  _
                    ByVal DiscountUser As Decimal,  _
                    ByVal FreeOneQty As Integer,  _
                    ByVal StkGroupPoints As Decimal,  _
                    ByVal StkGroupPointAmount As Decimal) As pfRpPOSRePrintReceiptRow
            Dim rowpfRpPOSRePrintReceiptRow As pfRpPOSRePrintReceiptRow = CType(Me.NewRow,pfRpPOSRePrintReceiptRow)
            Dim columnValuesArray() As Object = New Object() {DocumentNo, CardID, DocumentDate, SalesPerson, Area, ShipVia, ShipAttention, ShipAddress1, ShipAddress2, ShipAddress3, ShipAddress4, ShipTel1, ShipTel2, Amount, Discount, Tax, Remark, CreateBy, CreateDate, EditBy, EditDate, Counter, IsSync, Terminal, Cash, Cashier, TotalQty, ControlAccount, Change, DocumentTime, Card, Other, DepositDate, ReceiptNo, IsHold, Deposit, CardNo, BankCharges, ApprovalCode, CardType, CardAccount, TableNo, Tax1, BankChargesType, ReceiptType, CollectionDate, Point1, Point2, Point3, PointMethod, Points, PointAmount, AllowPoint, Currency, ExchangeRate, UploadDate, PointExcludeDiscount, SupervisorLogin, Void, IsVoidSync, IsINV, TermID, JobNo, DeleteLogin, Point4, VoidLogin, DiscountLogin, ItemDiscount, IsSyncBucc, NetAmount, PointCollect, Status, Pax, DocumentNo1, ItemNo, StockID, Qty, Cost, Price, Discount1, Notes, Account, Department, CreateBy1, CreateDate1, EditBy1, EditDate1, BarCode, UOM, BaseUom, _Operator, Conversion_Rate, UomQty, StkPoint1, StkPoint2, StkPoint3, StkPointMethod, IsWeight, IsPwp, MixID, IsSent, IsStkQty, IsFreeOne, FOC, MinPriceLogin, RecNo, GWeight, ItemAmount, ItemTotal, TradeIn, NegativeQtyLogin, DiscPercent, DiscountLogin1, StkPoint4, StkPoints, StkPointAmt, SlipFormat, IsWeightItem, MinimumPrice, PromoPrice, StkDiscQty, StkDiscount, PwpPrice, PwpAmount, DiscountPromo, DiscountQtyDisc, DiscountMixMatch, DiscountPWP, MixNoOfItem, MixDiscount, DiscountUser, FreeOneQty, StkGroupPoints, StkGroupPointAmount}
            rowpfRpPOSRePrintReceiptRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowpfRpPOSRePrintReceiptRow)
            Return rowpfRpPOSRePrintReceiptRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Function FindByDocumentNoDocumentNo1ItemNo(ByVal DocumentNo As String, ByVal DocumentNo1 As String, ByVal ItemNo As Integer) As pfRpPOSRePrintReceiptRow
            Return CType(Me.Rows.Find(New Object() {DocumentNo, DocumentNo1, ItemNo}),pfRpPOSRePrintReceiptRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As pfRpPOSRePrintReceiptDataTable = CType(MyBase.Clone,pfRpPOSRePrintReceiptDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New pfRpPOSRePrintReceiptDataTable()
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
            Me.columnControlAccount = MyBase.Columns("ControlAccount")
            Me.columnChange = MyBase.Columns("Change")
            Me.columnDocumentTime = MyBase.Columns("DocumentTime")
            Me.columnCard = MyBase.Columns("Card")
            Me.columnOther = MyBase.Columns("Other")
            Me.columnDepositDate = MyBase.Columns("DepositDate")
            Me.columnReceiptNo = MyBase.Columns("ReceiptNo")
            Me.columnIsHold = MyBase.Columns("IsHold")
            Me.columnDeposit = MyBase.Columns("Deposit")
            Me.columnCardNo = MyBase.Columns("CardNo")
            Me.columnBankCharges = MyBase.Columns("BankCharges")
            Me.columnApprovalCode = MyBase.Columns("ApprovalCode")
            Me.columnCardType = MyBase.Columns("CardType")
            Me.columnCardAccount = MyBase.Columns("CardAccount")
            Me.columnTableNo = MyBase.Columns("TableNo")
            Me.columnTax1 = MyBase.Columns("Tax1")
            Me.columnBankChargesType = MyBase.Columns("BankChargesType")
            Me.columnReceiptType = MyBase.Columns("ReceiptType")
            Me.columnCollectionDate = MyBase.Columns("CollectionDate")
            Me.columnPoint1 = MyBase.Columns("Point1")
            Me.columnPoint2 = MyBase.Columns("Point2")
            Me.columnPoint3 = MyBase.Columns("Point3")
            Me.columnPointMethod = MyBase.Columns("PointMethod")
            Me.columnPoints = MyBase.Columns("Points")
            Me.columnPointAmount = MyBase.Columns("PointAmount")
            Me.columnAllowPoint = MyBase.Columns("AllowPoint")
            Me.columnCurrency = MyBase.Columns("Currency")
            Me.columnExchangeRate = MyBase.Columns("ExchangeRate")
            Me.columnUploadDate = MyBase.Columns("UploadDate")
            Me.columnPointExcludeDiscount = MyBase.Columns("PointExcludeDiscount")
            Me.columnSupervisorLogin = MyBase.Columns("SupervisorLogin")
            Me.columnVoid = MyBase.Columns("Void")
            Me.columnIsVoidSync = MyBase.Columns("IsVoidSync")
            Me.columnIsINV = MyBase.Columns("IsINV")
            Me.columnTermID = MyBase.Columns("TermID")
            Me.columnJobNo = MyBase.Columns("JobNo")
            Me.columnDeleteLogin = MyBase.Columns("DeleteLogin")
            Me.columnPoint4 = MyBase.Columns("Point4")
            Me.columnVoidLogin = MyBase.Columns("VoidLogin")
            Me.columnDiscountLogin = MyBase.Columns("DiscountLogin")
            Me.columnItemDiscount = MyBase.Columns("ItemDiscount")
            Me.columnIsSyncBucc = MyBase.Columns("IsSyncBucc")
            Me.columnNetAmount = MyBase.Columns("NetAmount")
            Me.columnPointCollect = MyBase.Columns("PointCollect")
            Me.columnStatus = MyBase.Columns("Status")
            Me.columnPax = MyBase.Columns("Pax")
            Me.columnDocumentNo1 = MyBase.Columns("DocumentNo1")
            Me.columnItemNo = MyBase.Columns("ItemNo")
            Me.columnStockID = MyBase.Columns("StockID")
            Me.columnQty = MyBase.Columns("Qty")
            Me.columnCost = MyBase.Columns("Cost")
            Me.columnPrice = MyBase.Columns("Price")
            Me.columnDiscount1 = MyBase.Columns("Discount1")
            Me.columnNotes = MyBase.Columns("Notes")
            Me.columnAccount = MyBase.Columns("Account")
            Me.columnDepartment = MyBase.Columns("Department")
            Me.columnCreateBy1 = MyBase.Columns("CreateBy1")
            Me.columnCreateDate1 = MyBase.Columns("CreateDate1")
            Me.columnEditBy1 = MyBase.Columns("EditBy1")
            Me.columnEditDate1 = MyBase.Columns("EditDate1")
            Me.columnBarCode = MyBase.Columns("BarCode")
            Me.columnUOM = MyBase.Columns("UOM")
            Me.columnBaseUom = MyBase.Columns("BaseUom")
            Me.columnOperator = MyBase.Columns("Operator")
            Me.columnConversion_Rate = MyBase.Columns("Conversion_Rate")
            Me.columnUomQty = MyBase.Columns("UomQty")
            Me.columnStkPoint1 = MyBase.Columns("StkPoint1")
            Me.columnStkPoint2 = MyBase.Columns("StkPoint2")
            Me.columnStkPoint3 = MyBase.Columns("StkPoint3")
            Me.columnStkPointMethod = MyBase.Columns("StkPointMethod")
            Me.columnIsWeight = MyBase.Columns("IsWeight")
            Me.columnIsPwp = MyBase.Columns("IsPwp")
            Me.columnMixID = MyBase.Columns("MixID")
            Me.columnIsSent = MyBase.Columns("IsSent")
            Me.columnIsStkQty = MyBase.Columns("IsStkQty")
            Me.columnIsFreeOne = MyBase.Columns("IsFreeOne")
            Me.columnFOC = MyBase.Columns("FOC")
            Me.columnMinPriceLogin = MyBase.Columns("MinPriceLogin")
            Me.columnRecNo = MyBase.Columns("RecNo")
            Me.columnGWeight = MyBase.Columns("GWeight")
            Me.columnItemAmount = MyBase.Columns("ItemAmount")
            Me.columnItemTotal = MyBase.Columns("ItemTotal")
            Me.columnTradeIn = MyBase.Columns("TradeIn")
            Me.columnNegativeQtyLogin = MyBase.Columns("NegativeQtyLogin")
            Me.columnDiscPercent = MyBase.Columns("DiscPercent")
            Me.columnDiscountLogin1 = MyBase.Columns("DiscountLogin1")
            Me.columnStkPoint4 = MyBase.Columns("StkPoint4")
            Me.columnStkPoints = MyBase.Columns("StkPoints")
            Me.columnStkPointAmt = MyBase.Columns("StkPointAmt")
            Me.columnSlipFormat = MyBase.Columns("SlipFormat")
            Me.columnIsWeightItem = MyBase.Columns("IsWeightItem")
            Me.columnMinimumPrice = MyBase.Columns("MinimumPrice")
            Me.columnPromoPrice = MyBase.Columns("PromoPrice")
            Me.columnStkDiscQty = MyBase.Columns("StkDiscQty")
            Me.columnStkDiscount = MyBase.Columns("StkDiscount")
            Me.columnPwpPrice = MyBase.Columns("PwpPrice")
            Me.columnPwpAmount = MyBase.Columns("PwpAmount")
            Me.columnDiscountPromo = MyBase.Columns("DiscountPromo")
            Me.columnDiscountQtyDisc = MyBase.Columns("DiscountQtyDisc")
            Me.columnDiscountMixMatch = MyBase.Columns("DiscountMixMatch")
            Me.columnDiscountPWP = MyBase.Columns("DiscountPWP")
            Me.columnMixNoOfItem = MyBase.Columns("MixNoOfItem")
            Me.columnMixDiscount = MyBase.Columns("MixDiscount")
            Me.columnDiscountUser = MyBase.Columns("DiscountUser")
            Me.columnFreeOneQty = MyBase.Columns("FreeOneQty")
            Me.columnStkGroupPoints = MyBase.Columns("StkGroupPoints")
            Me.columnStkGroupPointAmount = MyBase.Columns("StkGroupPointAmount")
        End Sub
        
    End Class
    
End Class
