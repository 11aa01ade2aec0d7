Option Strict Off
Option Explicit On

Partial Public Class LookUpDataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AcINCardStamp() As AcINCardStampDataTable
        Get
            Return Me.tableAcINCardStamp
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property InCardCreditRedeemPending() As InCardCreditRedeemPendingDataTable
        Get
            Return Me.tableInCardCreditRedeemPending
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"), _
     Global.System.ComponentModel.Browsable(false), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ResubmitEIS() As ResubmitEISDataTable
        Get
            Return Me.tableResubmitEIS
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"), _
     Global.System.ComponentModel.Browsable(false), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public ReadOnly Property SST() As SSTDataTable
        Get
            Return Me.tableSST
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"), _
     Global.System.ComponentModel.Browsable(false), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property LookupStock() As LookupStockDataTable
        Get
            Return Me.tableLookupStock
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"), _
     Global.System.ComponentModel.Browsable(false), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public ReadOnly Property IncardErrorUploadRecord() As IncardErrorUploadRecordDataTable
        Get
            Return Me.tableIncardErrorUploadRecord
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"), _
     Global.System.ComponentModel.Browsable(false), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public ReadOnly Property SysTerminalCounterShiftHist() As SysTerminalCounterShiftHistDataTable
        Get
            Return Me.tableSysTerminalCounterShiftHist
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"), _
     Global.System.ComponentModel.Browsable(false), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public ReadOnly Property AcScanVoucher() As AcScanVoucherDataTable
        Get
            Return Me.tableAcScanVoucher
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"), _
     Global.System.ComponentModel.Browsable(false), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public ReadOnly Property AcFAQM() As AcFAQMDataTable
        Get
            Return Me.tableAcFAQM
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"), _
     Global.System.ComponentModel.Browsable(false), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public ReadOnly Property AcFAQProduct() As AcFAQProductDataTable
        Get
            Return Me.tableAcFAQProduct
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"), _
     Global.System.ComponentModel.Browsable(false), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public ReadOnly Property AcFAQCat() As AcFAQCatDataTable
        Get
            Return Me.tableAcFAQCat
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"), _
     Global.System.ComponentModel.Browsable(false), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public ReadOnly Property AcFAQIMG() As AcFAQIMGDataTable
        Get
            Return Me.tableAcFAQIMG
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"), _
     Global.System.ComponentModel.Browsable(false), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public ReadOnly Property AcFAQD() As AcFAQDDataTable
        Get
            Return Me.tableAcFAQD
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AcMultiReport() As AcMultiReportDataTable
        Get
            Return Me.tableAcMultiReport
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property StampRedeemList() As StampRedeemListDataTable
        Get
            Return Me.tableStampRedeemList
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property IncardVoucherList() As IncardVoucherListDataTable
        Get
            Return Me.tableIncardVoucherList
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"), _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
   Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"), _
   Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As LookUpDataSet = CType(MyBase.Clone,LookUpDataSet)
        cln.InitVars
        cln.InitExpressions
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
            ds.ReadXml(reader)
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
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

End Class
