Option Strict Off
Option Explicit On

Partial Public Class LalamoveDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcvwLalmoveDeliveryOrderMDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcvwLalmoveDeliveryOrderMRow)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event AcvwLalmoveDeliveryOrderMRowChanged As AcvwLalmoveDeliveryOrderMRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event AcvwLalmoveDeliveryOrderMRowDeleting As AcvwLalmoveDeliveryOrderMRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event AcvwLalmoveDeliveryOrderMRowDeleted As AcvwLalmoveDeliveryOrderMRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overloads Sub AddAcvwLalmoveDeliveryOrderMRow(ByVal row As AcvwLalmoveDeliveryOrderMRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overloads Function AddAcvwLalmoveDeliveryOrderMRow( _
                    ByVal AcLalamoveDeliveryOrderMID As String,  _
                    ByVal DeliveryStatus As String,  _
                    ByVal Price As Decimal,  _
                    ByVal DriverId As String,  _
                    ByVal ServiceType As String,  _
                    ByVal RequesterName As String,  _
                    ByVal RequesterContact As String,  _
                    ByVal AdditionalServices As String,  _
                    ByVal IsRequireProofOfDelivery As String,  _
                    ByVal ShareLink As String,  _
                    ByVal CreateAt As Date,  _
                    ByVal ScheduleAt As Date,  _
                    ByVal LalamoveOrderRef As String,  _
                    ByVal LalamoveCustomerOrderId As String,  _
                    ByVal IsSMSNotification As String,  _
                    ByVal FleetOption As String,  _
                    ByVal CreateBy As String,  _
                    ByVal DocumentNoList As String,  _
                    ByVal DriverName As String,  _
                    ByVal VehiclePlateNo As String,  _
                    ByVal DriverPhone As String,  _
                    ByVal AcLalamoveGUID As Global.System.Guid,  _
                    ByVal CustomerNameList As String,  _
                    ByVal HoldBillNoList As String,  _
                    ByVal TotalBillAmount As Decimal,  _
                    ByVal EditAt As Date) As AcvwLalmoveDeliveryOrderMRow
            Dim rowAcvwLalmoveDeliveryOrderMRow As AcvwLalmoveDeliveryOrderMRow = CType(Me.NewRow,AcvwLalmoveDeliveryOrderMRow)
            Dim columnValuesArray() As Object = New Object() {AcLalamoveDeliveryOrderMID, DeliveryStatus, Price, DriverId, ServiceType, RequesterName, RequesterContact, AdditionalServices, IsRequireProofOfDelivery, ShareLink, CreateAt, ScheduleAt, LalamoveOrderRef, LalamoveCustomerOrderId, IsSMSNotification, FleetOption, CreateBy, DocumentNoList, DriverName, VehiclePlateNo, DriverPhone, AcLalamoveGUID, CustomerNameList, HoldBillNoList, TotalBillAmount, EditAt}
            rowAcvwLalmoveDeliveryOrderMRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAcvwLalmoveDeliveryOrderMRow)
            Return rowAcvwLalmoveDeliveryOrderMRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Function FindByAcLalamoveGUID(ByVal AcLalamoveGUID As Global.System.Guid) As AcvwLalmoveDeliveryOrderMRow
            Return CType(Me.Rows.Find(New Object() {AcLalamoveGUID}),AcvwLalmoveDeliveryOrderMRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AcvwLalmoveDeliveryOrderMDataTable = CType(MyBase.Clone,AcvwLalmoveDeliveryOrderMDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AcvwLalmoveDeliveryOrderMDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnAcLalamoveDeliveryOrderMID = MyBase.Columns("AcLalamoveDeliveryOrderMID")
            Me.columnDeliveryStatus = MyBase.Columns("DeliveryStatus")
            Me.columnPrice = MyBase.Columns("Price")
            Me.columnDriverId = MyBase.Columns("DriverId")
            Me.columnServiceType = MyBase.Columns("ServiceType")
            Me.columnRequesterName = MyBase.Columns("RequesterName")
            Me.columnRequesterContact = MyBase.Columns("RequesterContact")
            Me.columnAdditionalServices = MyBase.Columns("AdditionalServices")
            Me.columnIsRequireProofOfDelivery = MyBase.Columns("IsRequireProofOfDelivery")
            Me.columnShareLink = MyBase.Columns("ShareLink")
            Me.columnCreateAt = MyBase.Columns("CreateAt")
            Me.columnScheduleAt = MyBase.Columns("ScheduleAt")
            Me.columnLalamoveOrderRef = MyBase.Columns("LalamoveOrderRef")
            Me.columnLalamoveCustomerOrderId = MyBase.Columns("LalamoveCustomerOrderId")
            Me.columnIsSMSNotification = MyBase.Columns("IsSMSNotification")
            Me.columnFleetOption = MyBase.Columns("FleetOption")
            Me.columnCreateBy = MyBase.Columns("CreateBy")
            Me.columnDocumentNoList = MyBase.Columns("DocumentNoList")
            Me.columnDriverName = MyBase.Columns("DriverName")
            Me.columnVehiclePlateNo = MyBase.Columns("VehiclePlateNo")
            Me.columnDriverPhone = MyBase.Columns("DriverPhone")
            Me.columnAcLalamoveGUID = MyBase.Columns("AcLalamoveGUID")
            Me.columnCustomerNameList = MyBase.Columns("CustomerNameList")
            Me.columnHoldBillNoList = MyBase.Columns("HoldBillNoList")
            Me.columnTotalBillAmount = MyBase.Columns("TotalBillAmount")
            Me.columnEditAt = MyBase.Columns("EditAt")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Private Sub InitClass()
            Me.columnAcLalamoveDeliveryOrderMID = New Global.System.Data.DataColumn("AcLalamoveDeliveryOrderMID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcLalamoveDeliveryOrderMID)
            Me.columnDeliveryStatus = New Global.System.Data.DataColumn("DeliveryStatus", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDeliveryStatus)
            Me.columnPrice = New Global.System.Data.DataColumn("Price", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrice)
            Me.columnDriverId = New Global.System.Data.DataColumn("DriverId", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDriverId)
            Me.columnServiceType = New Global.System.Data.DataColumn("ServiceType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnServiceType)
            Me.columnRequesterName = New Global.System.Data.DataColumn("RequesterName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRequesterName)
            Me.columnRequesterContact = New Global.System.Data.DataColumn("RequesterContact", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRequesterContact)
            Me.columnAdditionalServices = New Global.System.Data.DataColumn("AdditionalServices", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAdditionalServices)
            Me.columnIsRequireProofOfDelivery = New Global.System.Data.DataColumn("IsRequireProofOfDelivery", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsRequireProofOfDelivery)
            Me.columnShareLink = New Global.System.Data.DataColumn("ShareLink", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShareLink)
            Me.columnCreateAt = New Global.System.Data.DataColumn("CreateAt", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCreateAt)
            Me.columnScheduleAt = New Global.System.Data.DataColumn("ScheduleAt", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnScheduleAt)
            Me.columnLalamoveOrderRef = New Global.System.Data.DataColumn("LalamoveOrderRef", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLalamoveOrderRef)
            Me.columnLalamoveCustomerOrderId = New Global.System.Data.DataColumn("LalamoveCustomerOrderId", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLalamoveCustomerOrderId)
            Me.columnIsSMSNotification = New Global.System.Data.DataColumn("IsSMSNotification", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsSMSNotification)
            Me.columnFleetOption = New Global.System.Data.DataColumn("FleetOption", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFleetOption)
            Me.columnCreateBy = New Global.System.Data.DataColumn("CreateBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCreateBy)
            Me.columnDocumentNoList = New Global.System.Data.DataColumn("DocumentNoList", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentNoList)
            Me.columnDriverName = New Global.System.Data.DataColumn("DriverName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDriverName)
            Me.columnVehiclePlateNo = New Global.System.Data.DataColumn("VehiclePlateNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVehiclePlateNo)
            Me.columnDriverPhone = New Global.System.Data.DataColumn("DriverPhone", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDriverPhone)
            Me.columnAcLalamoveGUID = New Global.System.Data.DataColumn("AcLalamoveGUID", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcLalamoveGUID)
            Me.columnCustomerNameList = New Global.System.Data.DataColumn("CustomerNameList", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustomerNameList)
            Me.columnHoldBillNoList = New Global.System.Data.DataColumn("HoldBillNoList", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHoldBillNoList)
            Me.columnTotalBillAmount = New Global.System.Data.DataColumn("TotalBillAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalBillAmount)
            Me.columnEditAt = New Global.System.Data.DataColumn("EditAt", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEditAt)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("PK_AcvwLalmoveDeliveryOrderM", New Global.System.Data.DataColumn() {Me.columnAcLalamoveGUID}, true))
            Me.columnAcLalamoveDeliveryOrderMID.MaxLength = 100
            Me.columnDeliveryStatus.MaxLength = 50
            Me.columnDriverId.MaxLength = 50
            Me.columnServiceType.MaxLength = 100
            Me.columnRequesterName.MaxLength = 100
            Me.columnRequesterContact.MaxLength = 100
            Me.columnAdditionalServices.MaxLength = 2147483647
            Me.columnIsRequireProofOfDelivery.MaxLength = 1
            Me.columnShareLink.MaxLength = 2147483647
            Me.columnCreateAt.AllowDBNull = false
            Me.columnLalamoveOrderRef.MaxLength = 200
            Me.columnLalamoveCustomerOrderId.MaxLength = 200
            Me.columnIsSMSNotification.MaxLength = 1
            Me.columnFleetOption.MaxLength = 100
            Me.columnCreateBy.AllowDBNull = false
            Me.columnCreateBy.MaxLength = 10
            Me.columnDocumentNoList.ReadOnly = true
            Me.columnDocumentNoList.MaxLength = 2147483647
            Me.columnDriverName.MaxLength = 200
            Me.columnVehiclePlateNo.MaxLength = 50
            Me.columnDriverPhone.MaxLength = 200
            Me.columnAcLalamoveGUID.AllowDBNull = false
            Me.columnAcLalamoveGUID.Unique = true
            Me.columnCustomerNameList.ReadOnly = true
            Me.columnCustomerNameList.MaxLength = 2147483647
            Me.columnHoldBillNoList.ReadOnly = true
            Me.columnHoldBillNoList.MaxLength = 2147483647
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Function NewAcvwLalmoveDeliveryOrderMRow() As AcvwLalmoveDeliveryOrderMRow
            Return CType(Me.NewRow,AcvwLalmoveDeliveryOrderMRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AcvwLalmoveDeliveryOrderMRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AcvwLalmoveDeliveryOrderMRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.AcvwLalmoveDeliveryOrderMRowChangedEvent) Is Nothing) Then
                RaiseEvent AcvwLalmoveDeliveryOrderMRowChanged(Me, New AcvwLalmoveDeliveryOrderMRowChangeEvent(CType(e.Row,AcvwLalmoveDeliveryOrderMRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.AcvwLalmoveDeliveryOrderMRowChangingEvent) Is Nothing) Then
                RaiseEvent AcvwLalmoveDeliveryOrderMRowChanging(Me, New AcvwLalmoveDeliveryOrderMRowChangeEvent(CType(e.Row,AcvwLalmoveDeliveryOrderMRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.AcvwLalmoveDeliveryOrderMRowDeletedEvent) Is Nothing) Then
                RaiseEvent AcvwLalmoveDeliveryOrderMRowDeleted(Me, New AcvwLalmoveDeliveryOrderMRowChangeEvent(CType(e.Row,AcvwLalmoveDeliveryOrderMRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.AcvwLalmoveDeliveryOrderMRowDeletingEvent) Is Nothing) Then
                RaiseEvent AcvwLalmoveDeliveryOrderMRowDeleting(Me, New AcvwLalmoveDeliveryOrderMRowChangeEvent(CType(e.Row,AcvwLalmoveDeliveryOrderMRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub RemoveAcvwLalmoveDeliveryOrderMRow(ByVal row As AcvwLalmoveDeliveryOrderMRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As LalamoveDataSet = New LalamoveDataSet()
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
            attribute2.FixedValue = "AcvwLalmoveDeliveryOrderMDataTable"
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
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class AcLalamoveDeliveryOrderDDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcLalamoveDeliveryOrderDRow)
        
        Private columnDeliveryInfoToStopIndex As Global.System.Data.DataColumn
        
        Private columnPODStatus As Global.System.Data.DataColumn
        
        Private columnStopLongitude As Global.System.Data.DataColumn
        
        Private columnStopLatitude As Global.System.Data.DataColumn
        
        Private columnStopAddress As Global.System.Data.DataColumn
        
        Private columnStopCountry As Global.System.Data.DataColumn
        
        Private columnDeliveryInfoToContactName As Global.System.Data.DataColumn
        
        Private columnDeliveryInfoToContactNumber As Global.System.Data.DataColumn
        
        Private columnRemark As Global.System.Data.DataColumn
        
        Private columnAcLalamoveGUID As Global.System.Data.DataColumn
        
        Private columnStopId As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "AcLalamoveDeliveryOrderD"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property DeliveryInfoToStopIndexColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDeliveryInfoToStopIndex
            End Get
        End Property
        
    End Class
    
End Class
