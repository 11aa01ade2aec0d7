Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("LalamoveDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class LalamoveDataSet
    Inherits Global.System.Data.DataSet
    
    Private tableAcLalamoveAPISetting As AcLalamoveAPISettingDataTable
    
    Private tableAcvwLalmoveDeliveryOrderM As AcvwLalmoveDeliveryOrderMDataTable

    Private tableAcLalamoveDeliveryOrderD As AcLalamoveDeliveryOrderDDataTable

    Private tableAcCSM As AcCSMDataTable

    Private tableAcCSD As AcCSDDataTable

    Private tableacvw_AcLalamoveDODocumentNo As acvw_AcLalamoveDODocumentNoDataTable

    Private tableAcLalamoveDriver As AcLalamoveDriverDataTable

    Private tableSysCompanyProfile As SysCompanyProfileDataTable

    Private tableSysLogAPITrxRow As SysLogAPITrxRowDataTable

    Private tableAcLalamoveDoQuotation As AcLalamoveDoQuotationDataTable

    Private tableAcStkAll As AcStkAllDataTable

    Private tableGoogleMapApiGeoCodeQueryCache As GoogleMapApiGeoCodeQueryCacheDataTable

    Private tableAcDeliveryOrderStatusHistory As AcDeliveryOrderStatusHistoryDataTable

    Private tableAcLalamoveCreateDeliveryOrderWithDefaultValue As AcLalamoveCreateDeliveryOrderWithDefaultValueDataTable

    Private tablefrmLalamoveOrderDetail_DocNo As frmLalamoveOrderDetail_DocNoDataTable

    Private relationAcCSM_AcCSD_DocumentNo As Global.System.Data.DataRelation

    Private relationAcvwLalmoveDeliveryOrderM_AcLalamoveDeliveryOrderD As Global.System.Data.DataRelation

    Private relationAcvwLalmoveDeliveryOrderM_acvw_AcLalamoveDODocumentNo As Global.System.Data.DataRelation

    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")> _
    Public Sub New()
        MyBase.New()
        Me.BeginInit()
        Me.InitClass()
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit()
        Me.InitExpressions()
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")> _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, False)
        If (Me.IsBinarySerialized(info, context) = True) Then
            Me.InitVars(False)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.ExcludeSchema) Then
                Me.InitExpressions()
            End If
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)), String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("AcLalamoveAPISetting")) Is Nothing) Then
                MyBase.Tables.Add(New AcLalamoveAPISettingDataTable(ds.Tables("AcLalamoveAPISetting")))
            End If
            If (Not (ds.Tables("AcvwLalmoveDeliveryOrderM")) Is Nothing) Then
                MyBase.Tables.Add(New AcvwLalmoveDeliveryOrderMDataTable(ds.Tables("AcvwLalmoveDeliveryOrderM")))
            End If
            If (Not (ds.Tables("AcLalamoveDeliveryOrderD")) Is Nothing) Then
                MyBase.Tables.Add(New AcLalamoveDeliveryOrderDDataTable(ds.Tables("AcLalamoveDeliveryOrderD")))
            End If
            If (Not (ds.Tables("AcCSM")) Is Nothing) Then
                MyBase.Tables.Add(New AcCSMDataTable(ds.Tables("AcCSM")))
            End If
            If (Not (ds.Tables("AcCSD")) Is Nothing) Then
                MyBase.Tables.Add(New AcCSDDataTable(ds.Tables("AcCSD")))
            End If
            If (Not (ds.Tables("acvw_AcLalamoveDODocumentNo")) Is Nothing) Then
                MyBase.Tables.Add(New acvw_AcLalamoveDODocumentNoDataTable(ds.Tables("acvw_AcLalamoveDODocumentNo")))
            End If
            If (Not (ds.Tables("AcLalamoveDriver")) Is Nothing) Then
                MyBase.Tables.Add(New AcLalamoveDriverDataTable(ds.Tables("AcLalamoveDriver")))
            End If
            If (Not (ds.Tables("SysCompanyProfile")) Is Nothing) Then
                MyBase.Tables.Add(New SysCompanyProfileDataTable(ds.Tables("SysCompanyProfile")))
            End If
            If (Not (ds.Tables("SysLogAPITrxRow")) Is Nothing) Then
                MyBase.Tables.Add(New SysLogAPITrxRowDataTable(ds.Tables("SysLogAPITrxRow")))
            End If
            If (Not (ds.Tables("AcLalamoveDoQuotation")) Is Nothing) Then
                MyBase.Tables.Add(New AcLalamoveDoQuotationDataTable(ds.Tables("AcLalamoveDoQuotation")))
            End If
            If (Not (ds.Tables("AcStkAll")) Is Nothing) Then
                MyBase.Tables.Add(New AcStkAllDataTable(ds.Tables("AcStkAll")))
            End If
            If (Not (ds.Tables("GoogleMapApiGeoCodeQueryCache")) Is Nothing) Then
                MyBase.Tables.Add(New GoogleMapApiGeoCodeQueryCacheDataTable(ds.Tables("GoogleMapApiGeoCodeQueryCache")))
            End If
            If (Not (ds.Tables("AcDeliveryOrderStatusHistory")) Is Nothing) Then
                MyBase.Tables.Add(New AcDeliveryOrderStatusHistoryDataTable(ds.Tables("AcDeliveryOrderStatusHistory")))
            End If
            If (Not (ds.Tables("AcLalamoveCreateDeliveryOrderWithDefaultValue")) Is Nothing) Then
                MyBase.Tables.Add(New AcLalamoveCreateDeliveryOrderWithDefaultValueDataTable(ds.Tables("AcLalamoveCreateDeliveryOrderWithDefaultValue")))
            End If
            If (Not (ds.Tables("frmLalamoveOrderDetail_DocNo")) Is Nothing) Then
                MyBase.Tables.Add(New frmLalamoveOrderDetail_DocNoDataTable(ds.Tables("frmLalamoveOrderDetail_DocNo")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, False, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars()
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            Me.InitExpressions()
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Browsable(False),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AcLalamoveAPISetting() As AcLalamoveAPISettingDataTable
        Get
            Return Me.tableAcLalamoveAPISetting
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Browsable(False),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AcvwLalmoveDeliveryOrderM() As AcvwLalmoveDeliveryOrderMDataTable
        Get
            Return Me.tableAcvwLalmoveDeliveryOrderM
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),
     Global.System.ComponentModel.Browsable(False),
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public ReadOnly Property AcLalamoveDeliveryOrderD() As AcLalamoveDeliveryOrderDDataTable
        Get
            Return Me.tableAcLalamoveDeliveryOrderD
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Browsable(False),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AcCSM() As AcCSMDataTable
        Get
            Return Me.tableAcCSM
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Browsable(False),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AcCSD() As AcCSDDataTable
        Get
            Return Me.tableAcCSD
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Browsable(False),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property acvw_AcLalamoveDODocumentNo() As acvw_AcLalamoveDODocumentNoDataTable
        Get
            Return Me.tableacvw_AcLalamoveDODocumentNo
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Browsable(False),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AcLalamoveDriver() As AcLalamoveDriverDataTable
        Get
            Return Me.tableAcLalamoveDriver
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Browsable(False),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SysCompanyProfile() As SysCompanyProfileDataTable
        Get
            Return Me.tableSysCompanyProfile
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Browsable(False),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SysLogAPITrxRow() As SysLogAPITrxRowDataTable
        Get
            Return Me.tableSysLogAPITrxRow
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Browsable(False),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AcLalamoveDoQuotation() As AcLalamoveDoQuotationDataTable
        Get
            Return Me.tableAcLalamoveDoQuotation
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Browsable(False),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AcStkAll() As AcStkAllDataTable
        Get
            Return Me.tableAcStkAll
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Browsable(False),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GoogleMapApiGeoCodeQueryCache() As GoogleMapApiGeoCodeQueryCacheDataTable
        Get
            Return Me.tableGoogleMapApiGeoCodeQueryCache
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Browsable(False),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AcDeliveryOrderStatusHistory() As AcDeliveryOrderStatusHistoryDataTable
        Get
            Return Me.tableAcDeliveryOrderStatusHistory
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Browsable(False),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AcLalamoveCreateDeliveryOrderWithDefaultValue() As AcLalamoveCreateDeliveryOrderWithDefaultValueDataTable
        Get
            Return Me.tableAcLalamoveCreateDeliveryOrderWithDefaultValue
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Browsable(False),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property frmLalamoveOrderDetail_DocNo() As frmLalamoveOrderDetail_DocNoDataTable
        Get
            Return Me.tablefrmLalamoveOrderDetail_DocNo
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(True),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set(ByVal value As Global.System.Data.SchemaSerializationMode)
            Me._schemaSerializationMode = value
        End Set
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit()
        Me.InitClass()
        Me.EndInit()
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As LalamoveDataSet = CType(MyBase.Clone, LalamoveDataSet)
        cln.InitVars()
        cln.InitExpressions()
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset()
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("AcLalamoveAPISetting")) Is Nothing) Then
                MyBase.Tables.Add(New AcLalamoveAPISettingDataTable(ds.Tables("AcLalamoveAPISetting")))
            End If
            If (Not (ds.Tables("AcvwLalmoveDeliveryOrderM")) Is Nothing) Then
                MyBase.Tables.Add(New AcvwLalmoveDeliveryOrderMDataTable(ds.Tables("AcvwLalmoveDeliveryOrderM")))
            End If
            If (Not (ds.Tables("AcLalamoveDeliveryOrderD")) Is Nothing) Then
                MyBase.Tables.Add(New AcLalamoveDeliveryOrderDDataTable(ds.Tables("AcLalamoveDeliveryOrderD")))
            End If
            If (Not (ds.Tables("AcCSM")) Is Nothing) Then
                MyBase.Tables.Add(New AcCSMDataTable(ds.Tables("AcCSM")))
            End If
            If (Not (ds.Tables("AcCSD")) Is Nothing) Then
                MyBase.Tables.Add(New AcCSDDataTable(ds.Tables("AcCSD")))
            End If
            If (Not (ds.Tables("acvw_AcLalamoveDODocumentNo")) Is Nothing) Then
                MyBase.Tables.Add(New acvw_AcLalamoveDODocumentNoDataTable(ds.Tables("acvw_AcLalamoveDODocumentNo")))
            End If
            If (Not (ds.Tables("AcLalamoveDriver")) Is Nothing) Then
                MyBase.Tables.Add(New AcLalamoveDriverDataTable(ds.Tables("AcLalamoveDriver")))
            End If
            If (Not (ds.Tables("SysCompanyProfile")) Is Nothing) Then
                MyBase.Tables.Add(New SysCompanyProfileDataTable(ds.Tables("SysCompanyProfile")))
            End If
            If (Not (ds.Tables("SysLogAPITrxRow")) Is Nothing) Then
                MyBase.Tables.Add(New SysLogAPITrxRowDataTable(ds.Tables("SysLogAPITrxRow")))
            End If
            If (Not (ds.Tables("AcLalamoveDoQuotation")) Is Nothing) Then
                MyBase.Tables.Add(New AcLalamoveDoQuotationDataTable(ds.Tables("AcLalamoveDoQuotation")))
            End If
            If (Not (ds.Tables("AcStkAll")) Is Nothing) Then
                MyBase.Tables.Add(New AcStkAllDataTable(ds.Tables("AcStkAll")))
            End If
            If (Not (ds.Tables("GoogleMapApiGeoCodeQueryCache")) Is Nothing) Then
                MyBase.Tables.Add(New GoogleMapApiGeoCodeQueryCacheDataTable(ds.Tables("GoogleMapApiGeoCodeQueryCache")))
            End If
            If (Not (ds.Tables("AcDeliveryOrderStatusHistory")) Is Nothing) Then
                MyBase.Tables.Add(New AcDeliveryOrderStatusHistoryDataTable(ds.Tables("AcDeliveryOrderStatusHistory")))
            End If
            If (Not (ds.Tables("AcLalamoveCreateDeliveryOrderWithDefaultValue")) Is Nothing) Then
                MyBase.Tables.Add(New AcLalamoveCreateDeliveryOrderWithDefaultValueDataTable(ds.Tables("AcLalamoveCreateDeliveryOrderWithDefaultValue")))
            End If
            If (Not (ds.Tables("frmLalamoveOrderDetail_DocNo")) Is Nothing) Then
                MyBase.Tables.Add(New frmLalamoveOrderDetail_DocNoDataTable(ds.Tables("frmLalamoveOrderDetail_DocNo")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, False, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars()
        Else
            Me.ReadXml(reader)
            Me.InitVars()
        End If
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(True)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableAcLalamoveAPISetting = CType(MyBase.Tables("AcLalamoveAPISetting"), AcLalamoveAPISettingDataTable)
        If (initTable = True) Then
            If (Not (Me.tableAcLalamoveAPISetting) Is Nothing) Then
                Me.tableAcLalamoveAPISetting.InitVars()
            End If
        End If
        Me.tableAcvwLalmoveDeliveryOrderM = CType(MyBase.Tables("AcvwLalmoveDeliveryOrderM"), AcvwLalmoveDeliveryOrderMDataTable)
        If (initTable = True) Then
            If (Not (Me.tableAcvwLalmoveDeliveryOrderM) Is Nothing) Then
                Me.tableAcvwLalmoveDeliveryOrderM.InitVars()
            End If
        End If
        Me.tableAcLalamoveDeliveryOrderD = CType(MyBase.Tables("AcLalamoveDeliveryOrderD"), AcLalamoveDeliveryOrderDDataTable)
        If (initTable = True) Then
            If (Not (Me.tableAcLalamoveDeliveryOrderD) Is Nothing) Then
                Me.tableAcLalamoveDeliveryOrderD.InitVars()
            End If
        End If
        Me.tableAcCSM = CType(MyBase.Tables("AcCSM"), AcCSMDataTable)
        If (initTable = True) Then
            If (Not (Me.tableAcCSM) Is Nothing) Then
                Me.tableAcCSM.InitVars()
            End If
        End If
        Me.tableAcCSD = CType(MyBase.Tables("AcCSD"), AcCSDDataTable)
        If (initTable = True) Then
            If (Not (Me.tableAcCSD) Is Nothing) Then
                Me.tableAcCSD.InitVars()
            End If
        End If
        Me.tableacvw_AcLalamoveDODocumentNo = CType(MyBase.Tables("acvw_AcLalamoveDODocumentNo"), acvw_AcLalamoveDODocumentNoDataTable)
        If (initTable = True) Then
            If (Not (Me.tableacvw_AcLalamoveDODocumentNo) Is Nothing) Then
                Me.tableacvw_AcLalamoveDODocumentNo.InitVars()
            End If
        End If
        Me.tableAcLalamoveDriver = CType(MyBase.Tables("AcLalamoveDriver"), AcLalamoveDriverDataTable)
        If (initTable = True) Then
            If (Not (Me.tableAcLalamoveDriver) Is Nothing) Then
                Me.tableAcLalamoveDriver.InitVars()
            End If
        End If
        Me.tableSysCompanyProfile = CType(MyBase.Tables("SysCompanyProfile"), SysCompanyProfileDataTable)
        If (initTable = True) Then
            If (Not (Me.tableSysCompanyProfile) Is Nothing) Then
                Me.tableSysCompanyProfile.InitVars()
            End If
        End If
        Me.tableSysLogAPITrxRow = CType(MyBase.Tables("SysLogAPITrxRow"), SysLogAPITrxRowDataTable)
        If (initTable = True) Then
            If (Not (Me.tableSysLogAPITrxRow) Is Nothing) Then
                Me.tableSysLogAPITrxRow.InitVars()
            End If
        End If
        Me.tableAcLalamoveDoQuotation = CType(MyBase.Tables("AcLalamoveDoQuotation"), AcLalamoveDoQuotationDataTable)
        If (initTable = True) Then
            If (Not (Me.tableAcLalamoveDoQuotation) Is Nothing) Then
                Me.tableAcLalamoveDoQuotation.InitVars()
            End If
        End If
        Me.tableAcStkAll = CType(MyBase.Tables("AcStkAll"), AcStkAllDataTable)
        If (initTable = True) Then
            If (Not (Me.tableAcStkAll) Is Nothing) Then
                Me.tableAcStkAll.InitVars()
            End If
        End If
        Me.tableGoogleMapApiGeoCodeQueryCache = CType(MyBase.Tables("GoogleMapApiGeoCodeQueryCache"), GoogleMapApiGeoCodeQueryCacheDataTable)
        If (initTable = True) Then
            If (Not (Me.tableGoogleMapApiGeoCodeQueryCache) Is Nothing) Then
                Me.tableGoogleMapApiGeoCodeQueryCache.InitVars()
            End If
        End If
        Me.tableAcDeliveryOrderStatusHistory = CType(MyBase.Tables("AcDeliveryOrderStatusHistory"), AcDeliveryOrderStatusHistoryDataTable)
        If (initTable = True) Then
            If (Not (Me.tableAcDeliveryOrderStatusHistory) Is Nothing) Then
                Me.tableAcDeliveryOrderStatusHistory.InitVars()
            End If
        End If
        Me.tableAcLalamoveCreateDeliveryOrderWithDefaultValue = CType(MyBase.Tables("AcLalamoveCreateDeliveryOrderWithDefaultValue"), AcLalamoveCreateDeliveryOrderWithDefaultValueDataTable)
        If (initTable = True) Then
            If (Not (Me.tableAcLalamoveCreateDeliveryOrderWithDefaultValue) Is Nothing) Then
                Me.tableAcLalamoveCreateDeliveryOrderWithDefaultValue.InitVars()
            End If
        End If
        Me.tablefrmLalamoveOrderDetail_DocNo = CType(MyBase.Tables("frmLalamoveOrderDetail_DocNo"), frmLalamoveOrderDetail_DocNoDataTable)
        If (initTable = True) Then
            If (Not (Me.tablefrmLalamoveOrderDetail_DocNo) Is Nothing) Then
                Me.tablefrmLalamoveOrderDetail_DocNo.InitVars()
            End If
        End If
        Me.relationAcCSM_AcCSD_DocumentNo = Me.Relations("AcCSM_AcCSD_DocumentNo")
        Me.relationAcvwLalmoveDeliveryOrderM_AcLalamoveDeliveryOrderD = Me.Relations("AcvwLalmoveDeliveryOrderM_AcLalamoveDeliveryOrderD")
        Me.relationAcvwLalmoveDeliveryOrderM_acvw_AcLalamoveDODocumentNo = Me.Relations("AcvwLalmoveDeliveryOrderM_acvw_AcLalamoveDODocumentNo")
    End Sub

End Class
