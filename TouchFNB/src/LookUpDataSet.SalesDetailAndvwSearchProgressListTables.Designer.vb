Option Strict Off
Option Explicit On

Partial Public Class LookUpDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SalesDetailDataTable
        Inherits Global.System.Data.TypedTableBase(Of SalesDetailRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnDocumentNo = MyBase.Columns("DocumentNo")
            Me.columnItemNo = MyBase.Columns("ItemNo")
            Me.columnStockID = MyBase.Columns("StockID")
            Me.columnBarCode = MyBase.Columns("BarCode")
            Me.columnCost = MyBase.Columns("Cost")
            Me.columnPrice = MyBase.Columns("Price")
            Me.columnDiscount = MyBase.Columns("Discount")
            Me.columnUomQty = MyBase.Columns("UomQty")
            Me.columnNotes = MyBase.Columns("Notes")
            Me.columnCreateBy = MyBase.Columns("CreateBy")
            Me.columnCreateDate = MyBase.Columns("CreateDate")
            Me.columnEditBy = MyBase.Columns("EditBy")
            Me.columnEditDate = MyBase.Columns("EditDate")
            Me.columnUOM = MyBase.Columns("UOM")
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
            Me.columnStkDiscQty = MyBase.Columns("StkDiscQty")
            Me.columnStkDiscount = MyBase.Columns("StkDiscount")
            Me.columnDiscountPromo = MyBase.Columns("DiscountPromo")
            Me.columnDiscountQtyDisc = MyBase.Columns("DiscountQtyDisc")
            Me.columnDiscountMixMatch = MyBase.Columns("DiscountMixMatch")
            Me.columnDiscountPWP = MyBase.Columns("DiscountPWP")
            Me.columnMixNoOfItem = MyBase.Columns("MixNoOfItem")
            Me.columnMixDiscount = MyBase.Columns("MixDiscount")
            Me.columnDiscountUser = MyBase.Columns("DiscountUser")
            Me.columnFreeOneQty = MyBase.Columns("FreeOneQty")
            Me.columnPwpPrice = MyBase.Columns("PwpPrice")
            Me.columnPwpAmount = MyBase.Columns("PwpAmount")
            Me.columnStkGroupPoints = MyBase.Columns("StkGroupPoints")
            Me.columnStkGroupPointAmount = MyBase.Columns("StkGroupPointAmount")
            Me.columnMinimumPrice = MyBase.Columns("MinimumPrice")
            Me.columnPromoPrice = MyBase.Columns("PromoPrice")
            Me.columnIsPrint = MyBase.Columns("IsPrint")
            Me.columnType = MyBase.Columns("Type")
            Me.columnOrderTerminal = MyBase.Columns("OrderTerminal")
            Me.columnRecNo = MyBase.Columns("RecNo")
            Me.columnPositionNo = MyBase.Columns("PositionNo")
            Me.columnfGSTAmt = MyBase.Columns("fGSTAmt")
            Me.columnTaxPerc = MyBase.Columns("TaxPerc")
            Me.columnMasterTableNo = MyBase.Columns("MasterTableNo")
            Me.columnChoose = MyBase.Columns("Choose")
            Me.columnTableNo = MyBase.Columns("TableNo")
            Me.columnMaxItemNo = MyBase.Columns("MaxItemNo")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnDocumentNo = New Global.System.Data.DataColumn("DocumentNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentNo)
            Me.columnItemNo = New Global.System.Data.DataColumn("ItemNo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemNo)
            Me.columnStockID = New Global.System.Data.DataColumn("StockID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockID)
            Me.columnBarCode = New Global.System.Data.DataColumn("BarCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBarCode)
            Me.columnCost = New Global.System.Data.DataColumn("Cost", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCost)
            Me.columnPrice = New Global.System.Data.DataColumn("Price", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrice)
            Me.columnDiscount = New Global.System.Data.DataColumn("Discount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiscount)
            Me.columnUomQty = New Global.System.Data.DataColumn("UomQty", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUomQty)
            Me.columnNotes = New Global.System.Data.DataColumn("Notes", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNotes)
            Me.columnCreateBy = New Global.System.Data.DataColumn("CreateBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCreateBy)
            Me.columnCreateDate = New Global.System.Data.DataColumn("CreateDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCreateDate)
            Me.columnEditBy = New Global.System.Data.DataColumn("EditBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEditBy)
            Me.columnEditDate = New Global.System.Data.DataColumn("EditDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEditDate)
            Me.columnUOM = New Global.System.Data.DataColumn("UOM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUOM)
            Me.columnStkPointMethod = New Global.System.Data.DataColumn("StkPointMethod", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStkPointMethod)
            Me.columnIsWeight = New Global.System.Data.DataColumn("IsWeight", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsWeight)
            Me.columnIsPwp = New Global.System.Data.DataColumn("IsPwp", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsPwp)
            Me.columnMixID = New Global.System.Data.DataColumn("MixID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMixID)
            Me.columnIsSent = New Global.System.Data.DataColumn("IsSent", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsSent)
            Me.columnIsStkQty = New Global.System.Data.DataColumn("IsStkQty", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsStkQty)
            Me.columnIsFreeOne = New Global.System.Data.DataColumn("IsFreeOne", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsFreeOne)
            Me.columnFOC = New Global.System.Data.DataColumn("FOC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFOC)
            Me.columnMinPriceLogin = New Global.System.Data.DataColumn("MinPriceLogin", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMinPriceLogin)
            Me.columnItemAmount = New Global.System.Data.DataColumn("ItemAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemAmount)
            Me.columnItemTotal = New Global.System.Data.DataColumn("ItemTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemTotal)
            Me.columnNegativeQtyLogin = New Global.System.Data.DataColumn("NegativeQtyLogin", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNegativeQtyLogin)
            Me.columnDiscPercent = New Global.System.Data.DataColumn("DiscPercent", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiscPercent)
            Me.columnDiscountLogin = New Global.System.Data.DataColumn("DiscountLogin", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiscountLogin)
            Me.columnStkPoint4 = New Global.System.Data.DataColumn("StkPoint4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStkPoint4)
            Me.columnStkPoints = New Global.System.Data.DataColumn("StkPoints", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStkPoints)
            Me.columnStkPointAmt = New Global.System.Data.DataColumn("StkPointAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStkPointAmt)
            Me.columnIsWeightItem = New Global.System.Data.DataColumn("IsWeightItem", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsWeightItem)
            Me.columnStkDiscQty = New Global.System.Data.DataColumn("StkDiscQty", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStkDiscQty)
            Me.columnStkDiscount = New Global.System.Data.DataColumn("StkDiscount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStkDiscount)
            Me.columnDiscountPromo = New Global.System.Data.DataColumn("DiscountPromo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiscountPromo)
            Me.columnDiscountQtyDisc = New Global.System.Data.DataColumn("DiscountQtyDisc", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiscountQtyDisc)
            Me.columnDiscountMixMatch = New Global.System.Data.DataColumn("DiscountMixMatch", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiscountMixMatch)
            Me.columnDiscountPWP = New Global.System.Data.DataColumn("DiscountPWP", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiscountPWP)
            Me.columnMixNoOfItem = New Global.System.Data.DataColumn("MixNoOfItem", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMixNoOfItem)
            Me.columnMixDiscount = New Global.System.Data.DataColumn("MixDiscount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMixDiscount)
            Me.columnDiscountUser = New Global.System.Data.DataColumn("DiscountUser", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiscountUser)
            Me.columnFreeOneQty = New Global.System.Data.DataColumn("FreeOneQty", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFreeOneQty)
            Me.columnPwpPrice = New Global.System.Data.DataColumn("PwpPrice", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPwpPrice)
            Me.columnPwpAmount = New Global.System.Data.DataColumn("PwpAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPwpAmount)
            Me.columnStkGroupPoints = New Global.System.Data.DataColumn("StkGroupPoints", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStkGroupPoints)
            Me.columnStkGroupPointAmount = New Global.System.Data.DataColumn("StkGroupPointAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStkGroupPointAmount)
            Me.columnMinimumPrice = New Global.System.Data.DataColumn("MinimumPrice", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMinimumPrice)
            Me.columnPromoPrice = New Global.System.Data.DataColumn("PromoPrice", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPromoPrice)
            Me.columnIsPrint = New Global.System.Data.DataColumn("IsPrint", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsPrint)
            Me.columnType = New Global.System.Data.DataColumn("Type", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnType)
            Me.columnOrderTerminal = New Global.System.Data.DataColumn("OrderTerminal", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOrderTerminal)
            Me.columnRecNo = New Global.System.Data.DataColumn("RecNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRecNo)
            Me.columnPositionNo = New Global.System.Data.DataColumn("PositionNo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPositionNo)
            Me.columnfGSTAmt = New Global.System.Data.DataColumn("fGSTAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfGSTAmt)
            Me.columnTaxPerc = New Global.System.Data.DataColumn("TaxPerc", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaxPerc)
            Me.columnMasterTableNo = New Global.System.Data.DataColumn("MasterTableNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMasterTableNo)
            Me.columnChoose = New Global.System.Data.DataColumn("Choose", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChoose)
            Me.columnTableNo = New Global.System.Data.DataColumn("TableNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTableNo)
            Me.columnMaxItemNo = New Global.System.Data.DataColumn("MaxItemNo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaxItemNo)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnDocumentNo, Me.columnItemNo}, true))
            Me.columnDocumentNo.AllowDBNull = false
            Me.columnDocumentNo.MaxLength = 20
            Me.columnItemNo.AllowDBNull = false
            Me.columnStockID.MaxLength = 20
            Me.columnBarCode.MaxLength = 20
            Me.columnNotes.MaxLength = 2147483647
            Me.columnCreateBy.AllowDBNull = false
            Me.columnCreateBy.MaxLength = 10
            Me.columnCreateDate.AllowDBNull = false
            Me.columnEditBy.AllowDBNull = false
            Me.columnEditBy.MaxLength = 10
            Me.columnEditDate.AllowDBNull = false
            Me.columnUOM.MaxLength = 5
            Me.columnStkPointMethod.MaxLength = 1
            Me.columnIsWeight.MaxLength = 1
            Me.columnIsPwp.MaxLength = 1
            Me.columnMixID.MaxLength = 20
            Me.columnIsSent.MaxLength = 1
            Me.columnIsStkQty.MaxLength = 1
            Me.columnIsFreeOne.MaxLength = 1
            Me.columnFOC.MaxLength = 1
            Me.columnMinPriceLogin.MaxLength = 10
            Me.columnNegativeQtyLogin.MaxLength = 10
            Me.columnDiscountLogin.MaxLength = 10
            Me.columnIsWeightItem.MaxLength = 1
            Me.columnIsPrint.MaxLength = 1
            Me.columnType.MaxLength = 50
            Me.columnOrderTerminal.MaxLength = 10
            Me.columnRecNo.MaxLength = 5
            Me.columnMasterTableNo.MaxLength = 20
            Me.columnChoose.MaxLength = 1
            Me.columnTableNo.MaxLength = 20
            Me.columnMaxItemNo.ReadOnly = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewSalesDetailRow() As SalesDetailRow
            Return CType(Me.NewRow,SalesDetailRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New SalesDetailRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(SalesDetailRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent SalesDetailRowChanged(Me, New SalesDetailRowChangeEvent(CType(e.Row,SalesDetailRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent SalesDetailRowChanging(Me, New SalesDetailRowChangeEvent(CType(e.Row,SalesDetailRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent SalesDetailRowDeleted(Me, New SalesDetailRowChangeEvent(CType(e.Row,SalesDetailRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent SalesDetailRowDeleting(Me, New SalesDetailRowChangeEvent(CType(e.Row,SalesDetailRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveSalesDetailRow(ByVal row As SalesDetailRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As LookUpDataSet = New LookUpDataSet
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "SalesDetailDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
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
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class vwSearchProgressListDataTable
        Inherits Global.System.Data.TypedTableBase(Of vwSearchProgressListRow)
        
        Private columnTerminal As Global.System.Data.DataColumn
        
        Private columnGroupType As Global.System.Data.DataColumn
        
        Private columnItemNo As Global.System.Data.DataColumn
        
        Private columnStockID As Global.System.Data.DataColumn
        
        Private columnDescription As Global.System.Data.DataColumn
        
        Private columnUom As Global.System.Data.DataColumn
        
        Private columnUomQty As Global.System.Data.DataColumn
        
        Private columnDocumentNo As Global.System.Data.DataColumn
        
        Private columnIsCookProgress As Global.System.Data.DataColumn
        
        Private columnMinutes As Global.System.Data.DataColumn
        
        Private columnOrderCookTime As Global.System.Data.DataColumn
        
        Private columnIsDelete As Global.System.Data.DataColumn
        
        Private columnCheckdate As Global.System.Data.DataColumn
        
        Private columnTableNo As Global.System.Data.DataColumn
        
        Private columnWaitMinutes As Global.System.Data.DataColumn
        
        Private columnCategory As Global.System.Data.DataColumn
        
        Private columnTimeOrder As Global.System.Data.DataColumn
        
        Private columnRunSameItemID As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "vwSearchProgressList"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TerminalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTerminal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property GroupTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGroupType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ItemNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnItemNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property StockIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStockID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescription
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UomColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUom
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UomQtyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUomQty
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DocumentNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDocumentNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IsCookProgressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsCookProgress
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MinutesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMinutes
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OrderCookTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOrderCookTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IsDeleteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsDelete
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event vwSearchProgressListRowChanging As vwSearchProgressListRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event vwSearchProgressListRowChanged As vwSearchProgressListRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event vwSearchProgressListRowDeleting As vwSearchProgressListRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event vwSearchProgressListRowDeleted As vwSearchProgressListRowChangeEventHandler
        
    End Class
    
End Class
