Partial Public Class FNBDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcCSDStaffMealDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcCSDStaffMealRow)
        
        Private columnDocumentNo As Global.System.Data.DataColumn
        
        Private columnItemNo As Global.System.Data.DataColumn
        
        Private columnStockID As Global.System.Data.DataColumn
        
        Private columnCost As Global.System.Data.DataColumn
        
        Private columnPrice As Global.System.Data.DataColumn
        
        Private columnDiscount As Global.System.Data.DataColumn
        
        Private columnNotes As Global.System.Data.DataColumn
        
        Private columnCreateBy As Global.System.Data.DataColumn
        
        Private columnCreateDate As Global.System.Data.DataColumn
        
        Private columnEditBy As Global.System.Data.DataColumn
        
        Private columnEditDate As Global.System.Data.DataColumn
        
        Private columnBarCode As Global.System.Data.DataColumn
        
        Private columnUOM As Global.System.Data.DataColumn
        
        Private columnUomQty As Global.System.Data.DataColumn
        
        Private columnStkPointMethod As Global.System.Data.DataColumn
        
        Private columnIsWeight As Global.System.Data.DataColumn
        
        Private columnIsPwp As Global.System.Data.DataColumn
        
        Private columnMixID As Global.System.Data.DataColumn
        
        Private columnIsSent As Global.System.Data.DataColumn
        
        Private columnIsStkQty As Global.System.Data.DataColumn
        
        Private columnIsFreeOne As Global.System.Data.DataColumn
        
        Private columnFOC As Global.System.Data.DataColumn
        
        Private columnMinPriceLogin As Global.System.Data.DataColumn
        
        Private columnItemAmount As Global.System.Data.DataColumn
        
        Private columnItemTotal As Global.System.Data.DataColumn
        
        Private columnNegativeQtyLogin As Global.System.Data.DataColumn
        
        Private columnDiscPercent As Global.System.Data.DataColumn
        
        Private columnDiscountLogin As Global.System.Data.DataColumn
        
        Private columnStkPoint4 As Global.System.Data.DataColumn
        
        Private columnStkPoints As Global.System.Data.DataColumn
        
        Private columnStkPointAmt As Global.System.Data.DataColumn
        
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
        
        Private columnTaxPerc As Global.System.Data.DataColumn
        
        Private columnAcDiscountCode As Global.System.Data.DataColumn
        
        Private columnReason As Global.System.Data.DataColumn
        
        Private columnIsPrint As Global.System.Data.DataColumn
        
        Private columnType As Global.System.Data.DataColumn
        
        Private columnOrderTerminal As Global.System.Data.DataColumn
        
        Private columnRecNo As Global.System.Data.DataColumn
        
        Private columnPositionNo As Global.System.Data.DataColumn
        
        Private columnfGSTAmt As Global.System.Data.DataColumn
        
        Private columnDiscQtyIsValue As Global.System.Data.DataColumn
        
        Private columnPrinter As Global.System.Data.DataColumn
        
        Private columnTableNo As Global.System.Data.DataColumn
        
        Private columnIsCookDone As Global.System.Data.DataColumn
        
        Private columnRefHoldSales As Global.System.Data.DataColumn
        
        Private columnRefundQty As Global.System.Data.DataColumn
        
        Private columnSmCode As Global.System.Data.DataColumn
        
        Private columnModifierGroup As Global.System.Data.DataColumn
        
        Private columnIsDiscPrice As Global.System.Data.DataColumn
        
        Private columnItemDiscValue As Global.System.Data.DataColumn
        
        Private columnCardGroupDiscount As Global.System.Data.DataColumn
        
        Private columnFreeDiffItemQty As Global.System.Data.DataColumn
        
        Private columnIsStkGiveFreeDiffItem As Global.System.Data.DataColumn
        
        Private columnIsFreeDiffItem As Global.System.Data.DataColumn
        
        Private columnIsRangeDisc As Global.System.Data.DataColumn
        
        Private columnRangeDiscAmt As Global.System.Data.DataColumn
        
        Private columnIsRangeDiscPercent As Global.System.Data.DataColumn
        
        Private columnRangeDiscValue As Global.System.Data.DataColumn
        
        Private columnRangeDiscNo As Global.System.Data.DataColumn
        
        Private columnsIsGSTCom As Global.System.Data.DataColumn
        
        Private columnGSTComAmt As Global.System.Data.DataColumn
        
        Private columnNotAllowDiscount As Global.System.Data.DataColumn
        
        Private columnVoidReason As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property IsStkGiveFreeDiffItemColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsStkGiveFreeDiffItem
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property IsFreeDiffItemColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsFreeDiffItem
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property IsRangeDiscColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsRangeDisc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property RangeDiscAmtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRangeDiscAmt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property IsRangeDiscPercentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsRangeDiscPercent
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property RangeDiscValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRangeDiscValue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property RangeDiscNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRangeDiscNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property sIsGSTComColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsIsGSTCom
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property GSTComAmtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGSTComAmt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property NotAllowDiscountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNotAllowDiscount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property VoidReasonColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVoidReason
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Browsable(False)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As AcCSDStaffMealRow
            Get
                Return CType(Me.Rows(index),AcCSDStaffMealRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event AcCSDStaffMealRowChanging As AcCSDStaffMealRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event AcCSDStaffMealRowChanged As AcCSDStaffMealRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event AcCSDStaffMealRowDeleting As AcCSDStaffMealRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event AcCSDStaffMealRowDeleted As AcCSDStaffMealRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overloads Sub AddAcCSDStaffMealRow(ByVal row As AcCSDStaffMealRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overloads Function AddAcCSDStaffMealRow( _
                    ByVal DocumentNo As String,  _
                    ByVal ItemNo As Integer,  _
                    ByVal StockID As String,  _
                    ByVal Cost As Decimal,  _
                    ByVal Price As Decimal,  _
                    ByVal Discount As Decimal,  _
                    ByVal Notes As String,  _
                    ByVal CreateBy As String,  _
                    ByVal CreateDate As Date,  _
                    ByVal EditBy As String,  _
                    ByVal EditDate As Date,  _
                    ByVal BarCode As String,  _
                    ByVal UOM As String,  _
                    ByVal UomQty As Decimal,  _
                    ByVal StkPointMethod As String,  _
                    ByVal IsWeight As String,  _
                    ByVal IsPwp As String,  _
                    ByVal MixID As String,  _
                    ByVal IsSent As String,  _
                    ByVal IsStkQty As String,  _
                    ByVal IsFreeOne As String,  _
                    ByVal FOC As String,  _
                    ByVal MinPriceLogin As String,  _
                    ByVal ItemAmount As Decimal,  _
                    ByVal ItemTotal As Decimal,  _
                    ByVal NegativeQtyLogin As String,  _
                    ByVal DiscPercent As Decimal,  _
                    ByVal DiscountLogin As String,  _
                    ByVal StkPoint4 As Decimal,  _
                    ByVal StkPoints As Decimal,  _
                    ByVal StkPointAmt As Decimal,  _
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
                    ByVal StkGroupPointAmount As Decimal,  _
                    ByVal TaxPerc As Decimal,  _
                    ByVal AcDiscountCode As String,  _
                    ByVal Reason As String,  _
                    ByVal IsPrint As String,  _
                    ByVal Type As String,  _
                    ByVal OrderTerminal As String,  _
                    ByVal RecNo As String,  _
                    ByVal PositionNo As Integer,  _
                    ByVal fGSTAmt As Decimal,  _
                    ByVal DiscQtyIsValue As String,  _
                    ByVal Printer As Integer,  _
                    ByVal TableNo As String,  _
                    ByVal IsCookDone As String,  _
                    ByVal RefHoldSales As String,  _
                    ByVal RefundQty As Decimal,  _
                    ByVal SmCode As String,  _
                    ByVal ModifierGroup As String,  _
                    ByVal IsDiscPrice As String,  _
                    ByVal ItemDiscValue As Decimal,  _
                    ByVal CardGroupDiscount As Decimal,  _
                    ByVal FreeDiffItemQty As Decimal,  _
                    ByVal IsStkGiveFreeDiffItem As String,  _
                    ByVal IsFreeDiffItem As String,  _
                    ByVal IsRangeDisc As String,  _
                    ByVal RangeDiscAmt As Decimal,  _
                    ByVal IsRangeDiscPercent As String,  _
                    ByVal RangeDiscValue As Decimal,  _
                    ByVal RangeDiscNo As String,  _
                    ByVal sIsGSTCom As String,  _
                    ByVal GSTComAmt As Decimal,  _
                    ByVal NotAllowDiscount As String,  _
                    ByVal VoidReason As String) As AcCSDStaffMealRow
            Dim rowAcCSDStaffMealRow As AcCSDStaffMealRow = CType(Me.NewRow,AcCSDStaffMealRow)
            Dim columnValuesArray() As Object = New Object() {DocumentNo, ItemNo, StockID, Cost, Price, Discount, Notes, CreateBy, CreateDate, EditBy, EditDate, BarCode, UOM, UomQty, StkPointMethod, IsWeight, IsPwp, MixID, IsSent, IsStkQty, IsFreeOne, FOC, MinPriceLogin, ItemAmount, ItemTotal, NegativeQtyLogin, DiscPercent, DiscountLogin, StkPoint4, StkPoints, StkPointAmt, IsWeightItem, MinimumPrice, PromoPrice, StkDiscQty, StkDiscount, PwpPrice, PwpAmount, DiscountPromo, DiscountQtyDisc, DiscountMixMatch, DiscountPWP, MixNoOfItem, MixDiscount, DiscountUser, FreeOneQty, StkGroupPoints, StkGroupPointAmount, TaxPerc, AcDiscountCode, Reason, IsPrint, Type, OrderTerminal, RecNo, PositionNo, fGSTAmt, DiscQtyIsValue, Printer, TableNo, IsCookDone, RefHoldSales, RefundQty, SmCode, ModifierGroup, IsDiscPrice, ItemDiscValue, CardGroupDiscount, FreeDiffItemQty, IsStkGiveFreeDiffItem, IsFreeDiffItem, IsRangeDisc, RangeDiscAmt, IsRangeDiscPercent, RangeDiscValue, RangeDiscNo, sIsGSTCom, GSTComAmt, NotAllowDiscount, VoidReason}
            rowAcCSDStaffMealRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAcCSDStaffMealRow)
            Return rowAcCSDStaffMealRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Function FindByDocumentNoItemNo(ByVal DocumentNo As String, ByVal ItemNo As Integer) As AcCSDStaffMealRow
            Return CType(Me.Rows.Find(New Object() {DocumentNo, ItemNo}),AcCSDStaffMealRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AcCSDStaffMealDataTable = CType(MyBase.Clone,AcCSDStaffMealDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AcCSDStaffMealDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnDocumentNo = MyBase.Columns("DocumentNo")
            Me.columnItemNo = MyBase.Columns("ItemNo")
            Me.columnStockID = MyBase.Columns("StockID")
            Me.columnCost = MyBase.Columns("Cost")
            Me.columnPrice = MyBase.Columns("Price")
            Me.columnDiscount = MyBase.Columns("Discount")
            Me.columnNotes = MyBase.Columns("Notes")
            Me.columnCreateBy = MyBase.Columns("CreateBy")
            Me.columnCreateDate = MyBase.Columns("CreateDate")
            Me.columnEditBy = MyBase.Columns("EditBy")
            Me.columnEditDate = MyBase.Columns("EditDate")
            Me.columnBarCode = MyBase.Columns("BarCode")
            Me.columnUOM = MyBase.Columns("UOM")
            Me.columnUomQty = MyBase.Columns("UomQty")
            Me.columnStkPointMethod = MyBase.Columns("StkPointMethod")
            Me.columnIsWeight = MyBase.Columns("IsWeight")
            Me.columnIsPwp = MyBase.Columns("IsPwp")
            Me.columnMixID = MyBase.Columns("MixID")
            Me.columnIsSent = MyBase.Columns("IsSent")
            Me.columnIsStkQty = MyBase.Columns("IsStkQty")
            Me.columnIsFreeOne = MyBase.Columns("IsFreeOne")
            Me.columnFOC = MyBase.Columns("FOC")
            Me.columnMinPriceLogin = MyBase.Columns("MinPriceLogin")
            Me.columnItemAmount = MyBase.Columns("ItemAmount")
            Me.columnItemTotal = MyBase.Columns("ItemTotal")
            Me.columnNegativeQtyLogin = MyBase.Columns("NegativeQtyLogin")
            Me.columnDiscPercent = MyBase.Columns("DiscPercent")
            Me.columnDiscountLogin = MyBase.Columns("DiscountLogin")
            Me.columnStkPoint4 = MyBase.Columns("StkPoint4")
            Me.columnStkPoints = MyBase.Columns("StkPoints")
            Me.columnStkPointAmt = MyBase.Columns("StkPointAmt")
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
            Me.columnTaxPerc = MyBase.Columns("TaxPerc")
            Me.columnAcDiscountCode = MyBase.Columns("AcDiscountCode")
            Me.columnReason = MyBase.Columns("Reason")
            Me.columnIsPrint = MyBase.Columns("IsPrint")
            Me.columnType = MyBase.Columns("Type")
            Me.columnOrderTerminal = MyBase.Columns("OrderTerminal")
            Me.columnRecNo = MyBase.Columns("RecNo")
            Me.columnPositionNo = MyBase.Columns("PositionNo")
            Me.columnfGSTAmt = MyBase.Columns("fGSTAmt")
            Me.columnDiscQtyIsValue = MyBase.Columns("DiscQtyIsValue")
            Me.columnPrinter = MyBase.Columns("Printer")
            Me.columnTableNo = MyBase.Columns("TableNo")
            Me.columnIsCookDone = MyBase.Columns("IsCookDone")
            Me.columnRefHoldSales = MyBase.Columns("RefHoldSales")
            Me.columnRefundQty = MyBase.Columns("RefundQty")
            Me.columnSmCode = MyBase.Columns("SmCode")
            Me.columnModifierGroup = MyBase.Columns("ModifierGroup")
            Me.columnIsDiscPrice = MyBase.Columns("IsDiscPrice")
            Me.columnItemDiscValue = MyBase.Columns("ItemDiscValue")
            Me.columnCardGroupDiscount = MyBase.Columns("CardGroupDiscount")
            Me.columnFreeDiffItemQty = MyBase.Columns("FreeDiffItemQty")
            Me.columnIsStkGiveFreeDiffItem = MyBase.Columns("IsStkGiveFreeDiffItem")
            Me.columnIsFreeDiffItem = MyBase.Columns("IsFreeDiffItem")
            Me.columnIsRangeDisc = MyBase.Columns("IsRangeDisc")
            Me.columnRangeDiscAmt = MyBase.Columns("RangeDiscAmt")
            Me.columnIsRangeDiscPercent = MyBase.Columns("IsRangeDiscPercent")
            Me.columnRangeDiscValue = MyBase.Columns("RangeDiscValue")
            Me.columnRangeDiscNo = MyBase.Columns("RangeDiscNo")
            Me.columnsIsGSTCom = MyBase.Columns("sIsGSTCom")
            Me.columnGSTComAmt = MyBase.Columns("GSTComAmt")
            Me.columnNotAllowDiscount = MyBase.Columns("NotAllowDiscount")
            Me.columnVoidReason = MyBase.Columns("VoidReason")
        End Sub
        
    End Class
    
End Class
