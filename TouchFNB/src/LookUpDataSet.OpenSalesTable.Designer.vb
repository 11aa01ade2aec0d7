Partial Public Class LookUpDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class OpenSalesDataTable
        Inherits Global.System.Data.TypedTableBase(Of OpenSalesRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ElapseHourColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnElapseHour
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ElapseMinutesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnElapseMinutes
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TerminalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTerminal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CreateByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCreateBy
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CardIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCardID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RefundReceiptNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRefundReceiptNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BalanceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBalance
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DepositCollectionDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDepositCollectionDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DepositRemarkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDepositRemark
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property _depositColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columndeposit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IsDepositVoidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsDepositVoid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RemarkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRemark
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CustomerNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCustomerName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Tel1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTel1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IncardRemark1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIncardRemark1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IncardRemark2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIncardRemark2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DepositNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDepositNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IsQuotationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsQuotation
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DirectPaymentLinkStatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDirectPaymentLinkStatus
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CardColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCard
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CardNOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCardNO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As OpenSalesRow
            Get
                Return CType(Me.Rows(index),OpenSalesRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event OpenSalesRowChanging As OpenSalesRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event OpenSalesRowChanged As OpenSalesRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event OpenSalesRowDeleting As OpenSalesRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event OpenSalesRowDeleted As OpenSalesRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddOpenSalesRow(ByVal row As OpenSalesRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddOpenSalesRow( _
                    ByVal DocumentTime As Date,  _
                    ByVal TableNo As String,  _
                    ByVal SalesPerson As String,  _
                    ByVal NetAmount As Decimal,  _
                    ByVal Pax As Integer,  _
                    ByVal DocumentNo As String,  _
                    ByVal ElapseHour As Integer,  _
                    ByVal ElapseMinutes As Integer,  _
                    ByVal Terminal As String,  _
                    ByVal CreateBy As String,  _
                    ByVal CardID As String,  _
                    ByVal RefundReceiptNo As String,  _
                    ByVal Balance As Decimal,  _
                    ByVal DepositCollectionDate As Date,  _
                    ByVal DepositRemark As String,  _
                    ByVal _deposit As Decimal,  _
                    ByVal IsDepositVoid As String,  _
                    ByVal Remark As String,  _
                    ByVal Name As String,  _
                    ByVal CustomerName As String,  _
                    ByVal Tel1 As String,  _
                    ByVal IncardRemark1 As String,  _
                    ByVal IncardRemark2 As String,  _
                    ByVal DepositNo As String,  _
                    ByVal IsQuotation As String,  _
                    ByVal DirectPaymentLinkStatus As String,  _
                    ByVal Card As Decimal,  _
                    ByVal CardNO As String) As OpenSalesRow
            Dim rowOpenSalesRow As OpenSalesRow = CType(Me.NewRow,OpenSalesRow)
            Dim columnValuesArray() As Object = New Object() {DocumentTime, TableNo, SalesPerson, NetAmount, Pax, DocumentNo, ElapseHour, ElapseMinutes, Terminal, CreateBy, CardID, RefundReceiptNo, Balance, DepositCollectionDate, DepositRemark, _deposit, IsDepositVoid, Remark, Name, CustomerName, Tel1, IncardRemark1, IncardRemark2, DepositNo, IsQuotation, DirectPaymentLinkStatus, Card, CardNO}
            rowOpenSalesRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowOpenSalesRow)
            Return rowOpenSalesRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByDocumentNo(ByVal DocumentNo As String) As OpenSalesRow
            Return CType(Me.Rows.Find(New Object() {DocumentNo}),OpenSalesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As OpenSalesDataTable = CType(MyBase.Clone,OpenSalesDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New OpenSalesDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnDocumentTime = MyBase.Columns("DocumentTime")
            Me.columnTableNo = MyBase.Columns("TableNo")
            Me.columnSalesPerson = MyBase.Columns("SalesPerson")
            Me.columnNetAmount = MyBase.Columns("NetAmount")
            Me.columnPax = MyBase.Columns("Pax")
            Me.columnDocumentNo = MyBase.Columns("DocumentNo")
            Me.columnElapseHour = MyBase.Columns("ElapseHour")
            Me.columnElapseMinutes = MyBase.Columns("ElapseMinutes")
            Me.columnTerminal = MyBase.Columns("Terminal")
            Me.columnCreateBy = MyBase.Columns("CreateBy")
            Me.columnCardID = MyBase.Columns("CardID")
            Me.columnRefundReceiptNo = MyBase.Columns("RefundReceiptNo")
            Me.columnBalance = MyBase.Columns("Balance")
            Me.columnDepositCollectionDate = MyBase.Columns("DepositCollectionDate")
            Me.columnDepositRemark = MyBase.Columns("DepositRemark")
            Me._columndeposit = MyBase.Columns("deposit")
            Me.columnIsDepositVoid = MyBase.Columns("IsDepositVoid")
            Me.columnRemark = MyBase.Columns("Remark")
            Me.columnName = MyBase.Columns("Name")
            Me.columnCustomerName = MyBase.Columns("CustomerName")
            Me.columnTel1 = MyBase.Columns("Tel1")
            Me.columnIncardRemark1 = MyBase.Columns("IncardRemark1")
            Me.columnIncardRemark2 = MyBase.Columns("IncardRemark2")
            Me.columnDepositNo = MyBase.Columns("DepositNo")
            Me.columnIsQuotation = MyBase.Columns("IsQuotation")
            Me.columnDirectPaymentLinkStatus = MyBase.Columns("DirectPaymentLinkStatus")
            Me.columnCard = MyBase.Columns("Card")
            Me.columnCardNO = MyBase.Columns("CardNO")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnDocumentTime = New Global.System.Data.DataColumn("DocumentTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentTime)
            Me.columnTableNo = New Global.System.Data.DataColumn("TableNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTableNo)
            Me.columnSalesPerson = New Global.System.Data.DataColumn("SalesPerson", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSalesPerson)
            Me.columnNetAmount = New Global.System.Data.DataColumn("NetAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNetAmount)
            Me.columnPax = New Global.System.Data.DataColumn("Pax", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPax)
            Me.columnDocumentNo = New Global.System.Data.DataColumn("DocumentNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentNo)
            Me.columnElapseHour = New Global.System.Data.DataColumn("ElapseHour", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnElapseHour)
            Me.columnElapseMinutes = New Global.System.Data.DataColumn("ElapseMinutes", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnElapseMinutes)
            Me.columnTerminal = New Global.System.Data.DataColumn("Terminal", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTerminal)
            Me.columnCreateBy = New Global.System.Data.DataColumn("CreateBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCreateBy)
            Me.columnCardID = New Global.System.Data.DataColumn("CardID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCardID)
            Me.columnRefundReceiptNo = New Global.System.Data.DataColumn("RefundReceiptNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRefundReceiptNo)
            Me.columnBalance = New Global.System.Data.DataColumn("Balance", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBalance)
            Me.columnDepositCollectionDate = New Global.System.Data.DataColumn("DepositCollectionDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDepositCollectionDate)
            Me.columnDepositRemark = New Global.System.Data.DataColumn("DepositRemark", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDepositRemark)
            Me._columndeposit = New Global.System.Data.DataColumn("deposit", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me._columndeposit.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "_deposit")
            Me._columndeposit.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "_depositColumn")
            Me._columndeposit.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columndeposit")
            Me._columndeposit.ExtendedProperties.Add("Generator_UserColumnName", "deposit")
            MyBase.Columns.Add(Me._columndeposit)
            Me.columnIsDepositVoid = New Global.System.Data.DataColumn("IsDepositVoid", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsDepositVoid)
            Me.columnRemark = New Global.System.Data.DataColumn("Remark", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRemark)
            Me.columnName = New Global.System.Data.DataColumn("Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnName)
            Me.columnCustomerName = New Global.System.Data.DataColumn("CustomerName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustomerName)
            Me.columnTel1 = New Global.System.Data.DataColumn("Tel1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTel1)
            Me.columnIncardRemark1 = New Global.System.Data.DataColumn("IncardRemark1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIncardRemark1)
            Me.columnIncardRemark2 = New Global.System.Data.DataColumn("IncardRemark2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIncardRemark2)
            Me.columnDepositNo = New Global.System.Data.DataColumn("DepositNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDepositNo)
            Me.columnIsQuotation = New Global.System.Data.DataColumn("IsQuotation", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsQuotation)
            Me.columnDirectPaymentLinkStatus = New Global.System.Data.DataColumn("DirectPaymentLinkStatus", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDirectPaymentLinkStatus)
            Me.columnCard = New Global.System.Data.DataColumn("Card", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCard)
            Me.columnCardNO = New Global.System.Data.DataColumn("CardNO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCardNO)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnDocumentNo}, true))
            Me.columnTableNo.MaxLength = 20
            Me.columnSalesPerson.MaxLength = 20
            Me.columnDocumentNo.AllowDBNull = false
            Me.columnDocumentNo.Unique = true
            Me.columnDocumentNo.MaxLength = 20
            Me.columnElapseHour.ReadOnly = true
            Me.columnElapseMinutes.ReadOnly = true
            Me.columnTerminal.AllowDBNull = false
            Me.columnTerminal.MaxLength = 10
            Me.columnCreateBy.AllowDBNull = false
            Me.columnCreateBy.MaxLength = 10
            Me.columnCardID.AllowDBNull = false
            Me.columnCardID.MaxLength = 20
            Me.columnRefundReceiptNo.MaxLength = 20
            Me.columnBalance.ReadOnly = true
            Me.columnDepositRemark.MaxLength = 2147483647
            Me.columnIsDepositVoid.MaxLength = 1
            Me.columnRemark.MaxLength = 100
            Me.columnName.MaxLength = 100
            Me.columnCustomerName.MaxLength = 100
            Me.columnTel1.MaxLength = 100
            Me.columnIncardRemark1.MaxLength = 100
            Me.columnIncardRemark2.MaxLength = 100
            Me.columnDepositNo.MaxLength = 20
            Me.columnIsQuotation.MaxLength = 1
            Me.columnDirectPaymentLinkStatus.DefaultValue = CType("",String)
            Me.columnCardNO.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewOpenSalesRow() As OpenSalesRow
            Return CType(Me.NewRow,OpenSalesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New OpenSalesRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(OpenSalesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent OpenSalesRowChanged(Me, New OpenSalesRowChangeEvent(CType(e.Row,OpenSalesRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent OpenSalesRowChanging(Me, New OpenSalesRowChangeEvent(CType(e.Row,OpenSalesRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent OpenSalesRowDeleted(Me, New OpenSalesRowChangeEvent(CType(e.Row,OpenSalesRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent OpenSalesRowDeleting(Me, New OpenSalesRowChangeEvent(CType(e.Row,OpenSalesRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveOpenSalesRow(ByVal row As OpenSalesRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
