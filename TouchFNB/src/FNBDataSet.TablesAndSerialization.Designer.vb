Partial Public Class FNBDataSet
  Inherits Global.System.Data.DataSet
  
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SysLogCreditCardTerminalFieldData() As SysLogCreditCardTerminalFieldDataDataTable
        Get
            Return Me.tableSysLogCreditCardTerminalFieldData
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AcINCardPointExpiry() As AcINCardPointExpiryDataTable
        Get
            Return Me.tableAcINCardPointExpiry
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AcPersonalFingerPrint() As AcPersonalFingerPrintDataTable
        Get
            Return Me.tableAcPersonalFingerPrint
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AcCSMSurveyResult() As AcCSMSurveyResultDataTable
        Get
            Return Me.tableAcCSMSurveyResult
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AcCSMRazerMerchantServices() As AcCSMRazerMerchantServicesDataTable
        Get
            Return Me.tableAcCSMRazerMerchantServices
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SysLogRMSTNGTerminal() As SysLogRMSTNGTerminalDataTable
        Get
            Return Me.tableSysLogRMSTNGTerminal
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AcRazerRMSUploadTNGTrxRecords() As AcRazerRMSUploadTNGTrxRecordsDataTable
        Get
            Return Me.tableAcRazerRMSUploadTNGTrxRecords
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AcPOSCashBankInD() As AcPOSCashBankInDDataTable
        Get
            Return Me.tableAcPOSCashBankInD
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AcPOSCashBankInM() As AcPOSCashBankInMDataTable
        Get
            Return Me.tableAcPOSCashBankInM
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AcRazerRMSExceptionalTrxRecords() As AcRazerRMSExceptionalTrxRecordsDataTable
        Get
            Return Me.tableAcRazerRMSExceptionalTrxRecords
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AcCSDItemBonusPointPlan() As AcCSDItemBonusPointPlanDataTable
        Get
            Return Me.tableAcCSDItemBonusPointPlan
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SysLogINCardAPI() As SysLogINCardAPIDataTable
        Get
            Return Me.tableSysLogINCardAPI
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AcXilnexSalesSubmit() As AcXilnexSalesSubmitDataTable
        Get
            Return Me.tableAcXilnexSalesSubmit
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AcXilnexSalesSubmitHist() As AcXilnexSalesSubmitHistDataTable
        Get
            Return Me.tableAcXilnexSalesSubmitHist
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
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
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As FNBDataSet = CType(MyBase.Clone,FNBDataSet)
        cln.InitVars
        cln.InitExpressions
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
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("AcCSM")) Is Nothing) Then
                MyBase.Tables.Add(New AcCSMDataTable(ds.Tables("AcCSM")))
            End If
            If (Not (ds.Tables("SysCompanyProfile")) Is Nothing) Then
                MyBase.Tables.Add(New SysCompanyProfileDataTable(ds.Tables("SysCompanyProfile")))
            End If
            If (Not (ds.Tables("SysSetting")) Is Nothing) Then
                MyBase.Tables.Add(New SysSettingDataTable(ds.Tables("SysSetting")))
            End If
            If (Not (ds.Tables("AcDefAcc")) Is Nothing) Then
                MyBase.Tables.Add(New AcDefAccDataTable(ds.Tables("AcDefAcc")))
            End If
            If (Not (ds.Tables("AcSm")) Is Nothing) Then
                MyBase.Tables.Add(New AcSmDataTable(ds.Tables("AcSm")))
            End If
            If (Not (ds.Tables("AcCshInOut")) Is Nothing) Then
                MyBase.Tables.Add(New AcCshInOutDataTable(ds.Tables("AcCshInOut")))
            End If
            If (Not (ds.Tables("AcPosCatMenu")) Is Nothing) Then
                MyBase.Tables.Add(New AcPosCatMenuDataTable(ds.Tables("AcPosCatMenu")))
            End If
            If (Not (ds.Tables("AcPosSection")) Is Nothing) Then
                MyBase.Tables.Add(New AcPosSectionDataTable(ds.Tables("AcPosSection")))
            End If
            If (Not (ds.Tables("AcPosTable")) Is Nothing) Then
                MyBase.Tables.Add(New AcPosTableDataTable(ds.Tables("AcPosTable")))
            End If
            If (Not (ds.Tables("AcPosReservation")) Is Nothing) Then
                MyBase.Tables.Add(New AcPosReservationDataTable(ds.Tables("AcPosReservation")))
            End If
            If (Not (ds.Tables("AcCshCnt")) Is Nothing) Then
                MyBase.Tables.Add(New AcCshCntDataTable(ds.Tables("AcCshCnt")))
            End If
            If (Not (ds.Tables("AcCSD")) Is Nothing) Then
                MyBase.Tables.Add(New AcCSDDataTable(ds.Tables("AcCSD")))
            End If
            If (Not (ds.Tables("AcCat")) Is Nothing) Then
                MyBase.Tables.Add(New AcCatDataTable(ds.Tables("AcCat")))
            End If
            If (Not (ds.Tables("AcStkAll")) Is Nothing) Then
                MyBase.Tables.Add(New AcStkAllDataTable(ds.Tables("AcStkAll")))
            End If
            If (Not (ds.Tables("AcMultiPrinter")) Is Nothing) Then
                MyBase.Tables.Add(New AcMultiPrinterDataTable(ds.Tables("AcMultiPrinter")))
            End If
            If (Not (ds.Tables("AcPersonal")) Is Nothing) Then
                MyBase.Tables.Add(New AcPersonalDataTable(ds.Tables("AcPersonal")))
            End If
            If (Not (ds.Tables("AcPosItemMenu")) Is Nothing) Then
                MyBase.Tables.Add(New AcPosItemMenuDataTable(ds.Tables("AcPosItemMenu")))
            End If
            If (Not (ds.Tables("SysDocNo")) Is Nothing) Then
                MyBase.Tables.Add(New SysDocNoDataTable(ds.Tables("SysDocNo")))
            End If
            If (Not (ds.Tables("AcPosMenu")) Is Nothing) Then
                MyBase.Tables.Add(New AcPosMenuDataTable(ds.Tables("AcPosMenu")))
            End If
            If (Not (ds.Tables("AcModifierGroup")) Is Nothing) Then
                MyBase.Tables.Add(New AcModifierGroupDataTable(ds.Tables("AcModifierGroup")))
            End If
            If (Not (ds.Tables("AcModifier")) Is Nothing) Then
                MyBase.Tables.Add(New AcModifierDataTable(ds.Tables("AcModifier")))
            End If
            If (Not (ds.Tables("SysReportFormat")) Is Nothing) Then
                MyBase.Tables.Add(New SysReportFormatDataTable(ds.Tables("SysReportFormat")))
            End If
            If (Not (ds.Tables("SysReportList")) Is Nothing) Then
                MyBase.Tables.Add(New SysReportListDataTable(ds.Tables("SysReportList")))
            End If
            If (Not (ds.Tables("SysReportSelection")) Is Nothing) Then
                MyBase.Tables.Add(New SysReportSelectionDataTable(ds.Tables("SysReportSelection")))
            End If
            If (Not (ds.Tables("AcUom")) Is Nothing) Then
                MyBase.Tables.Add(New AcUomDataTable(ds.Tables("AcUom")))
            End If
            If (Not (ds.Tables("AcCategory")) Is Nothing) Then
                MyBase.Tables.Add(New AcCategoryDataTable(ds.Tables("AcCategory")))
            End If
            If (Not (ds.Tables("AcGroup")) Is Nothing) Then
                MyBase.Tables.Add(New AcGroupDataTable(ds.Tables("AcGroup")))
            End If
            If (Not (ds.Tables("AcColour")) Is Nothing) Then
                MyBase.Tables.Add(New AcColourDataTable(ds.Tables("AcColour")))
            End If
            If (Not (ds.Tables("AcSize")) Is Nothing) Then
                MyBase.Tables.Add(New AcSizeDataTable(ds.Tables("AcSize")))
            End If
            If (Not (ds.Tables("AcBrand")) Is Nothing) Then
                MyBase.Tables.Add(New AcBrandDataTable(ds.Tables("AcBrand")))
            End If
            If (Not (ds.Tables("AcStk")) Is Nothing) Then
                MyBase.Tables.Add(New AcStkDataTable(ds.Tables("AcStk")))
            End If
            If (Not (ds.Tables("AcStkAdjM")) Is Nothing) Then
                MyBase.Tables.Add(New AcStkAdjMDataTable(ds.Tables("AcStkAdjM")))
            End If
            If (Not (ds.Tables("AcStkAdjD")) Is Nothing) Then
                MyBase.Tables.Add(New AcStkAdjDDataTable(ds.Tables("AcStkAdjD")))
            End If
            If (Not (ds.Tables("AcCreditCrd")) Is Nothing) Then
                MyBase.Tables.Add(New AcCreditCrdDataTable(ds.Tables("AcCreditCrd")))
            End If
            If (Not (ds.Tables("AcCreditController")) Is Nothing) Then
                MyBase.Tables.Add(New AcCreditControllerDataTable(ds.Tables("AcCreditController")))
            End If
            If (Not (ds.Tables("AcDeposit")) Is Nothing) Then
                MyBase.Tables.Add(New AcDepositDataTable(ds.Tables("AcDeposit")))
            End If
            If (Not (ds.Tables("AcTimeAttend")) Is Nothing) Then
                MyBase.Tables.Add(New AcTimeAttendDataTable(ds.Tables("AcTimeAttend")))
            End If
            If (Not (ds.Tables("AcDiscount")) Is Nothing) Then
                MyBase.Tables.Add(New AcDiscountDataTable(ds.Tables("AcDiscount")))
            End If
            If (Not (ds.Tables("AcCSMPayment")) Is Nothing) Then
                MyBase.Tables.Add(New AcCSMPaymentDataTable(ds.Tables("AcCSMPayment")))
            End If
            If (Not (ds.Tables("AcCshCntD")) Is Nothing) Then
                MyBase.Tables.Add(New AcCshCntDDataTable(ds.Tables("AcCshCntD")))
            End If
            If (Not (ds.Tables("AcCSMStaffMeal")) Is Nothing) Then
                MyBase.Tables.Add(New AcCSMStaffMealDataTable(ds.Tables("AcCSMStaffMeal")))
            End If
            If (Not (ds.Tables("AcCSDStaffMeal")) Is Nothing) Then
                MyBase.Tables.Add(New AcCSDStaffMealDataTable(ds.Tables("AcCSDStaffMeal")))
            End If
            If (Not (ds.Tables("Customize_Topup")) Is Nothing) Then
                MyBase.Tables.Add(New Customize_TopupDataTable(ds.Tables("Customize_Topup")))
            End If
            If (Not (ds.Tables("Customize_Transaction")) Is Nothing) Then
                MyBase.Tables.Add(New Customize_TransactionDataTable(ds.Tables("Customize_Transaction")))
            End If
            If (Not (ds.Tables("Vloy_mt_CardType")) Is Nothing) Then
                MyBase.Tables.Add(New Vloy_mt_CardTypeDataTable(ds.Tables("Vloy_mt_CardType")))
            End If
            If (Not (ds.Tables("Vloy_mt_Member")) Is Nothing) Then
                MyBase.Tables.Add(New Vloy_mt_MemberDataTable(ds.Tables("Vloy_mt_Member")))
            End If
            If (Not (ds.Tables("AcFormSetting")) Is Nothing) Then
                MyBase.Tables.Add(New AcFormSettingDataTable(ds.Tables("AcFormSetting")))
            End If
            If (Not (ds.Tables("AcCSDPromotionType")) Is Nothing) Then
                MyBase.Tables.Add(New AcCSDPromotionTypeDataTable(ds.Tables("AcCSDPromotionType")))
            End If
            If (Not (ds.Tables("AcCard")) Is Nothing) Then
                MyBase.Tables.Add(New AcCardDataTable(ds.Tables("AcCard")))
            End If
            If (Not (ds.Tables("AcDatabase")) Is Nothing) Then
                MyBase.Tables.Add(New AcDatabaseDataTable(ds.Tables("AcDatabase")))
            End If
            If (Not (ds.Tables("AcInCardRenew")) Is Nothing) Then
                MyBase.Tables.Add(New AcInCardRenewDataTable(ds.Tables("AcInCardRenew")))
            End If
            If (Not (ds.Tables("AcCSDStockRemark")) Is Nothing) Then
                MyBase.Tables.Add(New AcCSDStockRemarkDataTable(ds.Tables("AcCSDStockRemark")))
            End If
            If (Not (ds.Tables("SysLogTrxErr")) Is Nothing) Then
                MyBase.Tables.Add(New SysLogTrxErrDataTable(ds.Tables("SysLogTrxErr")))
            End If
            If (Not (ds.Tables("AcCSMMifareTrx")) Is Nothing) Then
                MyBase.Tables.Add(New AcCSMMifareTrxDataTable(ds.Tables("AcCSMMifareTrx")))
            End If
            If (Not (ds.Tables("AcCSDCheck")) Is Nothing) Then
                MyBase.Tables.Add(New AcCSDCheckDataTable(ds.Tables("AcCSDCheck")))
            End If
            If (Not (ds.Tables("AcCSMCheck")) Is Nothing) Then
                MyBase.Tables.Add(New AcCSMCheckDataTable(ds.Tables("AcCSMCheck")))
            End If
            If (Not (ds.Tables("AcMemberPointRedemptionM")) Is Nothing) Then
                MyBase.Tables.Add(New AcMemberPointRedemptionMDataTable(ds.Tables("AcMemberPointRedemptionM")))
            End If
            If (Not (ds.Tables("AcMemberPointRedemptionD")) Is Nothing) Then
                MyBase.Tables.Add(New AcMemberPointRedemptionDDataTable(ds.Tables("AcMemberPointRedemptionD")))
            End If
            If (Not (ds.Tables("AcCSMInCardPrePaidTrx")) Is Nothing) Then
                MyBase.Tables.Add(New AcCSMInCardPrePaidTrxDataTable(ds.Tables("AcCSMInCardPrePaidTrx")))
            End If
            If (Not (ds.Tables("AcCIM")) Is Nothing) Then
                MyBase.Tables.Add(New AcCIMDataTable(ds.Tables("AcCIM")))
            End If
            If (Not (ds.Tables("AcCID")) Is Nothing) Then
                MyBase.Tables.Add(New AcCIDDataTable(ds.Tables("AcCID")))
            End If
            If (Not (ds.Tables("AcCIDSerial")) Is Nothing) Then
                MyBase.Tables.Add(New AcCIDSerialDataTable(ds.Tables("AcCIDSerial")))
            End If
            If (Not (ds.Tables("AcCSDSerial")) Is Nothing) Then
                MyBase.Tables.Add(New AcCSDSerialDataTable(ds.Tables("AcCSDSerial")))
            End If
            If (Not (ds.Tables("AcCSMINCardStampTrx")) Is Nothing) Then
                MyBase.Tables.Add(New AcCSMINCardStampTrxDataTable(ds.Tables("AcCSMINCardStampTrx")))
            End If
            If (Not (ds.Tables("AcMemberPointRedemptionDSerial")) Is Nothing) Then
                MyBase.Tables.Add(New AcMemberPointRedemptionDSerialDataTable(ds.Tables("AcMemberPointRedemptionDSerial")))
            End If
            If (Not (ds.Tables("AcCSMOnlineOrder")) Is Nothing) Then
                MyBase.Tables.Add(New AcCSMOnlineOrderDataTable(ds.Tables("AcCSMOnlineOrder")))
            End If
            If (Not (ds.Tables("AcPromotionTransaction")) Is Nothing) Then
                MyBase.Tables.Add(New AcPromotionTransactionDataTable(ds.Tables("AcPromotionTransaction")))
            End If
            If (Not (ds.Tables("SysLogEWalletTrx")) Is Nothing) Then
                MyBase.Tables.Add(New SysLogEWalletTrxDataTable(ds.Tables("SysLogEWalletTrx")))
            End If
            If (Not (ds.Tables("SysLogGivadoWebAPIRequest")) Is Nothing) Then
                MyBase.Tables.Add(New SysLogGivadoWebAPIRequestDataTable(ds.Tables("SysLogGivadoWebAPIRequest")))
            End If
            If (Not (ds.Tables("SysLogCreditCardTerminal")) Is Nothing) Then
                MyBase.Tables.Add(New SysLogCreditCardTerminalDataTable(ds.Tables("SysLogCreditCardTerminal")))
            End If
            If (Not (ds.Tables("SysLogCreditCardTerminalFieldData")) Is Nothing) Then
                MyBase.Tables.Add(New SysLogCreditCardTerminalFieldDataDataTable(ds.Tables("SysLogCreditCardTerminalFieldData")))
            End If
            If (Not (ds.Tables("AcINCardPointExpiry")) Is Nothing) Then
                MyBase.Tables.Add(New AcINCardPointExpiryDataTable(ds.Tables("AcINCardPointExpiry")))
            End If
            If (Not (ds.Tables("AcPersonalFingerPrint")) Is Nothing) Then
                MyBase.Tables.Add(New AcPersonalFingerPrintDataTable(ds.Tables("AcPersonalFingerPrint")))
            End If
            If (Not (ds.Tables("AcCSMSurveyResult")) Is Nothing) Then
                MyBase.Tables.Add(New AcCSMSurveyResultDataTable(ds.Tables("AcCSMSurveyResult")))
            End If
            If (Not (ds.Tables("AcCSMRazerMerchantServices")) Is Nothing) Then
                MyBase.Tables.Add(New AcCSMRazerMerchantServicesDataTable(ds.Tables("AcCSMRazerMerchantServices")))
            End If
            If (Not (ds.Tables("SysLogRMSTNGTerminal")) Is Nothing) Then
                MyBase.Tables.Add(New SysLogRMSTNGTerminalDataTable(ds.Tables("SysLogRMSTNGTerminal")))
            End If
            If (Not (ds.Tables("AcRazerRMSUploadTNGTrxRecords")) Is Nothing) Then
                MyBase.Tables.Add(New AcRazerRMSUploadTNGTrxRecordsDataTable(ds.Tables("AcRazerRMSUploadTNGTrxRecords")))
            End If
            If (Not (ds.Tables("AcPOSCashBankInD")) Is Nothing) Then
                MyBase.Tables.Add(New AcPOSCashBankInDDataTable(ds.Tables("AcPOSCashBankInD")))
            End If
            If (Not (ds.Tables("AcPOSCashBankInM")) Is Nothing) Then
                MyBase.Tables.Add(New AcPOSCashBankInMDataTable(ds.Tables("AcPOSCashBankInM")))
            End If
            If (Not (ds.Tables("AcRazerRMSExceptionalTrxRecords")) Is Nothing) Then
                MyBase.Tables.Add(New AcRazerRMSExceptionalTrxRecordsDataTable(ds.Tables("AcRazerRMSExceptionalTrxRecords")))
            End If
            If (Not (ds.Tables("AcCSDItemBonusPointPlan")) Is Nothing) Then
                MyBase.Tables.Add(New AcCSDItemBonusPointPlanDataTable(ds.Tables("AcCSDItemBonusPointPlan")))
            End If
            If (Not (ds.Tables("SysLogINCardAPI")) Is Nothing) Then
                MyBase.Tables.Add(New SysLogINCardAPIDataTable(ds.Tables("SysLogINCardAPI")))
            End If
            If (Not (ds.Tables("AcXilnexSalesSubmit")) Is Nothing) Then
                MyBase.Tables.Add(New AcXilnexSalesSubmitDataTable(ds.Tables("AcXilnexSalesSubmit")))
            End If
            If (Not (ds.Tables("AcXilnexSalesSubmitHist")) Is Nothing) Then
                MyBase.Tables.Add(New AcXilnexSalesSubmitHistDataTable(ds.Tables("AcXilnexSalesSubmitHist")))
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
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
End Class
