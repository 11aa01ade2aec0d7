Option Strict Off
Option Explicit On

Partial Public Class LookUpDataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableSupervisor = CType(MyBase.Tables("Supervisor"),SupervisorDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSupervisor) Is Nothing) Then
                Me.tableSupervisor.InitVars
            End If
        End If
        Me.tableCashier = CType(MyBase.Tables("Cashier"),CashierDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCashier) Is Nothing) Then
                Me.tableCashier.InitVars
            End If
        End If
        Me.tableAcSm = CType(MyBase.Tables("AcSm"),AcSmDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcSm) Is Nothing) Then
                Me.tableAcSm.InitVars
            End If
        End If
        Me.tableAcStkAll = CType(MyBase.Tables("AcStkAll"),AcStkAllDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcStkAll) Is Nothing) Then
                Me.tableAcStkAll.InitVars
            End If
        End If
        Me.tableTableStatus = CType(MyBase.Tables("TableStatus"),TableStatusDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTableStatus) Is Nothing) Then
                Me.tableTableStatus.InitVars
            End If
        End If
        Me.tableOpenSales = CType(MyBase.Tables("OpenSales"),OpenSalesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableOpenSales) Is Nothing) Then
                Me.tableOpenSales.InitVars
            End If
        End If
        Me.tableAcPersonal = CType(MyBase.Tables("AcPersonal"),AcPersonalDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcPersonal) Is Nothing) Then
                Me.tableAcPersonal.InitVars
            End If
        End If
        Me.tableAcCard = CType(MyBase.Tables("AcCard"),AcCardDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcCard) Is Nothing) Then
                Me.tableAcCard.InitVars
            End If
        End If
        Me.tableTerminal = CType(MyBase.Tables("Terminal"),TerminalDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTerminal) Is Nothing) Then
                Me.tableTerminal.InitVars
            End If
        End If
        Me.tableSysModule = CType(MyBase.Tables("SysModule"),SysModuleDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSysModule) Is Nothing) Then
                Me.tableSysModule.InitVars
            End If
        End If
        Me.tableAcPosMenu = CType(MyBase.Tables("AcPosMenu"),AcPosMenuDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcPosMenu) Is Nothing) Then
                Me.tableAcPosMenu.InitVars
            End If
        End If
        Me.tableOutOfStock = CType(MyBase.Tables("OutOfStock"),OutOfStockDataTable)
        If (initTable = true) Then
            If (Not (Me.tableOutOfStock) Is Nothing) Then
                Me.tableOutOfStock.InitVars
            End If
        End If
        Me.tableSelectedTable = CType(MyBase.Tables("SelectedTable"),SelectedTableDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSelectedTable) Is Nothing) Then
                Me.tableSelectedTable.InitVars
            End If
        End If
        Me.tableAcPosTable = CType(MyBase.Tables("AcPosTable"),AcPosTableDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcPosTable) Is Nothing) Then
                Me.tableAcPosTable.InitVars
            End If
        End If
        Me.tableSalesDetail = CType(MyBase.Tables("SalesDetail"),SalesDetailDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSalesDetail) Is Nothing) Then
                Me.tableSalesDetail.InitVars
            End If
        End If
        Me.tablevwSearchProgressList = CType(MyBase.Tables("vwSearchProgressList"),vwSearchProgressListDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevwSearchProgressList) Is Nothing) Then
                Me.tablevwSearchProgressList.InitVars
            End If
        End If
        Me.tablevwSearchWaitList = CType(MyBase.Tables("vwSearchWaitList"),vwSearchWaitListDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevwSearchWaitList) Is Nothing) Then
                Me.tablevwSearchWaitList.InitVars
            End If
        End If
        Me.tablevwSplitDetail = CType(MyBase.Tables("vwSplitDetail"),vwSplitDetailDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevwSplitDetail) Is Nothing) Then
                Me.tablevwSplitDetail.InitVars
            End If
        End If
        Me.tablevwSplitMaster = CType(MyBase.Tables("vwSplitMaster"),vwSplitMasterDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevwSplitMaster) Is Nothing) Then
                Me.tablevwSplitMaster.InitVars
            End If
        End If
        Me.tablevwSplitDetailFilter = CType(MyBase.Tables("vwSplitDetailFilter"),vwSplitDetailFilterDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevwSplitDetailFilter) Is Nothing) Then
                Me.tablevwSplitDetailFilter.InitVars
            End If
        End If
        Me.tableAcTimeAttend = CType(MyBase.Tables("AcTimeAttend"),AcTimeAttendDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcTimeAttend) Is Nothing) Then
                Me.tableAcTimeAttend.InitVars
            End If
        End If
        Me.tableAcStkAllImport = CType(MyBase.Tables("AcStkAllImport"),AcStkAllImportDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcStkAllImport) Is Nothing) Then
                Me.tableAcStkAllImport.InitVars
            End If
        End If
        Me.tableAcModifierGroup = CType(MyBase.Tables("AcModifierGroup"),AcModifierGroupDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcModifierGroup) Is Nothing) Then
                Me.tableAcModifierGroup.InitVars
            End If
        End If
        Me.tableSysTerminalCounterHist = CType(MyBase.Tables("SysTerminalCounterHist"),SysTerminalCounterHistDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSysTerminalCounterHist) Is Nothing) Then
                Me.tableSysTerminalCounterHist.InitVars
            End If
        End If
        Me.tableAcTimeAttendList = CType(MyBase.Tables("AcTimeAttendList"),AcTimeAttendListDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcTimeAttendList) Is Nothing) Then
                Me.tableAcTimeAttendList.InitVars
            End If
        End If
        Me.tableAcPayment = CType(MyBase.Tables("AcPayment"),AcPaymentDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcPayment) Is Nothing) Then
                Me.tableAcPayment.InitVars
            End If
        End If
        Me.tableAcDiscountReason = CType(MyBase.Tables("AcDiscountReason"),AcDiscountReasonDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcDiscountReason) Is Nothing) Then
                Me.tableAcDiscountReason.InitVars
            End If
        End If
        Me.tableMember = CType(MyBase.Tables("Member"),MemberDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMember) Is Nothing) Then
                Me.tableMember.InitVars
            End If
        End If
        Me.tableRedeemStock = CType(MyBase.Tables("RedeemStock"),RedeemStockDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRedeemStock) Is Nothing) Then
                Me.tableRedeemStock.InitVars
            End If
        End If
        Me.tableLastSellingPrice = CType(MyBase.Tables("LastSellingPrice"),LastSellingPriceDataTable)
        If (initTable = true) Then
            If (Not (Me.tableLastSellingPrice) Is Nothing) Then
                Me.tableLastSellingPrice.InitVars
            End If
        End If
        Me.tableAcGstTax = CType(MyBase.Tables("AcGstTax"),AcGstTaxDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcGstTax) Is Nothing) Then
                Me.tableAcGstTax.InitVars
            End If
        End If
        Me.tableAcINCardStamp = CType(MyBase.Tables("AcINCardStamp"),AcINCardStampDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcINCardStamp) Is Nothing) Then
                Me.tableAcINCardStamp.InitVars
            End If
        End If
        Me.tableInCardCreditRedeemPending = CType(MyBase.Tables("InCardCreditRedeemPending"),InCardCreditRedeemPendingDataTable)
        If (initTable = true) Then
            If (Not (Me.tableInCardCreditRedeemPending) Is Nothing) Then
                Me.tableInCardCreditRedeemPending.InitVars
            End If
        End If
        Me.tableResubmitEIS = CType(MyBase.Tables("ResubmitEIS"),ResubmitEISDataTable)
        If (initTable = true) Then
            If (Not (Me.tableResubmitEIS) Is Nothing) Then
                Me.tableResubmitEIS.InitVars
            End If
        End If
        Me.tableSST = CType(MyBase.Tables("SST"),SSTDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSST) Is Nothing) Then
                Me.tableSST.InitVars
            End If
        End If
        Me.tableLookupStock = CType(MyBase.Tables("LookupStock"),LookupStockDataTable)
        If (initTable = true) Then
            If (Not (Me.tableLookupStock) Is Nothing) Then
                Me.tableLookupStock.InitVars
            End If
        End If
        Me.tableIncardErrorUploadRecord = CType(MyBase.Tables("IncardErrorUploadRecord"),IncardErrorUploadRecordDataTable)
        If (initTable = true) Then
            If (Not (Me.tableIncardErrorUploadRecord) Is Nothing) Then
                Me.tableIncardErrorUploadRecord.InitVars
            End If
        End If
        Me.tableSysTerminalCounterShiftHist = CType(MyBase.Tables("SysTerminalCounterShiftHist"),SysTerminalCounterShiftHistDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSysTerminalCounterShiftHist) Is Nothing) Then
                Me.tableSysTerminalCounterShiftHist.InitVars
            End If
        End If
        Me.tableAcScanVoucher = CType(MyBase.Tables("AcScanVoucher"),AcScanVoucherDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcScanVoucher) Is Nothing) Then
                Me.tableAcScanVoucher.InitVars
            End If
        End If
        Me.tableAcFAQM = CType(MyBase.Tables("AcFAQM"),AcFAQMDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcFAQM) Is Nothing) Then
                Me.tableAcFAQM.InitVars
            End If
        End If
        Me.tableAcFAQProduct = CType(MyBase.Tables("AcFAQProduct"),AcFAQProductDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcFAQProduct) Is Nothing) Then
                Me.tableAcFAQProduct.InitVars
            End If
        End If
        Me.tableAcFAQCat = CType(MyBase.Tables("AcFAQCat"),AcFAQCatDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcFAQCat) Is Nothing) Then
                Me.tableAcFAQCat.InitVars
            End If
        End If
        Me.tableAcFAQIMG = CType(MyBase.Tables("AcFAQImg"),AcFAQIMGDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcFAQIMG) Is Nothing) Then
                Me.tableAcFAQIMG.InitVars
            End If
        End If
        Me.tableAcFAQD = CType(MyBase.Tables("AcFAQD"),AcFAQDDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcFAQD) Is Nothing) Then
                Me.tableAcFAQD.InitVars
            End If
        End If
        Me.tableAcMultiReport = CType(MyBase.Tables("AcMultiReport"),AcMultiReportDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcMultiReport) Is Nothing) Then
                Me.tableAcMultiReport.InitVars
            End If
        End If
        Me.tableStampRedeemList = CType(MyBase.Tables("StampRedeemList"),StampRedeemListDataTable)
        If (initTable = true) Then
            If (Not (Me.tableStampRedeemList) Is Nothing) Then
                Me.tableStampRedeemList.InitVars
            End If
        End If
        Me.tableIncardVoucherList = CType(MyBase.Tables("IncardVoucherList"),IncardVoucherListDataTable)
        If (initTable = true) Then
            If (Not (Me.tableIncardVoucherList) Is Nothing) Then
                Me.tableIncardVoucherList.InitVars
            End If
        End If
        Me.tableAcGroup = CType(MyBase.Tables("AcGroup"),AcGroupDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcGroup) Is Nothing) Then
                Me.tableAcGroup.InitVars
            End If
        End If
        Me.tableAcINCardVoucherPlanM = CType(MyBase.Tables("AcINCardVoucherPlanM"),AcINCardVoucherPlanMDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcINCardVoucherPlanM) Is Nothing) Then
                Me.tableAcINCardVoucherPlanM.InitVars
            End If
        End If
        Me.tableAcINCardVoucherPlanRedeemExcludeStockAs = CType(MyBase.Tables("AcINCardVoucherPlanRedeemExcludeStockAs"),AcINCardVoucherPlanRedeemExcludeStockAsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcINCardVoucherPlanRedeemExcludeStockAs) Is Nothing) Then
                Me.tableAcINCardVoucherPlanRedeemExcludeStockAs.InitVars
            End If
        End If
        Me.tableAcINCardVoucherPlanRedeemStockAs = CType(MyBase.Tables("AcINCardVoucherPlanRedeemStockAs"),AcINCardVoucherPlanRedeemStockAsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcINCardVoucherPlanRedeemStockAs) Is Nothing) Then
                Me.tableAcINCardVoucherPlanRedeemStockAs.InitVars
            End If
        End If
        Me.tableAcMIFAREStockAs = CType(MyBase.Tables("AcMIFAREStockAs"),AcMIFAREStockAsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcMIFAREStockAs) Is Nothing) Then
                Me.tableAcMIFAREStockAs.InitVars
            End If
        End If
        Me.tableAcStkPoisonPrescription = CType(MyBase.Tables("AcStkPoisonPrescription"),AcStkPoisonPrescriptionDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcStkPoisonPrescription) Is Nothing) Then
                Me.tableAcStkPoisonPrescription.InitVars
            End If
        End If
        Me.tableAcCat = CType(MyBase.Tables("AcCat"),AcCatDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcCat) Is Nothing) Then
                Me.tableAcCat.InitVars
            End If
        End If
        Me.tableAcStockBatchBalanceLocation = CType(MyBase.Tables("AcStockBatchBalanceLocation"),AcStockBatchBalanceLocationDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcStockBatchBalanceLocation) Is Nothing) Then
                Me.tableAcStockBatchBalanceLocation.InitVars
            End If
        End If
        Me.tableAcStockPoisonPrescriptionFrequency = CType(MyBase.Tables("AcStockPoisonPrescriptionFrequency"),AcStockPoisonPrescriptionFrequencyDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcStockPoisonPrescriptionFrequency) Is Nothing) Then
                Me.tableAcStockPoisonPrescriptionFrequency.InitVars
            End If
        End If
        Me.tableAcStockPoisonPrescriptionIndication = CType(MyBase.Tables("AcStockPoisonPrescriptionIndication"),AcStockPoisonPrescriptionIndicationDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcStockPoisonPrescriptionIndication) Is Nothing) Then
                Me.tableAcStockPoisonPrescriptionIndication.InitVars
            End If
        End If
        Me.tableAcBrand = CType(MyBase.Tables("AcBrand"),AcBrandDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcBrand) Is Nothing) Then
                Me.tableAcBrand.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "LookUpDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/LookUpDataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableSupervisor = New SupervisorDataTable()
        MyBase.Tables.Add(Me.tableSupervisor)
        Me.tableCashier = New CashierDataTable()
        MyBase.Tables.Add(Me.tableCashier)
        Me.tableAcSm = New AcSmDataTable()
        MyBase.Tables.Add(Me.tableAcSm)
        Me.tableAcStkAll = New AcStkAllDataTable()
        MyBase.Tables.Add(Me.tableAcStkAll)
        Me.tableTableStatus = New TableStatusDataTable()
        MyBase.Tables.Add(Me.tableTableStatus)
        Me.tableOpenSales = New OpenSalesDataTable()
        MyBase.Tables.Add(Me.tableOpenSales)
        Me.tableAcPersonal = New AcPersonalDataTable()
        MyBase.Tables.Add(Me.tableAcPersonal)
        Me.tableAcCard = New AcCardDataTable()
        MyBase.Tables.Add(Me.tableAcCard)
        Me.tableTerminal = New TerminalDataTable()
        MyBase.Tables.Add(Me.tableTerminal)
        Me.tableSysModule = New SysModuleDataTable()
        MyBase.Tables.Add(Me.tableSysModule)
        Me.tableAcPosMenu = New AcPosMenuDataTable()
        MyBase.Tables.Add(Me.tableAcPosMenu)
        Me.tableOutOfStock = New OutOfStockDataTable()
        MyBase.Tables.Add(Me.tableOutOfStock)
        Me.tableSelectedTable = New SelectedTableDataTable()
        MyBase.Tables.Add(Me.tableSelectedTable)
        Me.tableAcPosTable = New AcPosTableDataTable()
        MyBase.Tables.Add(Me.tableAcPosTable)
        Me.tableSalesDetail = New SalesDetailDataTable()
        MyBase.Tables.Add(Me.tableSalesDetail)
        Me.tablevwSearchProgressList = New vwSearchProgressListDataTable()
        MyBase.Tables.Add(Me.tablevwSearchProgressList)
        Me.tablevwSearchWaitList = New vwSearchWaitListDataTable()
        MyBase.Tables.Add(Me.tablevwSearchWaitList)
        Me.tablevwSplitDetail = New vwSplitDetailDataTable()
        MyBase.Tables.Add(Me.tablevwSplitDetail)
        Me.tablevwSplitMaster = New vwSplitMasterDataTable()
        MyBase.Tables.Add(Me.tablevwSplitMaster)
        Me.tablevwSplitDetailFilter = New vwSplitDetailFilterDataTable()
        MyBase.Tables.Add(Me.tablevwSplitDetailFilter)
        Me.tableAcTimeAttend = New AcTimeAttendDataTable()
        MyBase.Tables.Add(Me.tableAcTimeAttend)
        Me.tableAcStkAllImport = New AcStkAllImportDataTable()
        MyBase.Tables.Add(Me.tableAcStkAllImport)
        Me.tableAcModifierGroup = New AcModifierGroupDataTable()
        MyBase.Tables.Add(Me.tableAcModifierGroup)
        Me.tableSysTerminalCounterHist = New SysTerminalCounterHistDataTable()
        MyBase.Tables.Add(Me.tableSysTerminalCounterHist)
        Me.tableAcTimeAttendList = New AcTimeAttendListDataTable()
        MyBase.Tables.Add(Me.tableAcTimeAttendList)
        Me.tableAcPayment = New AcPaymentDataTable()
        MyBase.Tables.Add(Me.tableAcPayment)
        Me.tableAcDiscountReason = New AcDiscountReasonDataTable()
        MyBase.Tables.Add(Me.tableAcDiscountReason)
        Me.tableMember = New MemberDataTable()
        MyBase.Tables.Add(Me.tableMember)
        Me.tableRedeemStock = New RedeemStockDataTable()
        MyBase.Tables.Add(Me.tableRedeemStock)
        Me.tableLastSellingPrice = New LastSellingPriceDataTable()
        MyBase.Tables.Add(Me.tableLastSellingPrice)
        Me.tableAcGstTax = New AcGstTaxDataTable()
        MyBase.Tables.Add(Me.tableAcGstTax)
        Me.tableAcINCardStamp = New AcINCardStampDataTable()
        MyBase.Tables.Add(Me.tableAcINCardStamp)
        Me.tableInCardCreditRedeemPending = New InCardCreditRedeemPendingDataTable()
        MyBase.Tables.Add(Me.tableInCardCreditRedeemPending)
        Me.tableResubmitEIS = New ResubmitEISDataTable()
        MyBase.Tables.Add(Me.tableResubmitEIS)
        Me.tableSST = New SSTDataTable()
        MyBase.Tables.Add(Me.tableSST)
        Me.tableLookupStock = New LookupStockDataTable()
        MyBase.Tables.Add(Me.tableLookupStock)
        Me.tableIncardErrorUploadRecord = New IncardErrorUploadRecordDataTable()
        MyBase.Tables.Add(Me.tableIncardErrorUploadRecord)
        Me.tableSysTerminalCounterShiftHist = New SysTerminalCounterShiftHistDataTable()
        MyBase.Tables.Add(Me.tableSysTerminalCounterShiftHist)
        Me.tableAcScanVoucher = New AcScanVoucherDataTable()
        MyBase.Tables.Add(Me.tableAcScanVoucher)
        Me.tableAcFAQM = New AcFAQMDataTable()
        MyBase.Tables.Add(Me.tableAcFAQM)
        Me.tableAcFAQProduct = New AcFAQProductDataTable()
        MyBase.Tables.Add(Me.tableAcFAQProduct)
        Me.tableAcFAQCat = New AcFAQCatDataTable()
        MyBase.Tables.Add(Me.tableAcFAQCat)
        Me.tableAcFAQIMG = New AcFAQIMGDataTable()
        MyBase.Tables.Add(Me.tableAcFAQIMG)
        Me.tableAcFAQD = New AcFAQDDataTable()
        MyBase.Tables.Add(Me.tableAcFAQD)
        Me.tableAcMultiReport = New AcMultiReportDataTable()
        MyBase.Tables.Add(Me.tableAcMultiReport)
        Me.tableStampRedeemList = New StampRedeemListDataTable(false)
        MyBase.Tables.Add(Me.tableStampRedeemList)
        Me.tableIncardVoucherList = New IncardVoucherListDataTable()
        MyBase.Tables.Add(Me.tableIncardVoucherList)
        Me.tableAcGroup = New AcGroupDataTable()
        MyBase.Tables.Add(Me.tableAcGroup)
        Me.tableAcINCardVoucherPlanM = New AcINCardVoucherPlanMDataTable()
        MyBase.Tables.Add(Me.tableAcINCardVoucherPlanM)
        Me.tableAcINCardVoucherPlanRedeemExcludeStockAs = New AcINCardVoucherPlanRedeemExcludeStockAsDataTable()
        MyBase.Tables.Add(Me.tableAcINCardVoucherPlanRedeemExcludeStockAs)
        Me.tableAcINCardVoucherPlanRedeemStockAs = New AcINCardVoucherPlanRedeemStockAsDataTable()
        MyBase.Tables.Add(Me.tableAcINCardVoucherPlanRedeemStockAs)
        Me.tableAcMIFAREStockAs = New AcMIFAREStockAsDataTable()
        MyBase.Tables.Add(Me.tableAcMIFAREStockAs)
        Me.tableAcStkPoisonPrescription = New AcStkPoisonPrescriptionDataTable()
        MyBase.Tables.Add(Me.tableAcStkPoisonPrescription)
        Me.tableAcCat = New AcCatDataTable()
        MyBase.Tables.Add(Me.tableAcCat)
        Me.tableAcStockBatchBalanceLocation = New AcStockBatchBalanceLocationDataTable()
        MyBase.Tables.Add(Me.tableAcStockBatchBalanceLocation)
        Me.tableAcStockPoisonPrescriptionFrequency = New AcStockPoisonPrescriptionFrequencyDataTable()
        MyBase.Tables.Add(Me.tableAcStockPoisonPrescriptionFrequency)
        Me.tableAcStockPoisonPrescriptionIndication = New AcStockPoisonPrescriptionIndicationDataTable()
        MyBase.Tables.Add(Me.tableAcStockPoisonPrescriptionIndication)
        Me.tableAcBrand = New AcBrandDataTable()
        MyBase.Tables.Add(Me.tableAcBrand)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeSupervisor() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeCashier() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeAcSm() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeAcStkAll() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeTableStatus() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeOpenSales() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeAcPersonal() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeAcCard() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeTerminal() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeSysModule() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeAcPosMenu() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeOutOfStock() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeSelectedTable() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeAcPosTable() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeSalesDetail() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializevwSearchProgressList() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializevwSearchWaitList() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializevwSplitDetail() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializevwSplitMaster() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializevwSplitDetailFilter() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeAcTimeAttend() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeAcStkAllImport() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeAcModifierGroup() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeSysTerminalCounterHist() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeAcTimeAttendList() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeAcPayment() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeAcDiscountReason() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeMember() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeRedeemStock() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeLastSellingPrice() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeAcGstTax() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeAcINCardStamp() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeInCardCreditRedeemPending() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeResubmitEIS() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeSST() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeLookupStock() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeIncardErrorUploadRecord() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeSysTerminalCounterShiftHist() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeAcScanVoucher() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeAcFAQM() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeAcFAQProduct() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeAcFAQCat() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeAcFAQIMG() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeAcFAQD() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeAcMultiReport() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeStampRedeemList() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeIncardVoucherList() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
End Class
