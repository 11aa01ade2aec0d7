Option Strict Off
Option Explicit On

Partial Public Class FNBDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SysSettingDataTable
        Inherits Global.System.Data.TypedTableBase(Of SysSettingRow)
        
        Private columnDownCounter As Global.System.Data.DataColumn
        
        Private columnDownHost As Global.System.Data.DataColumn
        
        Private columnDownport As Global.System.Data.DataColumn
        
        Private columnDownDbName As Global.System.Data.DataColumn
        
        Private columnDownUserName As Global.System.Data.DataColumn
        
        Private columnDownPassword As Global.System.Data.DataColumn
        
        Private columnUpCounter As Global.System.Data.DataColumn
        
        Private columnUpHost As Global.System.Data.DataColumn
        
        Private columnUpPort As Global.System.Data.DataColumn
        
        Private columnUpDbName As Global.System.Data.DataColumn
        
        Private columnUpUserName As Global.System.Data.DataColumn
        
        Private columnUpPassword As Global.System.Data.DataColumn
        
        Private columnKioskPassExit As Global.System.Data.DataColumn
        
        Private columnKioskPassMain As Global.System.Data.DataColumn
        
        Private columnIsPayPrintMulti As Global.System.Data.DataColumn
        
        Private columnIsTable As Global.System.Data.DataColumn
        
        Private columnIsRoundCent As Global.System.Data.DataColumn
        
        Private columnIsWeighing As Global.System.Data.DataColumn
        
        Private columnWeightPrefixAmt As Global.System.Data.DataColumn
        
        Private columnWeightPrefixQty As Global.System.Data.DataColumn
        
        Private columnWeightAmtDec As Global.System.Data.DataColumn
        
        Private columnWeightPrefixFrom As Global.System.Data.DataColumn
        
        Private columnWeightPrefixTo As Global.System.Data.DataColumn
        
        Private columnWeightBarcodeFrom As Global.System.Data.DataColumn
        
        Private columnWeightBarcodeTo As Global.System.Data.DataColumn
        
        Private columnWeightQtyAmtTo As Global.System.Data.DataColumn
        
        Private columnWeightQtyAmtFrom As Global.System.Data.DataColumn
        
        Private columnWeightQtyDec As Global.System.Data.DataColumn
        
        Private columnPwpIsAllowDiff As Global.System.Data.DataColumn
        
        Private columnPwpDiffQty As Global.System.Data.DataColumn
        
        Private columnPwpIsAllowSame As Global.System.Data.DataColumn
        
        Private columnTax1 As Global.System.Data.DataColumn
        
        Private columnHoldPrintMulti As Global.System.Data.DataColumn
        
        Private columnHoldPrint As Global.System.Data.DataColumn
        
        Private columnTax As Global.System.Data.DataColumn
        
        Private columnTaxType As Global.System.Data.DataColumn
        
        Private columnIsPromptHold As Global.System.Data.DataColumn
        
        Private columnTax1TakeAway As Global.System.Data.DataColumn
        
        Private columnUserTime As Global.System.Data.DataColumn
        
        Private columnMemberTime As Global.System.Data.DataColumn
        
        Private columnTranTable As Global.System.Data.DataColumn
        
        Private columnItemIncludeTax As Global.System.Data.DataColumn
        
        Private columnDrawerCreditCard As Global.System.Data.DataColumn
        
        Private columnDrawerCashInOut As Global.System.Data.DataColumn
        
        Private columnDrawerCashCount As Global.System.Data.DataColumn
        
        Private columnDelHoldControl As Global.System.Data.DataColumn
        
        Private columnAlertPrice As Global.System.Data.DataColumn
        
        Private columnKitchenWaitTime As Global.System.Data.DataColumn
        
        Private columnKitchenProgressTime As Global.System.Data.DataColumn
        
        Private columnKitchenWaitLstPrint As Global.System.Data.DataColumn
        
        Private columnKitchenPrgLstPrint As Global.System.Data.DataColumn
        
        Private columnKitchenWaitLstOrder As Global.System.Data.DataColumn
        
        Private columnValidateTable As Global.System.Data.DataColumn
        
        Private columnUserToSm As Global.System.Data.DataColumn
        
        Private columnQtyHoldControl As Global.System.Data.DataColumn
        
        Private columnDisplayLogo As Global.System.Data.DataColumn
        
        Private columnScrollText As Global.System.Data.DataColumn
        
        Private columnChgLastQtyControl As Global.System.Data.DataColumn
        
        Private columnAddUserToSM As Global.System.Data.DataColumn
        
        Private columnIsCrCardDualReceipt As Global.System.Data.DataColumn
        
        Private columnIsCtrlReserveTblBef As Global.System.Data.DataColumn
        
        Private columnIsCtrlReserveTblAft As Global.System.Data.DataColumn
        
        Private columnTimeReserveBef As Global.System.Data.DataColumn
        
        Private columnTimeReserveAft As Global.System.Data.DataColumn
        
        Private columnKitchenSendItemAfterPay As Global.System.Data.DataColumn
        
        Private columnMemPurQtyPerDay As Global.System.Data.DataColumn
        
        Private columnIsMemPurQtyPerDay As Global.System.Data.DataColumn
        
        Private columnIsAllowMemConTrx As Global.System.Data.DataColumn
        
        Private columnIsAllowAuditTrack As Global.System.Data.DataColumn
        
        Private columnStockDisAllowZero As Global.System.Data.DataColumn
        
        Private columniMemDiscNStkPromoType As Global.System.Data.DataColumn
        
        Private columniMemDiscNPWPType As Global.System.Data.DataColumn
        
        Private columnsMemDiscNQtyDiscType As Global.System.Data.DataColumn
        
        Private columnsMemDiscNMixNMatchType As Global.System.Data.DataColumn
        
        Private columnsMemDiscNBuy1Free1Type As Global.System.Data.DataColumn
        
        Private columniTnPVersion As Global.System.Data.DataColumn
        
        Private columnIsNewInstall As Global.System.Data.DataColumn
        
        Private columnIsKioskDisplayNotes As Global.System.Data.DataColumn
        
        Private columnKioskRefreshTime As Global.System.Data.DataColumn
        
        Private columnIsVisibleButton As Global.System.Data.DataColumn
        
        Private columniRefreshRetrieve As Global.System.Data.DataColumn
        
        Private columnsMsgMemDiscExMinPrice As Global.System.Data.DataColumn
        
        Private columnsUseMinPriceForMemDisc As Global.System.Data.DataColumn
        
        Private columnsCheckUserCredit As Global.System.Data.DataColumn
        
        Private columniTypeCheckUserCredit As Global.System.Data.DataColumn
        
        Private columnsCheckUserCreditOnHold As Global.System.Data.DataColumn
        
        Private columnDepositType As Global.System.Data.DataColumn
        
        Private columnsSMItemPrompt As Global.System.Data.DataColumn
        
        Private columnsSMTrxType As Global.System.Data.DataColumn
        
        Private columnsEnableMultiVoucher As Global.System.Data.DataColumn
        
        Private columnsAlertMemDateIsDue As Global.System.Data.DataColumn
        
        Private columnIsPax As Global.System.Data.DataColumn
        
        Private columnIsSalesPerson As Global.System.Data.DataColumn
        
        Private columnIsGoSalesAfterSelectTable As Global.System.Data.DataColumn
        
        Private columnsOnGST As Global.System.Data.DataColumn
        
        Private columndGSTPercent As Global.System.Data.DataColumn
        
        Private columnsCheckHoldSale As Global.System.Data.DataColumn
        
        Private columnsCheckClockOut As Global.System.Data.DataColumn
        
        Private columnsTrackNum As Global.System.Data.DataColumn
        
        Private columnsTrackStart As Global.System.Data.DataColumn
        
        Private columnsTrackEnd As Global.System.Data.DataColumn
        
        Private columnsTrackColumn As Global.System.Data.DataColumn
        
        Private columnsFieldSeparator As Global.System.Data.DataColumn
        
        Private columnsOnlyAllowSwipe As Global.System.Data.DataColumn
        
        Private columnIsAllowRefundBill As Global.System.Data.DataColumn
        
        Private columnIsAllowZeroPayment As Global.System.Data.DataColumn
        
        Private columnIsAllowOutOfStockOrder As Global.System.Data.DataColumn
        
        Private columnIsMaskCardNum As Global.System.Data.DataColumn
        
        Private columnsMTrackNum As Global.System.Data.DataColumn
        
        Private columnsMTrackStart As Global.System.Data.DataColumn
        
        Private columnsMTrackEnd As Global.System.Data.DataColumn
        
        Private columnsMTrackColumn As Global.System.Data.DataColumn
        
        Private columnsMFieldSeparator As Global.System.Data.DataColumn
        
        Private columnsUseDefaultDiscount As Global.System.Data.DataColumn
        
        Private columnIsForceDiscountReason As Global.System.Data.DataColumn
        
        Private columnBusinessCutOffDate As Global.System.Data.DataColumn
        
        Private columnBusinessCutOffTime As Global.System.Data.DataColumn
        
        Private columnCompulsoryCancelItemReason As Global.System.Data.DataColumn
        
        Private columnIsDivertPrinter As Global.System.Data.DataColumn
        
        Private columncardNumChar As Global.System.Data.DataColumn
        
        Private columncardNameChar As Global.System.Data.DataColumn
        
        Private columncardStartchar As Global.System.Data.DataColumn
        
        Private columncardEndChar As Global.System.Data.DataColumn
        
        Private columnsManualReadFr As Global.System.Data.DataColumn
        
        Private columnsManualReadTo As Global.System.Data.DataColumn
        
        Private columnsMManualReadFr As Global.System.Data.DataColumn
        
        Private columnsMManualReadTo As Global.System.Data.DataColumn
        
        Private columnIsEnableCCTV As Global.System.Data.DataColumn
        
        Private columnCCTVIntegrationMethod As Global.System.Data.DataColumn
        
        Private columnCCTVMonitorFileName As Global.System.Data.DataColumn
        
        Private columnCCTVPrinterName As Global.System.Data.DataColumn
        
        Private columnLoginBackgroundPicPath As Global.System.Data.DataColumn
        
        Private columnInCardMechantId As Global.System.Data.DataColumn
        
        Private columnIsBillDisc As Global.System.Data.DataColumn
        
        Private columnInCardTransactionUrl As Global.System.Data.DataColumn
        
        Private columnIncardRegistrationUrl As Global.System.Data.DataColumn
        
        Private columnInCardTransactionUrlTest As Global.System.Data.DataColumn
        
        Private columnIncardRegistrationUrlTest As Global.System.Data.DataColumn
        
        Private columnInCardMode As Global.System.Data.DataColumn
        
        Private columnBillDiscExclItemDisc As Global.System.Data.DataColumn
        
        Private columnIsAllowTradeIn As Global.System.Data.DataColumn
        
        Private columnInCardTransactionUrlOther As Global.System.Data.DataColumn
        
        Private columnIsGSTEnable As Global.System.Data.DataColumn
        
        Private columnGSTEffectiveDate As Global.System.Data.DataColumn
        
        Private columnIsTax1CompoundTax As Global.System.Data.DataColumn
        
        Private columnIsKeepIncompleteSales As Global.System.Data.DataColumn
        
        Private columnInCardPointExcRedeem As Global.System.Data.DataColumn
        
        Private columnsBlockMemDateIsDue As Global.System.Data.DataColumn
        
        Private columnDefaultTaxCode As Global.System.Data.DataColumn
        
        Private columnIsUseDefaultTaxCode As Global.System.Data.DataColumn
        
        Private columnIsEnableCreditSales As Global.System.Data.DataColumn
        
        Private columnMifareSiteCode As Global.System.Data.DataColumn
        
        Private columnIsNotAllowDecimalQty As Global.System.Data.DataColumn
        
        Private columnSolvaDexHostName As Global.System.Data.DataColumn
        
        Private columnSolvaDexLicenseID As Global.System.Data.DataColumn
        
        Private columnSolvaDexIdentity As Global.System.Data.DataColumn
        
        Private columnSolvaDexUserID As Global.System.Data.DataColumn
        
        Private columnSolvaDexIsAutoRefresh As Global.System.Data.DataColumn
        
        Private columnSolvaDexPassword As Global.System.Data.DataColumn
        
        Private columnSolvaDexAutoRefreshTimeFormat As Global.System.Data.DataColumn
        
        Private columnSolvaDexAutoRefreshIn As Global.System.Data.DataColumn
        
        Private columnSolvaDexTerminal As Global.System.Data.DataColumn
        
        Private columnSolvaDexApiURL As Global.System.Data.DataColumn
        
        Private columnDrawerCashInOutOnNew As Global.System.Data.DataColumn
        
        Private columnIsEnableSVT As Global.System.Data.DataColumn
        
        Private columnSVTEffectiveFromDate As Global.System.Data.DataColumn
        
        Private columnSVTEffectiveToDate As Global.System.Data.DataColumn
        
        Private columnIsEnableSLT As Global.System.Data.DataColumn
        
        Private columnSLTEffectiveFromDate As Global.System.Data.DataColumn
        
        Private columnSLTEffectiveToDate As Global.System.Data.DataColumn
        
        Private columnGSTEffectiveToDate As Global.System.Data.DataColumn
        
        Private columnSSTManualActivation As Global.System.Data.DataColumn
        
        Private columnIsUseOfflineStockBalance As Global.System.Data.DataColumn
        
        Private columnIsPriceSSTExclusive As Global.System.Data.DataColumn
        
        Private columnMenuFontSize As Global.System.Data.DataColumn
        
        Private columnWeighingIsLinked As Global.System.Data.DataColumn
        
        Private columnWeighingComPortName As Global.System.Data.DataColumn
        
        Private columnWeighingDigitPositionFrom As Global.System.Data.DataColumn
        
        Private columnWeighingDigitPositionTo As Global.System.Data.DataColumn
        
        Private columnIsPOSServer As Global.System.Data.DataColumn
        
        Private columnInCardServer As Global.System.Data.DataColumn
        
        Private columnInCardServerTLS As Global.System.Data.DataColumn
        
        Private columnInCardAPIEndPointUrl As Global.System.Data.DataColumn
        
        Private columnAcStockIDShipping As Global.System.Data.DataColumn
        
        Private columnAcStockUOMIDShipping As Global.System.Data.DataColumn
        
        Private columnIsEnableSolvaDexDeliveryApp As Global.System.Data.DataColumn
        
        Private columnIsWeighingMethod2 As Global.System.Data.DataColumn
        
        Private columnWeightM2PrefixFrom As Global.System.Data.DataColumn
        
        Private columnWeightM2PrefixTo As Global.System.Data.DataColumn
        
        Private columnWeightM2BarcodeFrom As Global.System.Data.DataColumn
        
        Private columnWeightM2BarcodeTo As Global.System.Data.DataColumn
        
        Private columnWeightM2AmtFrom As Global.System.Data.DataColumn
        
        Private columnWeightM2AmtTo As Global.System.Data.DataColumn
        
        Private columnWeightM2QtyFrom As Global.System.Data.DataColumn
        
        Private columnWeightM2QtyTo As Global.System.Data.DataColumn
        
        Private columnWeightM2AmtDecimal As Global.System.Data.DataColumn
        
        Private columnWeightM2QtyDecimal As Global.System.Data.DataColumn
        
        Private columnWeightM2PrefixQtyWithDecimal As Global.System.Data.DataColumn
        
        Private columnWeightM2PrefixQtyWithoutDecimal As Global.System.Data.DataColumn
        
        Private columnLogoPicPath As Global.System.Data.DataColumn
        
        Private columnIncardRequestTime As Global.System.Data.DataColumn
        
        Private columnSolvaDexOrderIsEnableSoundNotification As Global.System.Data.DataColumn
        
        Private columnSolvaDexOrderSoundNotificationFilePath As Global.System.Data.DataColumn
        
        Private columnHomeDeliveryAutoRefreshIn As Global.System.Data.DataColumn
        
        Private columnHomeDeliveryIsAutoRefresh As Global.System.Data.DataColumn
        
        Private columnHomeDeliveryAutoRefreshTimeFormat As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnDownCounter = MyBase.Columns("DownCounter")
            Me.columnDownHost = MyBase.Columns("DownHost")
            Me.columnDownport = MyBase.Columns("Downport")
            Me.columnDownDbName = MyBase.Columns("DownDbName")
            Me.columnDownUserName = MyBase.Columns("DownUserName")
            Me.columnDownPassword = MyBase.Columns("DownPassword")
            Me.columnUpCounter = MyBase.Columns("UpCounter")
            Me.columnUpHost = MyBase.Columns("UpHost")
            Me.columnUpPort = MyBase.Columns("UpPort")
            Me.columnUpDbName = MyBase.Columns("UpDbName")
            Me.columnUpUserName = MyBase.Columns("UpUserName")
            Me.columnUpPassword = MyBase.Columns("UpPassword")
            Me.columnKioskPassExit = MyBase.Columns("KioskPassExit")
            Me.columnKioskPassMain = MyBase.Columns("KioskPassMain")
            Me.columnIsPayPrintMulti = MyBase.Columns("IsPayPrintMulti")
            Me.columnIsTable = MyBase.Columns("IsTable")
            Me.columnIsRoundCent = MyBase.Columns("IsRoundCent")
            Me.columnIsWeighing = MyBase.Columns("IsWeighing")
            Me.columnWeightPrefixAmt = MyBase.Columns("WeightPrefixAmt")
            Me.columnWeightPrefixQty = MyBase.Columns("WeightPrefixQty")
            Me.columnWeightAmtDec = MyBase.Columns("WeightAmtDec")
            Me.columnWeightPrefixFrom = MyBase.Columns("WeightPrefixFrom")
            Me.columnWeightPrefixTo = MyBase.Columns("WeightPrefixTo")
            Me.columnWeightBarcodeFrom = MyBase.Columns("WeightBarcodeFrom")
            Me.columnWeightBarcodeTo = MyBase.Columns("WeightBarcodeTo")
            Me.columnWeightQtyAmtTo = MyBase.Columns("WeightQtyAmtTo")
            Me.columnWeightQtyAmtFrom = MyBase.Columns("WeightQtyAmtFrom")
            Me.columnWeightQtyDec = MyBase.Columns("WeightQtyDec")
            Me.columnPwpIsAllowDiff = MyBase.Columns("PwpIsAllowDiff")
            Me.columnPwpDiffQty = MyBase.Columns("PwpDiffQty")
            Me.columnPwpIsAllowSame = MyBase.Columns("PwpIsAllowSame")
            Me.columnTax1 = MyBase.Columns("Tax1")
            Me.columnHoldPrintMulti = MyBase.Columns("HoldPrintMulti")
            Me.columnHoldPrint = MyBase.Columns("HoldPrint")
            Me.columnTax = MyBase.Columns("Tax")
            Me.columnTaxType = MyBase.Columns("TaxType")
            Me.columnIsPromptHold = MyBase.Columns("IsPromptHold")
            Me.columnTax1TakeAway = MyBase.Columns("Tax1TakeAway")
            Me.columnUserTime = MyBase.Columns("UserTime")
            Me.columnMemberTime = MyBase.Columns("MemberTime")
            Me.columnTranTable = MyBase.Columns("TranTable")
            Me.columnItemIncludeTax = MyBase.Columns("ItemIncludeTax")
            Me.columnDrawerCreditCard = MyBase.Columns("DrawerCreditCard")
            Me.columnDrawerCashInOut = MyBase.Columns("DrawerCashInOut")
            Me.columnDrawerCashCount = MyBase.Columns("DrawerCashCount")
            Me.columnDelHoldControl = MyBase.Columns("DelHoldControl")
            Me.columnAlertPrice = MyBase.Columns("AlertPrice")
            Me.columnKitchenWaitTime = MyBase.Columns("KitchenWaitTime")
            Me.columnKitchenProgressTime = MyBase.Columns("KitchenProgressTime")
            Me.columnKitchenWaitLstPrint = MyBase.Columns("KitchenWaitLstPrint")
            Me.columnKitchenPrgLstPrint = MyBase.Columns("KitchenPrgLstPrint")
            Me.columnKitchenWaitLstOrder = MyBase.Columns("KitchenWaitLstOrder")
            Me.columnValidateTable = MyBase.Columns("ValidateTable")
            Me.columnUserToSm = MyBase.Columns("UserToSm")
            Me.columnQtyHoldControl = MyBase.Columns("QtyHoldControl")
            Me.columnDisplayLogo = MyBase.Columns("DisplayLogo")
            Me.columnScrollText = MyBase.Columns("ScrollText")
            Me.columnChgLastQtyControl = MyBase.Columns("ChgLastQtyControl")
            Me.columnAddUserToSM = MyBase.Columns("AddUserToSM")
            Me.columnIsCrCardDualReceipt = MyBase.Columns("IsCrCardDualReceipt")
            Me.columnIsCtrlReserveTblBef = MyBase.Columns("IsCtrlReserveTblBef")
            Me.columnIsCtrlReserveTblAft = MyBase.Columns("IsCtrlReserveTblAft")
            Me.columnTimeReserveBef = MyBase.Columns("TimeReserveBef")
            Me.columnTimeReserveAft = MyBase.Columns("TimeReserveAft")
            Me.columnKitchenSendItemAfterPay = MyBase.Columns("KitchenSendItemAfterPay")
            Me.columnMemPurQtyPerDay = MyBase.Columns("MemPurQtyPerDay")
            Me.columnIsMemPurQtyPerDay = MyBase.Columns("IsMemPurQtyPerDay")
            Me.columnIsAllowMemConTrx = MyBase.Columns("IsAllowMemConTrx")
            Me.columnIsAllowAuditTrack = MyBase.Columns("IsAllowAuditTrack")
            Me.columnStockDisAllowZero = MyBase.Columns("StockDisAllowZero")
            Me.columniMemDiscNStkPromoType = MyBase.Columns("iMemDiscNStkPromoType")
            Me.columniMemDiscNPWPType = MyBase.Columns("iMemDiscNPWPType")
            Me.columnsMemDiscNQtyDiscType = MyBase.Columns("sMemDiscNQtyDiscType")
            Me.columnsMemDiscNMixNMatchType = MyBase.Columns("sMemDiscNMixNMatchType")
            Me.columnsMemDiscNBuy1Free1Type = MyBase.Columns("sMemDiscNBuy1Free1Type")
            Me.columniTnPVersion = MyBase.Columns("iTnPVersion")
            Me.columnIsNewInstall = MyBase.Columns("IsNewInstall")
            Me.columnIsKioskDisplayNotes = MyBase.Columns("IsKioskDisplayNotes")
            Me.columnKioskRefreshTime = MyBase.Columns("KioskRefreshTime")
            Me.columnIsVisibleButton = MyBase.Columns("IsVisibleButton")
            Me.columniRefreshRetrieve = MyBase.Columns("iRefreshRetrieve")
            Me.columnsMsgMemDiscExMinPrice = MyBase.Columns("sMsgMemDiscExMinPrice")
            Me.columnsUseMinPriceForMemDisc = MyBase.Columns("sUseMinPriceForMemDisc")
            Me.columnsCheckUserCredit = MyBase.Columns("sCheckUserCredit")
            Me.columniTypeCheckUserCredit = MyBase.Columns("iTypeCheckUserCredit")
            Me.columnsCheckUserCreditOnHold = MyBase.Columns("sCheckUserCreditOnHold")
            Me.columnDepositType = MyBase.Columns("DepositType")
            Me.columnsSMItemPrompt = MyBase.Columns("sSMItemPrompt")
            Me.columnsSMTrxType = MyBase.Columns("sSMTrxType")
            Me.columnsEnableMultiVoucher = MyBase.Columns("sEnableMultiVoucher")
            Me.columnsAlertMemDateIsDue = MyBase.Columns("sAlertMemDateIsDue")
            Me.columnIsPax = MyBase.Columns("IsPax")
            Me.columnIsSalesPerson = MyBase.Columns("IsSalesPerson")
            Me.columnIsGoSalesAfterSelectTable = MyBase.Columns("IsGoSalesAfterSelectTable")
            Me.columnsOnGST = MyBase.Columns("sOnGST")
            Me.columndGSTPercent = MyBase.Columns("dGSTPercent")
            Me.columnsCheckHoldSale = MyBase.Columns("sCheckHoldSale")
            Me.columnsCheckClockOut = MyBase.Columns("sCheckClockOut")
            Me.columnsTrackNum = MyBase.Columns("sTrackNum")
            Me.columnsTrackStart = MyBase.Columns("sTrackStart")
            Me.columnsTrackEnd = MyBase.Columns("sTrackEnd")
            Me.columnsTrackColumn = MyBase.Columns("sTrackColumn")
            Me.columnsFieldSeparator = MyBase.Columns("sFieldSeparator")
            Me.columnsOnlyAllowSwipe = MyBase.Columns("sOnlyAllowSwipe")
            Me.columnIsAllowRefundBill = MyBase.Columns("IsAllowRefundBill")
            Me.columnIsAllowZeroPayment = MyBase.Columns("IsAllowZeroPayment")
            Me.columnIsAllowOutOfStockOrder = MyBase.Columns("IsAllowOutOfStockOrder")
            Me.columnIsMaskCardNum = MyBase.Columns("IsMaskCardNum")
            Me.columnsMTrackNum = MyBase.Columns("sMTrackNum")
            Me.columnsMTrackStart = MyBase.Columns("sMTrackStart")
            Me.columnsMTrackEnd = MyBase.Columns("sMTrackEnd")
            Me.columnsMTrackColumn = MyBase.Columns("sMTrackColumn")
            Me.columnsMFieldSeparator = MyBase.Columns("sMFieldSeparator")
            Me.columnsUseDefaultDiscount = MyBase.Columns("sUseDefaultDiscount")
            Me.columnIsForceDiscountReason = MyBase.Columns("IsForceDiscountReason")
            Me.columnBusinessCutOffDate = MyBase.Columns("BusinessCutOffDate")
            Me.columnBusinessCutOffTime = MyBase.Columns("BusinessCutOffTime")
            Me.columnCompulsoryCancelItemReason = MyBase.Columns("CompulsoryCancelItemReason")
            Me.columnIsDivertPrinter = MyBase.Columns("IsDivertPrinter")
            Me.columncardNumChar = MyBase.Columns("cardNumChar")
            Me.columncardNameChar = MyBase.Columns("cardNameChar")
            Me.columncardStartchar = MyBase.Columns("cardStartchar")
            Me.columncardEndChar = MyBase.Columns("cardEndChar")
            Me.columnsManualReadFr = MyBase.Columns("sManualReadFr")
            Me.columnsManualReadTo = MyBase.Columns("sManualReadTo")
            Me.columnsMManualReadFr = MyBase.Columns("sMManualReadFr")
            Me.columnsMManualReadTo = MyBase.Columns("sMManualReadTo")
            Me.columnIsEnableCCTV = MyBase.Columns("IsEnableCCTV")
            Me.columnCCTVIntegrationMethod = MyBase.Columns("CCTVIntegrationMethod")
            Me.columnCCTVMonitorFileName = MyBase.Columns("CCTVMonitorFileName")
            Me.columnCCTVPrinterName = MyBase.Columns("CCTVPrinterName")
            Me.columnLoginBackgroundPicPath = MyBase.Columns("LoginBackgroundPicPath")
            Me.columnInCardMechantId = MyBase.Columns("InCardMechantId")
            Me.columnIsBillDisc = MyBase.Columns("IsBillDisc")
            Me.columnInCardTransactionUrl = MyBase.Columns("InCardTransactionUrl")
            Me.columnIncardRegistrationUrl = MyBase.Columns("IncardRegistrationUrl")
            Me.columnInCardTransactionUrlTest = MyBase.Columns("InCardTransactionUrlTest")
            Me.columnIncardRegistrationUrlTest = MyBase.Columns("IncardRegistrationUrlTest")
            Me.columnInCardMode = MyBase.Columns("InCardMode")
            Me.columnBillDiscExclItemDisc = MyBase.Columns("BillDiscExclItemDisc")
            Me.columnIsAllowTradeIn = MyBase.Columns("IsAllowTradeIn")
            Me.columnInCardTransactionUrlOther = MyBase.Columns("InCardTransactionUrlOther")
            Me.columnIsGSTEnable = MyBase.Columns("IsGSTEnable")
            Me.columnGSTEffectiveDate = MyBase.Columns("GSTEffectiveDate")
            Me.columnIsTax1CompoundTax = MyBase.Columns("IsTax1CompoundTax")
            Me.columnIsKeepIncompleteSales = MyBase.Columns("IsKeepIncompleteSales")
            Me.columnInCardPointExcRedeem = MyBase.Columns("InCardPointExcRedeem")
            Me.columnsBlockMemDateIsDue = MyBase.Columns("sBlockMemDateIsDue")
            Me.columnDefaultTaxCode = MyBase.Columns("DefaultTaxCode")
            Me.columnIsUseDefaultTaxCode = MyBase.Columns("IsUseDefaultTaxCode")
            Me.columnIsEnableCreditSales = MyBase.Columns("IsEnableCreditSales")
            Me.columnMifareSiteCode = MyBase.Columns("MifareSiteCode")
            Me.columnIsNotAllowDecimalQty = MyBase.Columns("IsNotAllowDecimalQty")
            Me.columnSolvaDexHostName = MyBase.Columns("SolvaDexHostName")
            Me.columnSolvaDexLicenseID = MyBase.Columns("SolvaDexLicenseID")
            Me.columnSolvaDexIdentity = MyBase.Columns("SolvaDexIdentity")
            Me.columnSolvaDexUserID = MyBase.Columns("SolvaDexUserID")
            Me.columnSolvaDexIsAutoRefresh = MyBase.Columns("SolvaDexIsAutoRefresh")
            Me.columnSolvaDexPassword = MyBase.Columns("SolvaDexPassword")
            Me.columnSolvaDexAutoRefreshTimeFormat = MyBase.Columns("SolvaDexAutoRefreshTimeFormat")
            Me.columnSolvaDexAutoRefreshIn = MyBase.Columns("SolvaDexAutoRefreshIn")
            Me.columnSolvaDexTerminal = MyBase.Columns("SolvaDexTerminal")
            Me.columnSolvaDexApiURL = MyBase.Columns("SolvaDexApiURL")
            Me.columnDrawerCashInOutOnNew = MyBase.Columns("DrawerCashInOutOnNew")
            Me.columnIsEnableSVT = MyBase.Columns("IsEnableSVT")
            Me.columnSVTEffectiveFromDate = MyBase.Columns("SVTEffectiveFromDate")
            Me.columnSVTEffectiveToDate = MyBase.Columns("SVTEffectiveToDate")
            Me.columnIsEnableSLT = MyBase.Columns("IsEnableSLT")
            Me.columnSLTEffectiveFromDate = MyBase.Columns("SLTEffectiveFromDate")
            Me.columnSLTEffectiveToDate = MyBase.Columns("SLTEffectiveToDate")
            Me.columnGSTEffectiveToDate = MyBase.Columns("GSTEffectiveToDate")
            Me.columnSSTManualActivation = MyBase.Columns("SSTManualActivation")
            Me.columnIsUseOfflineStockBalance = MyBase.Columns("IsUseOfflineStockBalance")
            Me.columnIsPriceSSTExclusive = MyBase.Columns("IsPriceSSTExclusive")
            Me.columnMenuFontSize = MyBase.Columns("MenuFontSize")
            Me.columnWeighingIsLinked = MyBase.Columns("WeighingIsLinked")
            Me.columnWeighingComPortName = MyBase.Columns("WeighingComPortName")
            Me.columnWeighingDigitPositionFrom = MyBase.Columns("WeighingDigitPositionFrom")
            Me.columnWeighingDigitPositionTo = MyBase.Columns("WeighingDigitPositionTo")
            Me.columnIsPOSServer = MyBase.Columns("IsPOSServer")
            Me.columnInCardServer = MyBase.Columns("InCardServer")
            Me.columnInCardServerTLS = MyBase.Columns("InCardServerTLS")
            Me.columnInCardAPIEndPointUrl = MyBase.Columns("InCardAPIEndPointUrl")
            Me.columnAcStockIDShipping = MyBase.Columns("AcStockIDShipping")
            Me.columnAcStockUOMIDShipping = MyBase.Columns("AcStockUOMIDShipping")
            Me.columnIsEnableSolvaDexDeliveryApp = MyBase.Columns("IsEnableSolvaDexDeliveryApp")
            Me.columnIsWeighingMethod2 = MyBase.Columns("IsWeighingMethod2")
            Me.columnWeightM2PrefixFrom = MyBase.Columns("WeightM2PrefixFrom")
            Me.columnWeightM2PrefixTo = MyBase.Columns("WeightM2PrefixTo")
            Me.columnWeightM2BarcodeFrom = MyBase.Columns("WeightM2BarcodeFrom")
            Me.columnWeightM2BarcodeTo = MyBase.Columns("WeightM2BarcodeTo")
            Me.columnWeightM2AmtFrom = MyBase.Columns("WeightM2AmtFrom")
            Me.columnWeightM2AmtTo = MyBase.Columns("WeightM2AmtTo")
            Me.columnWeightM2QtyFrom = MyBase.Columns("WeightM2QtyFrom")
            Me.columnWeightM2QtyTo = MyBase.Columns("WeightM2QtyTo")
            Me.columnWeightM2AmtDecimal = MyBase.Columns("WeightM2AmtDecimal")
            Me.columnWeightM2QtyDecimal = MyBase.Columns("WeightM2QtyDecimal")
            Me.columnWeightM2PrefixQtyWithDecimal = MyBase.Columns("WeightM2PrefixQtyWithDecimal")
            Me.columnWeightM2PrefixQtyWithoutDecimal = MyBase.Columns("WeightM2PrefixQtyWithoutDecimal")
            Me.columnLogoPicPath = MyBase.Columns("LogoPicPath")
            Me.columnIncardRequestTime = MyBase.Columns("IncardRequestTime")
            Me.columnSolvaDexOrderIsEnableSoundNotification = MyBase.Columns("SolvaDexOrderIsEnableSoundNotification")
            Me.columnSolvaDexOrderSoundNotificationFilePath = MyBase.Columns("SolvaDexOrderSoundNotificationFilePath")
            Me.columnHomeDeliveryAutoRefreshIn = MyBase.Columns("HomeDeliveryAutoRefreshIn")
            Me.columnHomeDeliveryIsAutoRefresh = MyBase.Columns("HomeDeliveryIsAutoRefresh")
            Me.columnHomeDeliveryAutoRefreshTimeFormat = MyBase.Columns("HomeDeliveryAutoRefreshTimeFormat")
            Me.columnSystemTheme = MyBase.Columns("SystemTheme")
            Me.columnIsSubmitNonMemSales = MyBase.Columns("IsSubmitNonMemSales")
            Me.columnIsEnableINCardAPILog = MyBase.Columns("IsEnableINCardAPILog")
        End Sub
        
    End Class
    
End Class
