Option Strict Off
Option Explicit On

<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("LookUpDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class LookUpDataSet
    Inherits Global.System.Data.DataSet
    
    Private tableSupervisor As SupervisorDataTable
    
    Private tableCashier As CashierDataTable
    
    Private tableAcSm As AcSmDataTable
    
    Private tableAcStkAll As AcStkAllDataTable
    
    Private tableTableStatus As TableStatusDataTable
    
    Private tableOpenSales As OpenSalesDataTable
    
    Private tableAcPersonal As AcPersonalDataTable
    
    Private tableAcCard As AcCardDataTable
    
    Private tableTerminal As TerminalDataTable
    
    Private tableSysModule As SysModuleDataTable
    
    Private tableAcPosMenu As AcPosMenuDataTable
    
    Private tableOutOfStock As OutOfStockDataTable
    
    Private tableSelectedTable As SelectedTableDataTable
    
    Private tableAcPosTable As AcPosTableDataTable
    
    Private tableSalesDetail As SalesDetailDataTable
    
    Private tablevwSearchProgressList As vwSearchProgressListDataTable
    
    Private tablevwSearchWaitList As vwSearchWaitListDataTable
    
    Private tablevwSplitDetail As vwSplitDetailDataTable
    
    Private tablevwSplitMaster As vwSplitMasterDataTable
    
    Private tablevwSplitDetailFilter As vwSplitDetailFilterDataTable
    
    Private tableAcTimeAttend As AcTimeAttendDataTable
    
    Private tableAcStkAllImport As AcStkAllImportDataTable
    
    Private tableAcModifierGroup As AcModifierGroupDataTable
    
    Private tableSysTerminalCounterHist As SysTerminalCounterHistDataTable
    
    Private tableAcTimeAttendList As AcTimeAttendListDataTable
    
    Private tableAcPayment As AcPaymentDataTable
    
    Private tableAcDiscountReason As AcDiscountReasonDataTable
    
    Private tableMember As MemberDataTable
    
    Private tableRedeemStock As RedeemStockDataTable
    
    Private tableLastSellingPrice As LastSellingPriceDataTable
    
    Private tableAcGstTax As AcGstTaxDataTable
    
    Private tableAcINCardStamp As AcINCardStampDataTable
    
    Private tableInCardCreditRedeemPending As InCardCreditRedeemPendingDataTable
    
    Private tableResubmitEIS As ResubmitEISDataTable
    
    Private tableSST As SSTDataTable
    
    Private tableLookupStock As LookupStockDataTable
    
    Private tableIncardErrorUploadRecord As IncardErrorUploadRecordDataTable
    
    Private tableSysTerminalCounterShiftHist As SysTerminalCounterShiftHistDataTable
    
    Private tableAcScanVoucher As AcScanVoucherDataTable
    
    Private tableAcFAQM As AcFAQMDataTable
    
    Private tableAcFAQProduct As AcFAQProductDataTable
    
    Private tableAcFAQCat As AcFAQCatDataTable
    
    Private tableAcFAQIMG As AcFAQIMGDataTable
    
    Private tableAcFAQD As AcFAQDDataTable
    
    Private tableAcMultiReport As AcMultiReportDataTable
    
    Private tableStampRedeemList As StampRedeemListDataTable
    
    Private tableIncardVoucherList As IncardVoucherListDataTable
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
        Me.InitExpressions
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.ExcludeSchema) Then
                Me.InitExpressions
            End If
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("Supervisor")) Is Nothing) Then
                MyBase.Tables.Add(New SupervisorDataTable(ds.Tables("Supervisor")))
            End If
            If (Not (ds.Tables("Cashier")) Is Nothing) Then
                MyBase.Tables.Add(New CashierDataTable(ds.Tables("Cashier")))
            End If
            If (Not (ds.Tables("AcSm")) Is Nothing) Then
                MyBase.Tables.Add(New AcSmDataTable(ds.Tables("AcSm")))
            End If
            If (Not (ds.Tables("AcStkAll")) Is Nothing) Then
                MyBase.Tables.Add(New AcStkAllDataTable(ds.Tables("AcStkAll")))
            End If
            If (Not (ds.Tables("TableStatus")) Is Nothing) Then
                MyBase.Tables.Add(New TableStatusDataTable(ds.Tables("TableStatus")))
            End If
            If (Not (ds.Tables("OpenSales")) Is Nothing) Then
                MyBase.Tables.Add(New OpenSalesDataTable(ds.Tables("OpenSales")))
            End If
            If (Not (ds.Tables("AcPersonal")) Is Nothing) Then
                MyBase.Tables.Add(New AcPersonalDataTable(ds.Tables("AcPersonal")))
            End If
            If (Not (ds.Tables("AcCard")) Is Nothing) Then
                MyBase.Tables.Add(New AcCardDataTable(ds.Tables("AcCard")))
            End If
            If (Not (ds.Tables("Terminal")) Is Nothing) Then
                MyBase.Tables.Add(New TerminalDataTable(ds.Tables("Terminal")))
            End If
            If (Not (ds.Tables("SysModule")) Is Nothing) Then
                MyBase.Tables.Add(New SysModuleDataTable(ds.Tables("SysModule")))
            End If
            If (Not (ds.Tables("AcPosMenu")) Is Nothing) Then
                MyBase.Tables.Add(New AcPosMenuDataTable(ds.Tables("AcPosMenu")))
            End If
            If (Not (ds.Tables("OutOfStock")) Is Nothing) Then
                MyBase.Tables.Add(New OutOfStockDataTable(ds.Tables("OutOfStock")))
            End If
            If (Not (ds.Tables("SelectedTable")) Is Nothing) Then
                MyBase.Tables.Add(New SelectedTableDataTable(ds.Tables("SelectedTable")))
            End If
            If (Not (ds.Tables("AcPosTable")) Is Nothing) Then
                MyBase.Tables.Add(New AcPosTableDataTable(ds.Tables("AcPosTable")))
            End If
            If (Not (ds.Tables("SalesDetail")) Is Nothing) Then
                MyBase.Tables.Add(New SalesDetailDataTable(ds.Tables("SalesDetail")))
            End If
            If (Not (ds.Tables("vwSearchProgressList")) Is Nothing) Then
                MyBase.Tables.Add(New vwSearchProgressListDataTable(ds.Tables("vwSearchProgressList")))
            End If
            If (Not (ds.Tables("vwSearchWaitList")) Is Nothing) Then
                MyBase.Tables.Add(New vwSearchWaitListDataTable(ds.Tables("vwSearchWaitList")))
            End If
            If (Not (ds.Tables("vwSplitDetail")) Is Nothing) Then
                MyBase.Tables.Add(New vwSplitDetailDataTable(ds.Tables("vwSplitDetail")))
            End If
            If (Not (ds.Tables("vwSplitMaster")) Is Nothing) Then
                MyBase.Tables.Add(New vwSplitMasterDataTable(ds.Tables("vwSplitMaster")))
            End If
            If (Not (ds.Tables("vwSplitDetailFilter")) Is Nothing) Then
                MyBase.Tables.Add(New vwSplitDetailFilterDataTable(ds.Tables("vwSplitDetailFilter")))
            End If
            If (Not (ds.Tables("AcTimeAttend")) Is Nothing) Then
                MyBase.Tables.Add(New AcTimeAttendDataTable(ds.Tables("AcTimeAttend")))
            End If
            If (Not (ds.Tables("AcStkAllImport")) Is Nothing) Then
                MyBase.Tables.Add(New AcStkAllImportDataTable(ds.Tables("AcStkAllImport")))
            End If
            If (Not (ds.Tables("AcModifierGroup")) Is Nothing) Then
                MyBase.Tables.Add(New AcModifierGroupDataTable(ds.Tables("AcModifierGroup")))
            End If
            If (Not (ds.Tables("SysTerminalCounterHist")) Is Nothing) Then
                MyBase.Tables.Add(New SysTerminalCounterHistDataTable(ds.Tables("SysTerminalCounterHist")))
            End If
            If (Not (ds.Tables("AcTimeAttendList")) Is Nothing) Then
                MyBase.Tables.Add(New AcTimeAttendListDataTable(ds.Tables("AcTimeAttendList")))
            End If
            If (Not (ds.Tables("AcPayment")) Is Nothing) Then
                MyBase.Tables.Add(New AcPaymentDataTable(ds.Tables("AcPayment")))
            End If
            If (Not (ds.Tables("AcDiscountReason")) Is Nothing) Then
                MyBase.Tables.Add(New AcDiscountReasonDataTable(ds.Tables("AcDiscountReason")))
            End If
            If (Not (ds.Tables("Member")) Is Nothing) Then
                MyBase.Tables.Add(New MemberDataTable(ds.Tables("Member")))
            End If
            If (Not (ds.Tables("RedeemStock")) Is Nothing) Then
                MyBase.Tables.Add(New RedeemStockDataTable(ds.Tables("RedeemStock")))
            End If
            If (Not (ds.Tables("LastSellingPrice")) Is Nothing) Then
                MyBase.Tables.Add(New LastSellingPriceDataTable(ds.Tables("LastSellingPrice")))
            End If
            If (Not (ds.Tables("AcGstTax")) Is Nothing) Then
                MyBase.Tables.Add(New AcGstTaxDataTable(ds.Tables("AcGstTax")))
            End If
            If (Not (ds.Tables("AcINCardStamp")) Is Nothing) Then
                MyBase.Tables.Add(New AcINCardStampDataTable(ds.Tables("AcINCardStamp")))
            End If
            If (Not (ds.Tables("InCardCreditRedeemPending")) Is Nothing) Then
                MyBase.Tables.Add(New InCardCreditRedeemPendingDataTable(ds.Tables("InCardCreditRedeemPending")))
            End If
            If (Not (ds.Tables("ResubmitEIS")) Is Nothing) Then
                MyBase.Tables.Add(New ResubmitEISDataTable(ds.Tables("ResubmitEIS")))
            End If
            If (Not (ds.Tables("SST")) Is Nothing) Then
                MyBase.Tables.Add(New SSTDataTable(ds.Tables("SST")))
            End If
            If (Not (ds.Tables("LookupStock")) Is Nothing) Then
                MyBase.Tables.Add(New LookupStockDataTable(ds.Tables("LookupStock")))
            End If
            If (Not (ds.Tables("IncardErrorUploadRecord")) Is Nothing) Then
                MyBase.Tables.Add(New IncardErrorUploadRecordDataTable(ds.Tables("IncardErrorUploadRecord")))
            End If
            If (Not (ds.Tables("SysTerminalCounterShiftHist")) Is Nothing) Then
                MyBase.Tables.Add(New SysTerminalCounterShiftHistDataTable(ds.Tables("SysTerminalCounterShiftHist")))
            End If
            If (Not (ds.Tables("AcScanVoucher")) Is Nothing) Then
                MyBase.Tables.Add(New AcScanVoucherDataTable(ds.Tables("AcScanVoucher")))
            End If
            If (Not (ds.Tables("AcFAQM")) Is Nothing) Then
                MyBase.Tables.Add(New AcFAQMDataTable(ds.Tables("AcFAQM")))
            End If
            If (Not (ds.Tables("AcFAQProduct")) Is Nothing) Then
                MyBase.Tables.Add(New AcFAQProductDataTable(ds.Tables("AcFAQProduct")))
            End If
            If (Not (ds.Tables("AcFAQCat")) Is Nothing) Then
                MyBase.Tables.Add(New AcFAQCatDataTable(ds.Tables("AcFAQCat")))
            End If
            If (Not (ds.Tables("AcFAQImg")) Is Nothing) Then
                MyBase.Tables.Add(New AcFAQIMGDataTable(ds.Tables("AcFAQImg")))
            End If
            If (Not (ds.Tables("AcFAQD")) Is Nothing) Then
                MyBase.Tables.Add(New AcFAQDDataTable(ds.Tables("AcFAQD")))
            End If
            If (Not (ds.Tables("AcMultiReport")) Is Nothing) Then
                MyBase.Tables.Add(New AcMultiReportDataTable(ds.Tables("AcMultiReport")))
            End If
            If (Not (ds.Tables("StampRedeemList")) Is Nothing) Then
                MyBase.Tables.Add(New StampRedeemListDataTable(ds.Tables("StampRedeemList")))
            End If
            If (Not (ds.Tables("IncardVoucherList")) Is Nothing) Then
                MyBase.Tables.Add(New IncardVoucherListDataTable(ds.Tables("IncardVoucherList")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            Me.InitExpressions
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Supervisor() As SupervisorDataTable
        Get
            Return Me.tableSupervisor
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Cashier() As CashierDataTable
        Get
            Return Me.tableCashier
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AcSm() As AcSmDataTable
        Get
            Return Me.tableAcSm
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AcStkAll() As AcStkAllDataTable
        Get
            Return Me.tableAcStkAll
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TableStatus() As TableStatusDataTable
        Get
            Return Me.tableTableStatus
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property OpenSales() As OpenSalesDataTable
        Get
            Return Me.tableOpenSales
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AcPersonal() As AcPersonalDataTable
        Get
            Return Me.tableAcPersonal
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AcCard() As AcCardDataTable
        Get
            Return Me.tableAcCard
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Terminal() As TerminalDataTable
        Get
            Return Me.tableTerminal
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SysModule() As SysModuleDataTable
        Get
            Return Me.tableSysModule
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AcPosMenu() As AcPosMenuDataTable
        Get
            Return Me.tableAcPosMenu
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property OutOfStock() As OutOfStockDataTable
        Get
            Return Me.tableOutOfStock
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SelectedTable() As SelectedTableDataTable
        Get
            Return Me.tableSelectedTable
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AcPosTable() As AcPosTableDataTable
        Get
            Return Me.tableAcPosTable
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SalesDetail() As SalesDetailDataTable
        Get
            Return Me.tableSalesDetail
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property vwSearchProgressList() As vwSearchProgressListDataTable
        Get
            Return Me.tablevwSearchProgressList
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property vwSearchWaitList() As vwSearchWaitListDataTable
        Get
            Return Me.tablevwSearchWaitList
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property vwSplitDetail() As vwSplitDetailDataTable
        Get
            Return Me.tablevwSplitDetail
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property vwSplitMaster() As vwSplitMasterDataTable
        Get
            Return Me.tablevwSplitMaster
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property vwSplitDetailFilter() As vwSplitDetailFilterDataTable
        Get
            Return Me.tablevwSplitDetailFilter
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AcTimeAttend() As AcTimeAttendDataTable
        Get
            Return Me.tableAcTimeAttend
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AcStkAllImport() As AcStkAllImportDataTable
        Get
            Return Me.tableAcStkAllImport
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AcModifierGroup() As AcModifierGroupDataTable
        Get
            Return Me.tableAcModifierGroup
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SysTerminalCounterHist() As SysTerminalCounterHistDataTable
        Get
            Return Me.tableSysTerminalCounterHist
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AcTimeAttendList() As AcTimeAttendListDataTable
        Get
            Return Me.tableAcTimeAttendList
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AcPayment() As AcPaymentDataTable
        Get
            Return Me.tableAcPayment
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AcDiscountReason() As AcDiscountReasonDataTable
        Get
            Return Me.tableAcDiscountReason
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Member() As MemberDataTable
        Get
            Return Me.tableMember
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property RedeemStock() As RedeemStockDataTable
        Get
            Return Me.tableRedeemStock
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property LastSellingPrice() As LastSellingPriceDataTable
        Get
            Return Me.tableLastSellingPrice
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AcGstTax() As AcGstTaxDataTable
        Get
            Return Me.tableAcGstTax
        End Get
    End Property
    
End Class
