Option Strict Off
Option Explicit On

Partial Public Class FNBDataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableAcCSM = CType(MyBase.Tables("AcCSM"),AcCSMDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcCSM) Is Nothing) Then
                Me.tableAcCSM.InitVars
            End If
        End If
        Me.tableSysCompanyProfile = CType(MyBase.Tables("SysCompanyProfile"),SysCompanyProfileDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSysCompanyProfile) Is Nothing) Then
                Me.tableSysCompanyProfile.InitVars
            End If
        End If
        Me.tableSysSetting = CType(MyBase.Tables("SysSetting"),SysSettingDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSysSetting) Is Nothing) Then
                Me.tableSysSetting.InitVars
            End If
        End If
        Me.tableAcDefAcc = CType(MyBase.Tables("AcDefAcc"),AcDefAccDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcDefAcc) Is Nothing) Then
                Me.tableAcDefAcc.InitVars
            End If
        End If
        Me.tableAcSm = CType(MyBase.Tables("AcSm"),AcSmDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcSm) Is Nothing) Then
                Me.tableAcSm.InitVars
            End If
        End If
        Me.tableAcCshInOut = CType(MyBase.Tables("AcCshInOut"),AcCshInOutDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcCshInOut) Is Nothing) Then
                Me.tableAcCshInOut.InitVars
            End If
        End If
        Me.tableAcPosCatMenu = CType(MyBase.Tables("AcPosCatMenu"),AcPosCatMenuDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcPosCatMenu) Is Nothing) Then
                Me.tableAcPosCatMenu.InitVars
            End If
        End If
        Me.tableAcPosSection = CType(MyBase.Tables("AcPosSection"),AcPosSectionDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcPosSection) Is Nothing) Then
                Me.tableAcPosSection.InitVars
            End If
        End If
        Me.tableAcPosTable = CType(MyBase.Tables("AcPosTable"),AcPosTableDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcPosTable) Is Nothing) Then
                Me.tableAcPosTable.InitVars
            End If
        End If
        Me.tableAcPosReservation = CType(MyBase.Tables("AcPosReservation"),AcPosReservationDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcPosReservation) Is Nothing) Then
                Me.tableAcPosReservation.InitVars
            End If
        End If
        Me.tableAcCshCnt = CType(MyBase.Tables("AcCshCnt"),AcCshCntDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcCshCnt) Is Nothing) Then
                Me.tableAcCshCnt.InitVars
            End If
        End If
        Me.tableAcCSD = CType(MyBase.Tables("AcCSD"),AcCSDDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcCSD) Is Nothing) Then
                Me.tableAcCSD.InitVars
            End If
        End If
        Me.tableAcCat = CType(MyBase.Tables("AcCat"),AcCatDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcCat) Is Nothing) Then
                Me.tableAcCat.InitVars
            End If
        End If
        Me.tableAcStkAll = CType(MyBase.Tables("AcStkAll"),AcStkAllDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcStkAll) Is Nothing) Then
                Me.tableAcStkAll.InitVars
            End If
        End If
        Me.tableAcMultiPrinter = CType(MyBase.Tables("AcMultiPrinter"),AcMultiPrinterDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcMultiPrinter) Is Nothing) Then
                Me.tableAcMultiPrinter.InitVars
            End If
        End If
        Me.tableAcPersonal = CType(MyBase.Tables("AcPersonal"),AcPersonalDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcPersonal) Is Nothing) Then
                Me.tableAcPersonal.InitVars
            End If
        End If
        Me.tableAcPosItemMenu = CType(MyBase.Tables("AcPosItemMenu"),AcPosItemMenuDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcPosItemMenu) Is Nothing) Then
                Me.tableAcPosItemMenu.InitVars
            End If
        End If
        Me.tableSysDocNo = CType(MyBase.Tables("SysDocNo"),SysDocNoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSysDocNo) Is Nothing) Then
                Me.tableSysDocNo.InitVars
            End If
        End If
        Me.tableAcPosMenu = CType(MyBase.Tables("AcPosMenu"),AcPosMenuDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcPosMenu) Is Nothing) Then
                Me.tableAcPosMenu.InitVars
            End If
        End If
        Me.tableAcModifierGroup = CType(MyBase.Tables("AcModifierGroup"),AcModifierGroupDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcModifierGroup) Is Nothing) Then
                Me.tableAcModifierGroup.InitVars
            End If
        End If
        Me.tableAcModifier = CType(MyBase.Tables("AcModifier"),AcModifierDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcModifier) Is Nothing) Then
                Me.tableAcModifier.InitVars
            End If
        End If
        Me.tableSysReportFormat = CType(MyBase.Tables("SysReportFormat"),SysReportFormatDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSysReportFormat) Is Nothing) Then
                Me.tableSysReportFormat.InitVars
            End If
        End If
        Me.tableSysReportList = CType(MyBase.Tables("SysReportList"),SysReportListDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSysReportList) Is Nothing) Then
                Me.tableSysReportList.InitVars
            End If
        End If
        Me.tableSysReportSelection = CType(MyBase.Tables("SysReportSelection"),SysReportSelectionDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSysReportSelection) Is Nothing) Then
                Me.tableSysReportSelection.InitVars
            End If
        End If
        Me.tableAcUom = CType(MyBase.Tables("AcUom"),AcUomDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcUom) Is Nothing) Then
                Me.tableAcUom.InitVars
            End If
        End If
        Me.tableAcCategory = CType(MyBase.Tables("AcCategory"),AcCategoryDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcCategory) Is Nothing) Then
                Me.tableAcCategory.InitVars
            End If
        End If
        Me.tableAcGroup = CType(MyBase.Tables("AcGroup"),AcGroupDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcGroup) Is Nothing) Then
                Me.tableAcGroup.InitVars
            End If
        End If
        Me.tableAcColour = CType(MyBase.Tables("AcColour"),AcColourDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcColour) Is Nothing) Then
                Me.tableAcColour.InitVars
            End If
        End If
        Me.tableAcSize = CType(MyBase.Tables("AcSize"),AcSizeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcSize) Is Nothing) Then
                Me.tableAcSize.InitVars
            End If
        End If
        Me.tableAcBrand = CType(MyBase.Tables("AcBrand"),AcBrandDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcBrand) Is Nothing) Then
                Me.tableAcBrand.InitVars
            End If
        End If
        Me.tableAcStk = CType(MyBase.Tables("AcStk"),AcStkDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcStk) Is Nothing) Then
                Me.tableAcStk.InitVars
            End If
        End If
        Me.tableAcStkAdjM = CType(MyBase.Tables("AcStkAdjM"),AcStkAdjMDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcStkAdjM) Is Nothing) Then
                Me.tableAcStkAdjM.InitVars
            End If
        End If
        Me.tableAcStkAdjD = CType(MyBase.Tables("AcStkAdjD"),AcStkAdjDDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcStkAdjD) Is Nothing) Then
                Me.tableAcStkAdjD.InitVars
            End If
        End If
        Me.tableAcCreditCrd = CType(MyBase.Tables("AcCreditCrd"),AcCreditCrdDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcCreditCrd) Is Nothing) Then
                Me.tableAcCreditCrd.InitVars
            End If
        End If
        Me.tableAcCreditController = CType(MyBase.Tables("AcCreditController"),AcCreditControllerDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcCreditController) Is Nothing) Then
                Me.tableAcCreditController.InitVars
            End If
        End If
        Me.tableAcDeposit = CType(MyBase.Tables("AcDeposit"),AcDepositDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcDeposit) Is Nothing) Then
                Me.tableAcDeposit.InitVars
            End If
        End If
        Me.tableAcTimeAttend = CType(MyBase.Tables("AcTimeAttend"),AcTimeAttendDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcTimeAttend) Is Nothing) Then
                Me.tableAcTimeAttend.InitVars
            End If
        End If
        Me.tableAcDiscount = CType(MyBase.Tables("AcDiscount"),AcDiscountDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcDiscount) Is Nothing) Then
                Me.tableAcDiscount.InitVars
            End If
        End If
        Me.tableAcCSMPayment = CType(MyBase.Tables("AcCSMPayment"),AcCSMPaymentDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcCSMPayment) Is Nothing) Then
                Me.tableAcCSMPayment.InitVars
            End If
        End If
        Me.tableAcCshCntD = CType(MyBase.Tables("AcCshCntD"),AcCshCntDDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcCshCntD) Is Nothing) Then
                Me.tableAcCshCntD.InitVars
            End If
        End If
        Me.tableAcCSMStaffMeal = CType(MyBase.Tables("AcCSMStaffMeal"),AcCSMStaffMealDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcCSMStaffMeal) Is Nothing) Then
                Me.tableAcCSMStaffMeal.InitVars
            End If
        End If
        Me.tableAcCSDStaffMeal = CType(MyBase.Tables("AcCSDStaffMeal"),AcCSDStaffMealDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcCSDStaffMeal) Is Nothing) Then
                Me.tableAcCSDStaffMeal.InitVars
            End If
        End If
        Me.tableCustomize_Topup = CType(MyBase.Tables("Customize_Topup"),Customize_TopupDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCustomize_Topup) Is Nothing) Then
                Me.tableCustomize_Topup.InitVars
            End If
        End If
        Me.tableCustomize_Transaction = CType(MyBase.Tables("Customize_Transaction"),Customize_TransactionDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCustomize_Transaction) Is Nothing) Then
                Me.tableCustomize_Transaction.InitVars
            End If
        End If
        Me.tableVloy_mt_CardType = CType(MyBase.Tables("Vloy_mt_CardType"),Vloy_mt_CardTypeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableVloy_mt_CardType) Is Nothing) Then
                Me.tableVloy_mt_CardType.InitVars
            End If
        End If
        Me.tableVloy_mt_Member = CType(MyBase.Tables("Vloy_mt_Member"),Vloy_mt_MemberDataTable)
        If (initTable = true) Then
            If (Not (Me.tableVloy_mt_Member) Is Nothing) Then
                Me.tableVloy_mt_Member.InitVars
            End If
        End If
        Me.tableAcFormSetting = CType(MyBase.Tables("AcFormSetting"),AcFormSettingDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcFormSetting) Is Nothing) Then
                Me.tableAcFormSetting.InitVars
            End If
        End If
        Me.tableAcCSDPromotionType = CType(MyBase.Tables("AcCSDPromotionType"),AcCSDPromotionTypeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcCSDPromotionType) Is Nothing) Then
                Me.tableAcCSDPromotionType.InitVars
            End If
        End If
        Me.tableAcCard = CType(MyBase.Tables("AcCard"),AcCardDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcCard) Is Nothing) Then
                Me.tableAcCard.InitVars
            End If
        End If
        Me.tableAcDatabase = CType(MyBase.Tables("AcDatabase"),AcDatabaseDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcDatabase) Is Nothing) Then
                Me.tableAcDatabase.InitVars
            End If
        End If
        Me.tableAcInCardRenew = CType(MyBase.Tables("AcInCardRenew"),AcInCardRenewDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcInCardRenew) Is Nothing) Then
                Me.tableAcInCardRenew.InitVars
            End If
        End If
        Me.tableAcCSDStockRemark = CType(MyBase.Tables("AcCSDStockRemark"),AcCSDStockRemarkDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcCSDStockRemark) Is Nothing) Then
                Me.tableAcCSDStockRemark.InitVars
            End If
        End If
        Me.tableSysLogTrxErr = CType(MyBase.Tables("SysLogTrxErr"),SysLogTrxErrDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSysLogTrxErr) Is Nothing) Then
                Me.tableSysLogTrxErr.InitVars
            End If
        End If
        Me.tableAcCSMMifareTrx = CType(MyBase.Tables("AcCSMMifareTrx"),AcCSMMifareTrxDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcCSMMifareTrx) Is Nothing) Then
                Me.tableAcCSMMifareTrx.InitVars
            End If
        End If
        Me.tableAcCSDCheck = CType(MyBase.Tables("AcCSDCheck"),AcCSDCheckDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcCSDCheck) Is Nothing) Then
                Me.tableAcCSDCheck.InitVars
            End If
        End If
        Me.tableAcCSMCheck = CType(MyBase.Tables("AcCSMCheck"),AcCSMCheckDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcCSMCheck) Is Nothing) Then
                Me.tableAcCSMCheck.InitVars
            End If
        End If
        Me.tableAcMemberPointRedemptionM = CType(MyBase.Tables("AcMemberPointRedemptionM"),AcMemberPointRedemptionMDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcMemberPointRedemptionM) Is Nothing) Then
                Me.tableAcMemberPointRedemptionM.InitVars
            End If
        End If
        Me.tableAcMemberPointRedemptionD = CType(MyBase.Tables("AcMemberPointRedemptionD"),AcMemberPointRedemptionDDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcMemberPointRedemptionD) Is Nothing) Then
                Me.tableAcMemberPointRedemptionD.InitVars
            End If
        End If
        Me.tableAcCSMInCardPrePaidTrx = CType(MyBase.Tables("AcCSMInCardPrePaidTrx"),AcCSMInCardPrePaidTrxDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcCSMInCardPrePaidTrx) Is Nothing) Then
                Me.tableAcCSMInCardPrePaidTrx.InitVars
            End If
        End If
        Me.tableAcCIM = CType(MyBase.Tables("AcCIM"),AcCIMDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcCIM) Is Nothing) Then
                Me.tableAcCIM.InitVars
            End If
        End If
        Me.tableAcCID = CType(MyBase.Tables("AcCID"),AcCIDDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcCID) Is Nothing) Then
                Me.tableAcCID.InitVars
            End If
        End If
        Me.tableAcCIDSerial = CType(MyBase.Tables("AcCIDSerial"),AcCIDSerialDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcCIDSerial) Is Nothing) Then
                Me.tableAcCIDSerial.InitVars
            End If
        End If
        Me.tableAcCSDSerial = CType(MyBase.Tables("AcCSDSerial"),AcCSDSerialDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcCSDSerial) Is Nothing) Then
                Me.tableAcCSDSerial.InitVars
            End If
        End If
        Me.tableAcCSMINCardStampTrx = CType(MyBase.Tables("AcCSMINCardStampTrx"),AcCSMINCardStampTrxDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcCSMINCardStampTrx) Is Nothing) Then
                Me.tableAcCSMINCardStampTrx.InitVars
            End If
        End If
        Me.tableAcMemberPointRedemptionDSerial = CType(MyBase.Tables("AcMemberPointRedemptionDSerial"),AcMemberPointRedemptionDSerialDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcMemberPointRedemptionDSerial) Is Nothing) Then
                Me.tableAcMemberPointRedemptionDSerial.InitVars
            End If
        End If
        Me.tableAcCSMOnlineOrder = CType(MyBase.Tables("AcCSMOnlineOrder"),AcCSMOnlineOrderDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcCSMOnlineOrder) Is Nothing) Then
                Me.tableAcCSMOnlineOrder.InitVars
            End If
        End If
        Me.tableAcPromotionTransaction = CType(MyBase.Tables("AcPromotionTransaction"),AcPromotionTransactionDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcPromotionTransaction) Is Nothing) Then
                Me.tableAcPromotionTransaction.InitVars
            End If
        End If
        Me.tableSysLogEWalletTrx = CType(MyBase.Tables("SysLogEWalletTrx"),SysLogEWalletTrxDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSysLogEWalletTrx) Is Nothing) Then
                Me.tableSysLogEWalletTrx.InitVars
            End If
        End If
        Me.tableSysLogGivadoWebAPIRequest = CType(MyBase.Tables("SysLogGivadoWebAPIRequest"),SysLogGivadoWebAPIRequestDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSysLogGivadoWebAPIRequest) Is Nothing) Then
                Me.tableSysLogGivadoWebAPIRequest.InitVars
            End If
        End If
        Me.tableSysLogCreditCardTerminal = CType(MyBase.Tables("SysLogCreditCardTerminal"),SysLogCreditCardTerminalDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSysLogCreditCardTerminal) Is Nothing) Then
                Me.tableSysLogCreditCardTerminal.InitVars
            End If
        End If
        Me.tableSysLogCreditCardTerminalFieldData = CType(MyBase.Tables("SysLogCreditCardTerminalFieldData"),SysLogCreditCardTerminalFieldDataDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSysLogCreditCardTerminalFieldData) Is Nothing) Then
                Me.tableSysLogCreditCardTerminalFieldData.InitVars
            End If
        End If
        Me.tableAcINCardPointExpiry = CType(MyBase.Tables("AcINCardPointExpiry"),AcINCardPointExpiryDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcINCardPointExpiry) Is Nothing) Then
                Me.tableAcINCardPointExpiry.InitVars
            End If
        End If
        Me.tableAcPersonalFingerPrint = CType(MyBase.Tables("AcPersonalFingerPrint"),AcPersonalFingerPrintDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcPersonalFingerPrint) Is Nothing) Then
                Me.tableAcPersonalFingerPrint.InitVars
            End If
        End If
        Me.tableAcCSMSurveyResult = CType(MyBase.Tables("AcCSMSurveyResult"),AcCSMSurveyResultDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcCSMSurveyResult) Is Nothing) Then
                Me.tableAcCSMSurveyResult.InitVars
            End If
        End If
        Me.tableAcCSMRazerMerchantServices = CType(MyBase.Tables("AcCSMRazerMerchantServices"),AcCSMRazerMerchantServicesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcCSMRazerMerchantServices) Is Nothing) Then
                Me.tableAcCSMRazerMerchantServices.InitVars
            End If
        End If
        Me.tableSysLogRMSTNGTerminal = CType(MyBase.Tables("SysLogRMSTNGTerminal"),SysLogRMSTNGTerminalDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSysLogRMSTNGTerminal) Is Nothing) Then
                Me.tableSysLogRMSTNGTerminal.InitVars
            End If
        End If
        Me.tableAcRazerRMSUploadTNGTrxRecords = CType(MyBase.Tables("AcRazerRMSUploadTNGTrxRecords"),AcRazerRMSUploadTNGTrxRecordsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcRazerRMSUploadTNGTrxRecords) Is Nothing) Then
                Me.tableAcRazerRMSUploadTNGTrxRecords.InitVars
            End If
        End If
        Me.tableAcPOSCashBankInD = CType(MyBase.Tables("AcPOSCashBankInD"),AcPOSCashBankInDDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcPOSCashBankInD) Is Nothing) Then
                Me.tableAcPOSCashBankInD.InitVars
            End If
        End If
        Me.tableAcPOSCashBankInM = CType(MyBase.Tables("AcPOSCashBankInM"),AcPOSCashBankInMDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcPOSCashBankInM) Is Nothing) Then
                Me.tableAcPOSCashBankInM.InitVars
            End If
        End If
        Me.tableAcRazerRMSExceptionalTrxRecords = CType(MyBase.Tables("AcRazerRMSExceptionalTrxRecords"),AcRazerRMSExceptionalTrxRecordsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcRazerRMSExceptionalTrxRecords) Is Nothing) Then
                Me.tableAcRazerRMSExceptionalTrxRecords.InitVars
            End If
        End If
        Me.tableAcCSDItemBonusPointPlan = CType(MyBase.Tables("AcCSDItemBonusPointPlan"),AcCSDItemBonusPointPlanDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcCSDItemBonusPointPlan) Is Nothing) Then
                Me.tableAcCSDItemBonusPointPlan.InitVars
            End If
        End If
        Me.tableSysLogINCardAPI = CType(MyBase.Tables("SysLogINCardAPI"),SysLogINCardAPIDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSysLogINCardAPI) Is Nothing) Then
                Me.tableSysLogINCardAPI.InitVars
            End If
        End If
        Me.tableAcXilnexSalesSubmit = CType(MyBase.Tables("AcXilnexSalesSubmit"),AcXilnexSalesSubmitDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcXilnexSalesSubmit) Is Nothing) Then
                Me.tableAcXilnexSalesSubmit.InitVars
            End If
        End If
        Me.tableAcXilnexSalesSubmitHist = CType(MyBase.Tables("AcXilnexSalesSubmitHist"),AcXilnexSalesSubmitHistDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcXilnexSalesSubmitHist) Is Nothing) Then
                Me.tableAcXilnexSalesSubmitHist.InitVars
            End If
        End If
        Me.relationFK_AcMemberPointRedemptionD_AcMemberPointRedemptionM = Me.Relations("FK_AcMemberPointRedemptionD_AcMemberPointRedemptionM")
        Me.relationAcCSM_AcCSD = Me.Relations("AcCSM_AcCSD")
        Me.relationAcCSMOnlineOrder_AcCSD = Me.Relations("AcCSMOnlineOrder_AcCSD")
    End Sub
    
End Class
