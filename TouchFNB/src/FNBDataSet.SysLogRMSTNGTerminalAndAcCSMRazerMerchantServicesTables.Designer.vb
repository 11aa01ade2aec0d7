Option Strict Off
Option Explicit On

Partial Public Class FNBDataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class SysLogRMSTNGTerminalDataTable
        Inherits Global.System.Data.TypedTableBase(Of SysLogRMSTNGTerminalRow)
        
        Private columnRecordID As Global.System.Data.DataColumn
        
        Private columnDocumentNo As Global.System.Data.DataColumn
        
        Private columnMessageType As Global.System.Data.DataColumn
        
        Private columnRequestHexString As Global.System.Data.DataColumn
        
        Private columnUserCode As Global.System.Data.DataColumn
        
        Private columnRequestTime As Global.System.Data.DataColumn
        
        Private columnServiceType As Global.System.Data.DataColumn
        
        Private columnIsSync As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "SysLogRMSTNGTerminal"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property RecordIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRecordID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property DocumentNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDocumentNo
            End Get
        End Property
        
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class AcCSMRazerMerchantServicesDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcCSMRazerMerchantServicesRow)
        
        Private columnDocumentNo As Global.System.Data.DataColumn
        
        Private columnRMSCategory As Global.System.Data.DataColumn
        
        Private columnAcRazerMerchantServiceID As Global.System.Data.DataColumn
        
        Private columnAcStockID As Global.System.Data.DataColumn
        
        Private columnAcStockUOMID As Global.System.Data.DataColumn
        
        Private columnRMSProductCode As Global.System.Data.DataColumn
        
        Private columnReferenceNo As Global.System.Data.DataColumn
        
        Private columnBillReferenceNo1 As Global.System.Data.DataColumn
        
        Private columnBillReferenceNo2 As Global.System.Data.DataColumn
        
        Private columnBillReferenceNo3 As Global.System.Data.DataColumn
        
        Private columnBillReferenceNo4 As Global.System.Data.DataColumn
        
        Private columnBillAccount As Global.System.Data.DataColumn
        
        Private columnBillAmount As Global.System.Data.DataColumn
        
        Private columnRMSAuthToken As Global.System.Data.DataColumn
        
        Private columnRMSOrderID As Global.System.Data.DataColumn
        
        Private columnReloadSerialNo As Global.System.Data.DataColumn
        
        Private columnReloadEncryptedPin As Global.System.Data.DataColumn
        
        Private columnRMSInstruction As Global.System.Data.DataColumn
        
        Private columnExpiryDate As Global.System.Data.DataColumn
        
        Private columnTrxDateTime As Global.System.Data.DataColumn
        
        Private columnTrxStatus As Global.System.Data.DataColumn
        
        Private columnIsPrinted As Global.System.Data.DataColumn
        
        Private columnTNGStartPurse As Global.System.Data.DataColumn
        
        Private columnTNGEndPurse As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event AcCSMRazerMerchantServicesRowChanging As AcCSMRazerMerchantServicesRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event AcCSMRazerMerchantServicesRowChanged As AcCSMRazerMerchantServicesRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event AcCSMRazerMerchantServicesRowDeleting As AcCSMRazerMerchantServicesRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event AcCSMRazerMerchantServicesRowDeleted As AcCSMRazerMerchantServicesRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overloads Sub AddAcCSMRazerMerchantServicesRow(ByVal row As AcCSMRazerMerchantServicesRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overloads Function AddAcCSMRazerMerchantServicesRow( _
                    ByVal DocumentNo As String,  _
                    ByVal RMSCategory As String,  _
                    ByVal AcRazerMerchantServiceID As String,  _
                    ByVal AcStockID As String,  _
                    ByVal AcStockUOMID As String,  _
                    ByVal RMSProductCode As String,  _
                    ByVal ReferenceNo As String,  _
                    ByVal BillReferenceNo1 As String,  _
                    ByVal BillReferenceNo2 As String,  _
                    ByVal BillReferenceNo3 As String,  _
                    ByVal BillReferenceNo4 As String,  _
                    ByVal BillAccount As String,  _
                    ByVal BillAmount As Decimal,  _
                    ByVal RMSAuthToken As String,  _
                    ByVal RMSOrderID As String,  _
                    ByVal ReloadSerialNo As String,  _
                    ByVal ReloadEncryptedPin As String,  _
                    ByVal RMSInstruction As String,  _
                    ByVal ExpiryDate As Date,  _
                    ByVal TrxDateTime As Date,  _
                    ByVal TrxStatus As String,  _
                    ByVal IsPrinted As String,  _
                    ByVal TNGStartPurse As Decimal,  _
                    ByVal TNGEndPurse As Decimal) As AcCSMRazerMerchantServicesRow
            Dim rowAcCSMRazerMerchantServicesRow As AcCSMRazerMerchantServicesRow = CType(Me.NewRow,AcCSMRazerMerchantServicesRow)
            Dim columnValuesArray() As Object = New Object() {DocumentNo, RMSCategory, AcRazerMerchantServiceID, AcStockID, AcStockUOMID, RMSProductCode, ReferenceNo, BillReferenceNo1, BillReferenceNo2, BillReferenceNo3, BillReferenceNo4, BillAccount, BillAmount, RMSAuthToken, RMSOrderID, ReloadSerialNo, ReloadEncryptedPin, RMSInstruction, ExpiryDate, TrxDateTime, TrxStatus, IsPrinted, TNGStartPurse, TNGEndPurse}
            rowAcCSMRazerMerchantServicesRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAcCSMRazerMerchantServicesRow)
            Return rowAcCSMRazerMerchantServicesRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Function FindByDocumentNo(ByVal DocumentNo As String) As AcCSMRazerMerchantServicesRow
            Return CType(Me.Rows.Find(New Object() {DocumentNo}),AcCSMRazerMerchantServicesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AcCSMRazerMerchantServicesDataTable = CType(MyBase.Clone,AcCSMRazerMerchantServicesDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AcCSMRazerMerchantServicesDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnDocumentNo = MyBase.Columns("DocumentNo")
            Me.columnRMSCategory = MyBase.Columns("RMSCategory")
            Me.columnAcRazerMerchantServiceID = MyBase.Columns("AcRazerMerchantServiceID")
            Me.columnAcStockID = MyBase.Columns("AcStockID")
            Me.columnAcStockUOMID = MyBase.Columns("AcStockUOMID")
            Me.columnRMSProductCode = MyBase.Columns("RMSProductCode")
            Me.columnReferenceNo = MyBase.Columns("ReferenceNo")
            Me.columnBillReferenceNo1 = MyBase.Columns("BillReferenceNo1")
            Me.columnBillReferenceNo2 = MyBase.Columns("BillReferenceNo2")
            Me.columnBillReferenceNo3 = MyBase.Columns("BillReferenceNo3")
            Me.columnBillReferenceNo4 = MyBase.Columns("BillReferenceNo4")
            Me.columnBillAccount = MyBase.Columns("BillAccount")
            Me.columnBillAmount = MyBase.Columns("BillAmount")
            Me.columnRMSAuthToken = MyBase.Columns("RMSAuthToken")
            Me.columnRMSOrderID = MyBase.Columns("RMSOrderID")
            Me.columnReloadSerialNo = MyBase.Columns("ReloadSerialNo")
            Me.columnReloadEncryptedPin = MyBase.Columns("ReloadEncryptedPin")
            Me.columnRMSInstruction = MyBase.Columns("RMSInstruction")
            Me.columnExpiryDate = MyBase.Columns("ExpiryDate")
            Me.columnTrxDateTime = MyBase.Columns("TrxDateTime")
            Me.columnTrxStatus = MyBase.Columns("TrxStatus")
            Me.columnIsPrinted = MyBase.Columns("IsPrinted")
            Me.columnTNGStartPurse = MyBase.Columns("TNGStartPurse")
            Me.columnTNGEndPurse = MyBase.Columns("TNGEndPurse")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Private Sub InitClass()
            Me.columnDocumentNo = New Global.System.Data.DataColumn("DocumentNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentNo)
            Me.columnRMSCategory = New Global.System.Data.DataColumn("RMSCategory", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRMSCategory)
            Me.columnAcRazerMerchantServiceID = New Global.System.Data.DataColumn("AcRazerMerchantServiceID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcRazerMerchantServiceID)
            Me.columnAcStockID = New Global.System.Data.DataColumn("AcStockID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcStockID)
            Me.columnAcStockUOMID = New Global.System.Data.DataColumn("AcStockUOMID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcStockUOMID)
            Me.columnRMSProductCode = New Global.System.Data.DataColumn("RMSProductCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRMSProductCode)
            Me.columnReferenceNo = New Global.System.Data.DataColumn("ReferenceNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReferenceNo)
            Me.columnBillReferenceNo1 = New Global.System.Data.DataColumn("BillReferenceNo1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBillReferenceNo1)
            Me.columnBillReferenceNo2 = New Global.System.Data.DataColumn("BillReferenceNo2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBillReferenceNo2)
            Me.columnBillReferenceNo3 = New Global.System.Data.DataColumn("BillReferenceNo3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBillReferenceNo3)
            Me.columnBillReferenceNo4 = New Global.System.Data.DataColumn("BillReferenceNo4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBillReferenceNo4)
            Me.columnBillAccount = New Global.System.Data.DataColumn("BillAccount", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBillAccount)
            Me.columnBillAmount = New Global.System.Data.DataColumn("BillAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBillAmount)
            Me.columnRMSAuthToken = New Global.System.Data.DataColumn("RMSAuthToken", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRMSAuthToken)
            Me.columnRMSOrderID = New Global.System.Data.DataColumn("RMSOrderID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRMSOrderID)
            Me.columnReloadSerialNo = New Global.System.Data.DataColumn("ReloadSerialNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReloadSerialNo)
            Me.columnReloadEncryptedPin = New Global.System.Data.DataColumn("ReloadEncryptedPin", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReloadEncryptedPin)
            Me.columnRMSInstruction = New Global.System.Data.DataColumn("RMSInstruction", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRMSInstruction)
            Me.columnExpiryDate = New Global.System.Data.DataColumn("ExpiryDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpiryDate)
            Me.columnTrxDateTime = New Global.System.Data.DataColumn("TrxDateTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTrxDateTime)
            Me.columnTrxStatus = New Global.System.Data.DataColumn("TrxStatus", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTrxStatus)
            Me.columnIsPrinted = New Global.System.Data.DataColumn("IsPrinted", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsPrinted)
            Me.columnTNGStartPurse = New Global.System.Data.DataColumn("TNGStartPurse", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTNGStartPurse)
            Me.columnTNGEndPurse = New Global.System.Data.DataColumn("TNGEndPurse", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTNGEndPurse)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnDocumentNo}, true))
            Me.columnDocumentNo.AllowDBNull = false
            Me.columnDocumentNo.Unique = true
            Me.columnDocumentNo.MaxLength = 20
            Me.columnRMSCategory.MaxLength = 20
            Me.columnAcRazerMerchantServiceID.MaxLength = 40
            Me.columnAcStockID.MaxLength = 20
            Me.columnAcStockUOMID.MaxLength = 20
            Me.columnRMSProductCode.MaxLength = 20
            Me.columnReferenceNo.AllowDBNull = false
            Me.columnReferenceNo.MaxLength = 50
            Me.columnBillReferenceNo1.MaxLength = 100
            Me.columnBillReferenceNo2.MaxLength = 100
            Me.columnBillReferenceNo3.MaxLength = 100
            Me.columnBillReferenceNo4.MaxLength = 100
            Me.columnBillAccount.MaxLength = 200
            Me.columnRMSAuthToken.MaxLength = 100
            Me.columnRMSOrderID.MaxLength = 100
            Me.columnReloadSerialNo.MaxLength = 100
            Me.columnReloadEncryptedPin.MaxLength = 100
            Me.columnRMSInstruction.MaxLength = 2147483647
            Me.columnTrxStatus.MaxLength = 10
            Me.columnIsPrinted.MaxLength = 1
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Function NewAcCSMRazerMerchantServicesRow() As AcCSMRazerMerchantServicesRow
            Return CType(Me.NewRow,AcCSMRazerMerchantServicesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AcCSMRazerMerchantServicesRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AcCSMRazerMerchantServicesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent AcCSMRazerMerchantServicesRowChanged(Me, New AcCSMRazerMerchantServicesRowChangeEvent(CType(e.Row,AcCSMRazerMerchantServicesRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent AcCSMRazerMerchantServicesRowChanging(Me, New AcCSMRazerMerchantServicesRowChangeEvent(CType(e.Row,AcCSMRazerMerchantServicesRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent AcCSMRazerMerchantServicesRowDeleted(Me, New AcCSMRazerMerchantServicesRowChangeEvent(CType(e.Row,AcCSMRazerMerchantServicesRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent AcCSMRazerMerchantServicesRowDeleting(Me, New AcCSMRazerMerchantServicesRowChangeEvent(CType(e.Row,AcCSMRazerMerchantServicesRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub RemoveAcCSMRazerMerchantServicesRow(ByVal row As AcCSMRazerMerchantServicesRow)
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
            attribute2.FixedValue = "AcCSMRazerMerchantServicesDataTable"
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
    End Class
    
End Class
