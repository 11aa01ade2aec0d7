'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("FNBDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class FNBDataSet
    Inherits Global.System.Data.DataSet
    
    Private tableAcCSM As AcCSMDataTable
    
    Private tableSysCompanyProfile As SysCompanyProfileDataTable
    
    Private tableSysSetting As SysSettingDataTable
    
    Private tableAcDefAcc As AcDefAccDataTable
    
    Private tableAcSm As AcSmDataTable
    
    Private tableAcCshInOut As AcCshInOutDataTable
    
    Private tableAcPosCatMenu As AcPosCatMenuDataTable
    
    Private tableAcPosSection As AcPosSectionDataTable
    
    Private tableAcPosTable As AcPosTableDataTable
    
    Private tableAcPosReservation As AcPosReservationDataTable
    
    Private tableAcCshCnt As AcCshCntDataTable
    
    Private tableAcCSD As AcCSDDataTable
    
    Private tableAcCat As AcCatDataTable
    
    Private tableAcStkAll As AcStkAllDataTable
    
    Private tableAcMultiPrinter As AcMultiPrinterDataTable
    
    Private tableAcPersonal As AcPersonalDataTable
    
    Private tableAcPosItemMenu As AcPosItemMenuDataTable
    
    Private tableSysDocNo As SysDocNoDataTable
    
    Private tableAcPosMenu As AcPosMenuDataTable
    
    Private tableAcModifierGroup As AcModifierGroupDataTable
    
    Private tableAcModifier As AcModifierDataTable
    
    Private tableSysReportFormat As SysReportFormatDataTable
    
    Private tableSysReportList As SysReportListDataTable
    
    Private tableSysReportSelection As SysReportSelectionDataTable
    
    Private tableAcUom As AcUomDataTable
    
    Private tableAcCategory As AcCategoryDataTable
    
    Private tableAcGroup As AcGroupDataTable
    
    Private tableAcColour As AcColourDataTable
    
    Private tableAcSize As AcSizeDataTable
    
    Private tableAcBrand As AcBrandDataTable
    
    Private tableAcStk As AcStkDataTable
    
    Private tableAcStkAdjM As AcStkAdjMDataTable
    
    Private tableAcStkAdjD As AcStkAdjDDataTable
    
    Private tableAcCreditCrd As AcCreditCrdDataTable
    
    Private tableAcCreditController As AcCreditControllerDataTable
    
    Private tableAcDeposit As AcDepositDataTable
    
    Private tableAcTimeAttend As AcTimeAttendDataTable
    
    Private tableAcDiscount As AcDiscountDataTable
    
    Private tableAcCSMPayment As AcCSMPaymentDataTable
    
    Private tableAcCshCntD As AcCshCntDDataTable
    
    Private tableAcCSMStaffMeal As AcCSMStaffMealDataTable
    
    Private tableAcCSDStaffMeal As AcCSDStaffMealDataTable
    
    Private tableCustomize_Topup As Customize_TopupDataTable
    
    Private tableCustomize_Transaction As Customize_TransactionDataTable
    
    Private tableVloy_mt_CardType As Vloy_mt_CardTypeDataTable
    
    Private tableVloy_mt_Member As Vloy_mt_MemberDataTable
    
    Private tableAcFormSetting As AcFormSettingDataTable
    
    Private tableAcCSDPromotionType As AcCSDPromotionTypeDataTable
    
    Private tableAcCard As AcCardDataTable
    
    Private tableAcDatabase As AcDatabaseDataTable
    
    Private tableAcInCardRenew As AcInCardRenewDataTable
    
    Private tableAcCSDStockRemark As AcCSDStockRemarkDataTable
    
    Private tableSysLogTrxErr As SysLogTrxErrDataTable
    
    Private tableAcCSMMifareTrx As AcCSMMifareTrxDataTable
    
    Private tableAcCSDCheck As AcCSDCheckDataTable
    
    Private tableAcCSMCheck As AcCSMCheckDataTable
    
    Private tableAcMemberPointRedemptionM As AcMemberPointRedemptionMDataTable
    
    Private tableAcMemberPointRedemptionD As AcMemberPointRedemptionDDataTable
    
    Private tableAcCSMInCardPrePaidTrx As AcCSMInCardPrePaidTrxDataTable
    
    Private tableAcCIM As AcCIMDataTable
    
    Private tableAcCID As AcCIDDataTable
    
    Private tableAcCIDSerial As AcCIDSerialDataTable
    
    Private tableAcCSDSerial As AcCSDSerialDataTable
    
    Private tableAcCSMINCardStampTrx As AcCSMINCardStampTrxDataTable
    
    Private tableAcMemberPointRedemptionDSerial As AcMemberPointRedemptionDSerialDataTable
    
    Private tableAcCSMOnlineOrder As AcCSMOnlineOrderDataTable
    
    Private tableAcPromotionTransaction As AcPromotionTransactionDataTable
    
    Private tableSysLogEWalletTrx As SysLogEWalletTrxDataTable
    
    Private tableSysLogGivadoWebAPIRequest As SysLogGivadoWebAPIRequestDataTable
    
    Private tableSysLogCreditCardTerminal As SysLogCreditCardTerminalDataTable
    
    Private tableSysLogCreditCardTerminalFieldData As SysLogCreditCardTerminalFieldDataDataTable
    
    Private tableAcINCardPointExpiry As AcINCardPointExpiryDataTable
    
    Private tableAcPersonalFingerPrint As AcPersonalFingerPrintDataTable
    
    Private tableAcCSMSurveyResult As AcCSMSurveyResultDataTable
    
    Private tableAcCSMRazerMerchantServices As AcCSMRazerMerchantServicesDataTable
    
    Private tableSysLogRMSTNGTerminal As SysLogRMSTNGTerminalDataTable
    
    Private tableAcRazerRMSUploadTNGTrxRecords As AcRazerRMSUploadTNGTrxRecordsDataTable
    
    Private tableAcPOSCashBankInD As AcPOSCashBankInDDataTable
    
    Private tableAcPOSCashBankInM As AcPOSCashBankInMDataTable
    
    Private tableAcRazerRMSExceptionalTrxRecords As AcRazerRMSExceptionalTrxRecordsDataTable
    
    Private tableAcCSDItemBonusPointPlan As AcCSDItemBonusPointPlanDataTable
    
    Private tableSysLogINCardAPI As SysLogINCardAPIDataTable
    
    Private tableAcXilnexSalesSubmit As AcXilnexSalesSubmitDataTable
    
    Private tableAcXilnexSalesSubmitHist As AcXilnexSalesSubmitHistDataTable
    
    Private relationFK_AcMemberPointRedemptionD_AcMemberPointRedemptionM As Global.System.Data.DataRelation
    
    Private relationAcCSM_AcCSD As Global.System.Data.DataRelation
    
    Private relationAcCSMOnlineOrder_AcCSD As Global.System.Data.DataRelation
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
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
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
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
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            Me.InitExpressions
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AcCSM() As AcCSMDataTable
        Get
            Return Me.tableAcCSM
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SysCompanyProfile() As SysCompanyProfileDataTable
        Get
            Return Me.tableSysCompanyProfile
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SysSetting() As SysSettingDataTable
        Get
            Return Me.tableSysSetting
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AcDefAcc() As AcDefAccDataTable
        Get
            Return Me.tableAcDefAcc
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AcSm() As AcSmDataTable
        Get
            Return Me.tableAcSm
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AcCshInOut() As AcCshInOutDataTable
        Get
            Return Me.tableAcCshInOut
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AcPosCatMenu() As AcPosCatMenuDataTable
        Get
            Return Me.tableAcPosCatMenu
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AcPosSection() As AcPosSectionDataTable
        Get
            Return Me.tableAcPosSection
        End Get
    End Property
    
End Class
