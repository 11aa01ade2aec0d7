Option Strict Off
Option Explicit On

Namespace HomeDeliveryServiceDataSetTableAdapters
    
    Partial Public Class SysSettingTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update( _
                    ByVal DownCounter As String,  _
                    ByVal Downport As Global.System.Nullable(Of Integer),  _
                    ByVal DownDbName As String,  _
                    ByVal DownUserName As String,  _
                    ByVal DownPassword As String,  _
                    ByVal UpCounter As String,  _
                    ByVal UpHost As String,  _
                    ByVal UpPort As Global.System.Nullable(Of Integer),  _
                    ByVal UpDbName As String,  _
                    ByVal UpUserName As String,  _
                    ByVal UpPassword As String,  _
                    ByVal KioskPassMain As String,  _
                    ByVal KioskPassExit As String,  _
                    ByVal IsRoundCent As String,  _
                    ByVal IsPayPrintMulti As String,  _
                    ByVal IsTable As String,  _
                    ByVal IsWeighing As String,  _
                    ByVal WeightPrefixAmt As String,  _
                    ByVal WeightPrefixQty As String,  _
                    ByVal WeightAmtDec As Global.System.Nullable(Of Integer),  _
                    ByVal WeightPrefixFrom As Global.System.Nullable(Of Integer),  _
                    ByVal WeightPrefixTo As Global.System.Nullable(Of Integer),  _
                    ByVal WeightBarcodeFrom As Global.System.Nullable(Of Integer),  _
                    ByVal WeightBarcodeTo As Global.System.Nullable(Of Integer),  _
                    ByVal WeightQtyAmtTo As Global.System.Nullable(Of Integer),  _
                    ByVal WeightQtyAmtFrom As Global.System.Nullable(Of Integer),  _
                    ByVal WeightQtyDec As Global.System.Nullable(Of Integer),  _
                    ByVal PwpIsAllowDiff As String,  _
                    ByVal PwpDiffQty As Global.System.Nullable(Of Integer),  _
                    ByVal PwpIsAllowSame As String,  _
                    ByVal Tax1 As Global.System.Nullable(Of Decimal),  _
                    ByVal HoldPrintMulti As String,  _
                    ByVal HoldPrint As Global.System.Nullable(Of Integer),  _
                    ByVal Tax As Global.System.Nullable(Of Decimal),  _
                    ByVal TaxType As Global.System.Nullable(Of Integer),  _
                    ByVal IsPromptHold As String,  _
                    ByVal Tax1TakeAway As String,  _
                    ByVal UserTime As Global.System.Nullable(Of Integer),  _
                    ByVal MemberTime As Global.System.Nullable(Of Integer),  _
                    ByVal TranTable As String,  _
                    ByVal ItemIncludeTax As String,  _
                    ByVal DrawerCreditCard As String,  _
                    ByVal DrawerCashInOut As String,  _
                    ByVal DrawerCashCount As String,  _
                    ByVal DelHoldControl As String,  _
                    ByVal AlertPrice As String,  _
                    ByVal ValidateTable As String,  _
                    ByVal KitchenWaitTime As Global.System.Nullable(Of Integer),  _
                    ByVal KitchenProgressTime As Global.System.Nullable(Of Integer),  _
                    ByVal KitchenWaitLstPrint As String,  _
                    ByVal KitchenPrgLstPrint As String,  _
                    ByVal KitchenWaitLstOrder As String,  _
                    ByVal AddUserToSM As String,  _
                    ByVal UserToSm As Global.System.Nullable(Of Integer),  _
                    ByVal QtyHoldControl As String,  _
                    ByVal DisplayLogo As String,  _
                    ByVal ScrollText As String,  _
                    ByVal IsCrCardDualReceipt As String,  _
                    ByVal ChgLastQtyControl As String,  _
                    ByVal IsCtrlReserveTblBef As String,  _
                    ByVal IsCtrlReserveTblAft As String,  _
                    ByVal TimeReserveBef As Global.System.Nullable(Of Decimal),  _
                    ByVal TimeReserveAft As Global.System.Nullable(Of Decimal),  _
                    ByVal KitchenSendItemAfterPay As String,  _
                    ByVal MemPurQtyPerDay As Global.System.Nullable(Of Integer),  _
                    ByVal IsMemPurQtyPerDay As String,  _
                    ByVal IsAllowMemConTrx As String,  _
                    ByVal IsAllowAuditTrack As String,  _
                    ByVal StockDisAllowZero As String,  _
                    ByVal iMemDiscNStkPromoType As Global.System.Nullable(Of Integer),  _
                    ByVal iMemDiscNPWPType As Global.System.Nullable(Of Integer),  _
                    ByVal sMemDiscNQtyDiscType As String,  _
                    ByVal sMemDiscNMixNMatchType As String,  _
                    ByVal sMemDiscNBuy1Free1Type As String,  _
                    ByVal iTnPVersion As Global.System.Nullable(Of Integer),  _
                    ByVal IsKioskDisplayNotes As String,  _
                    ByVal KioskRefreshTime As Global.System.Nullable(Of Integer),  _
                    ByVal IsNewInstall As String,  _
                    ByVal IsVisibleButton As String,  _
                    ByVal iRefreshRetrieve As Global.System.Nullable(Of Integer),  _
                    ByVal sMsgMemDiscExMinPrice As String,  _
                    ByVal sUseMinPriceForMemDisc As String,  _
                    ByVal sCheckUserCreditOnHold As String,  _
                    ByVal sCheckUserCredit As String,  _
                    ByVal iTypeCheckUserCredit As Global.System.Nullable(Of Integer),  _
                    ByVal DepositType As Global.System.Nullable(Of Integer),  _
                    ByVal sSMTrxType As Global.System.Nullable(Of Integer),  _
                    ByVal sSMItemPrompt As String,  _
                    ByVal sEnableMultiVoucher As String,  _
                    ByVal sAlertMemDateIsDue As String,  _
                    ByVal IsPax As String,  _
                    ByVal IsSalesPerson As String,  _
                    ByVal IsGoSalesAfterSelectTable As String,  _
                    ByVal sOnGST As String,  _
                    ByVal dGSTPercent As Global.System.Nullable(Of Decimal),  _
                    ByVal sCheckHoldSale As String,  _
                    ByVal sCheckClockOut As String,  _
                    ByVal sTrackNum As String,  _
                    ByVal sTrackStart As String,  _
                    ByVal sTrackEnd As String,  _
                    ByVal sTrackColumn As String,  _
                    ByVal sFieldSeparator As String,  _
                    ByVal sOnlyAllowSwipe As String,  _
                    ByVal IsAllowRefundBill As String,  _
                    ByVal IsAllowZeroPayment As String,  _
                    ByVal IsAllowOutOfStockOrder As String,  _
                    ByVal sCreditCardStart As String,  _
                    ByVal sCreditCardEnd As String,  _
                    ByVal IsMaskCardNum As String,  _
                    ByVal sMTrackNum As String,  _
                    ByVal sMTrackStart As String,  _
                    ByVal sMTrackEnd As String,  _
                    ByVal sMTrackColumn As String,  _
                    ByVal sMFieldSeparator As String,  _
                    ByVal sCreditCardColumn As String,  _
                    ByVal sCreditCardSeparator As String,  _
                    ByVal sUseDefaultDiscount As String,  _
                    ByVal IsForceDiscountReason As String,  _
                    ByVal BusinessCutOffTime As String,  _
                    ByVal BusinessCutOffDate As String,  _
                    ByVal IsDivertPrinter As String,  _
                    ByVal CompulsoryCancelItemReason As String,  _
                    ByVal cardStartchar As String,  _
                    ByVal cardEndChar As String,  _
                    ByVal cardNumChar As String,  _
                    ByVal cardNameChar As String,  _
                    ByVal sManualReadFr As Global.System.Nullable(Of Integer),  _
                    ByVal sManualReadTo As Global.System.Nullable(Of Integer),  _
                    ByVal sMManualReadFr As Global.System.Nullable(Of Integer),  _
                    ByVal sMManualReadTo As Global.System.Nullable(Of Integer),  _
                    ByVal LoginBackgroundPicPath As String,  _
                    ByVal IsEnableCCTV As String,  _
                    ByVal CCTVIntegrationMethod As String,  _
                    ByVal CCTVMonitorFileName As String,  _
                    ByVal CCTVPrinterName As String,  _
                    ByVal PrintByQty As String,  _
                    ByVal InCardMechantId As String,  _
                    ByVal IsBillDisc As String,  _
                    ByVal BillDiscExclItemDisc As String,  _
                    ByVal InCardMode As Global.System.Nullable(Of Integer),  _
                    ByVal InCardTransactionUrl As String,  _
                    ByVal IncardRegistrationUrl As String,  _
                    ByVal InCardTransactionUrlTest As String,  _
                    ByVal IncardRegistrationUrlTest As String,  _
                    ByVal IsAllowTradeIn As String,  _
                    ByVal InCardTransactionUrlOther As String,  _
                    ByVal IsKeepIncompleteSales As String,  _
                    ByVal IsGSTEnable As String,  _
                    ByVal GSTEffectiveDate As Global.System.Nullable(Of Date),  _
                    ByVal IsTax1CompoundTax As String,  _
                    ByVal IsEnableGst As String,  _
                    ByVal InCardPointExcRedeem As String,  _
                    ByVal sBlockMemDateIsDue As String,  _
                    ByVal BackendIntegrationType As String,  _
                    ByVal DefaultTaxCode As String,  _
                    ByVal IsUseDefaultTaxCode As String,  _
                    ByVal IsEnableCreditSales As String,  _
                    ByVal MifareSiteCode As String,  _
                    ByVal IsNotAllowDecimalQty As String,  _
                    ByVal POSServerPort As Global.System.Nullable(Of Integer),  _
                    ByVal SolvaDexHostName As String,  _
                    ByVal SolvaDexLicenseID As String,  _
                    ByVal SolvaDexIdentity As String,  _
                    ByVal SolvaDexUserID As String,  _
                    ByVal SolvaDexPassword As String,  _
                    ByVal SolvaDexIsAutoRefresh As String,  _
                    ByVal SolvaDexAutoRefreshIn As Global.System.Nullable(Of Integer),  _
                    ByVal SolvaDexAutoRefreshTimeFormat As String,  _
                    ByVal SolvaDexTerminal As String,  _
                    ByVal SolvaDexApiURL As String,  _
                    ByVal DrawerCashInOutOnNew As String,  _
                    ByVal SSTManualActivation As String,  _
                    ByVal IsEnableSVT As String,  _
                    ByVal SVTEffectiveFromDate As Global.System.Nullable(Of Date),  _
                    ByVal SVTEffectiveToDate As Global.System.Nullable(Of Date),  _
                    ByVal IsEnableSLT As String,  _
                    ByVal SLTEffectiveFromDate As Global.System.Nullable(Of Date),  _
                    ByVal SLTEffectiveToDate As Global.System.Nullable(Of Date),  _
                    ByVal GSTEffectiveToDate As Global.System.Nullable(Of Date),  _
                    ByVal IsUseOfflineStockBalance As String,  _
                    ByVal IsPriceSSTExclusive As String,  _
                    ByVal MenuFontSize As Global.System.Nullable(Of Integer),  _
                    ByVal WeighingIsLinked As String,  _
                    ByVal WeighingComPortName As String,  _
                    ByVal WeighingDigitPositionFrom As Integer,  _
                    ByVal WeighingDigitPositionTo As Integer,  _
                    ByVal AcClientSocketID As String,  _
                    ByVal IsPOSServer As String,  _
                    ByVal InCardServer As Global.System.Nullable(Of Integer),  _
                    ByVal InCardServerTLS As String,  _
                    ByVal InCardAPIEndPointUrl As String,  _
                    ByVal SolvadexNewOrder As String,  _
                    ByVal AcStockIDShipping As String,  _
                    ByVal AcStockUOMIDShipping As String,  _
                    ByVal IsEnableSolvaDexDeliveryApp As String,  _
                    ByVal IsWeighingMethod2 As String,  _
                    ByVal WeightM2PrefixFrom As Global.System.Nullable(Of Integer),  _
                    ByVal WeightM2PrefixTo As Global.System.Nullable(Of Integer),  _
                    ByVal WeightM2BarcodeFrom As Global.System.Nullable(Of Integer),  _
                    ByVal WeightM2BarcodeTo As Global.System.Nullable(Of Integer),  _
                    ByVal WeightM2AmtFrom As Global.System.Nullable(Of Integer),  _
                    ByVal WeightM2AmtTo As Global.System.Nullable(Of Integer),  _
                    ByVal WeightM2QtyFrom As Global.System.Nullable(Of Integer),  _
                    ByVal WeightM2QtyTo As Global.System.Nullable(Of Integer),  _
                    ByVal WeightM2AmtDecimal As Global.System.Nullable(Of Integer),  _
                    ByVal WeightM2QtyDecimal As Global.System.Nullable(Of Integer),  _
                    ByVal WeightM2PrefixQtyWithDecimal As String,  _
                    ByVal WeightM2PrefixQtyWithoutDecimal As String,  _
                    ByVal LogoPicPath As String,  _
                    ByVal IsEnableQuantityAlertLevelOnSellForPOS As String,  _
                    ByVal QuantityAlertLevelOnSellMethodForPOS As String,  _
                    ByVal IncardRequestTime As String,  _
                    ByVal SolvaDexVendor As String,  _
                    ByVal O2OEcomAPIURL As String,  _
                    ByVal O2OEcomAPIKey As String,  _
                    ByVal IsEnforcePasswordComplexityForPOSUser As String,  _
                    ByVal SolvaDexOrderIsEnableSoundNotification As String,  _
                    ByVal SolvaDexOrderSoundNotificationFilePath As String,  _
                    ByVal Original_DownCounter As String,  _
                    ByVal Original_DownHost As String,  _
                    ByVal Original_Downport As Global.System.Nullable(Of Integer),  _
                    ByVal Original_DownDbName As String,  _
                    ByVal Original_DownUserName As String,  _
                    ByVal Original_DownPassword As String,  _
                    ByVal Original_UpCounter As String,  _
                    ByVal Original_UpHost As String,  _
                    ByVal Original_UpPort As Global.System.Nullable(Of Integer),  _
                    ByVal Original_UpDbName As String,  _
                    ByVal Original_UpUserName As String,  _
                    ByVal Original_UpPassword As String,  _
                    ByVal Original_KioskPassMain As String,  _
                    ByVal Original_KioskPassExit As String,  _
                    ByVal Original_IsRoundCent As String,  _
                    ByVal Original_IsPayPrintMulti As String,  _
                    ByVal Original_IsTable As String,  _
                    ByVal Original_IsWeighing As String,  _
                    ByVal Original_WeightPrefixAmt As String,  _
                    ByVal Original_WeightPrefixQty As String,  _
                    ByVal Original_WeightAmtDec As Global.System.Nullable(Of Integer),  _
                    ByVal Original_WeightPrefixFrom As Global.System.Nullable(Of Integer),  _
                    ByVal Original_WeightPrefixTo As Global.System.Nullable(Of Integer),  _
                    ByVal Original_WeightBarcodeFrom As Global.System.Nullable(Of Integer),  _
                    ByVal Original_WeightBarcodeTo As Global.System.Nullable(Of Integer),  _
                    ByVal Original_WeightQtyAmtTo As Global.System.Nullable(Of Integer),  _
                    ByVal Original_WeightQtyAmtFrom As Global.System.Nullable(Of Integer),  _
                    ByVal Original_WeightQtyDec As Global.System.Nullable(Of Integer),  _
                    ByVal Original_PwpIsAllowDiff As String,  _
                    ByVal Original_PwpDiffQty As Global.System.Nullable(Of Integer),  _
                    ByVal Original_PwpIsAllowSame As String,  _
                    ByVal Original_Tax1 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_HoldPrintMulti As String,  _
                    ByVal Original_HoldPrint As Global.System.Nullable(Of Integer),  _
                    ByVal Original_Tax As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TaxType As Global.System.Nullable(Of Integer),  _
                    ByVal Original_IsPromptHold As String,  _
                    ByVal Original_Tax1TakeAway As String,  _
                    ByVal Original_UserTime As Global.System.Nullable(Of Integer),  _
                    ByVal Original_MemberTime As Global.System.Nullable(Of Integer),  _
                    ByVal Original_TranTable As String,  _
                    ByVal Original_ItemIncludeTax As String,  _
                    ByVal Original_DrawerCreditCard As String,  _
                    ByVal Original_DrawerCashInOut As String,  _
                    ByVal Original_DrawerCashCount As String,  _
                    ByVal Original_DelHoldControl As String,  _
                    ByVal Original_AlertPrice As String,  _
                    ByVal Original_ValidateTable As String,  _
                    ByVal Original_KitchenWaitTime As Global.System.Nullable(Of Integer),  _
                    ByVal Original_KitchenProgressTime As Global.System.Nullable(Of Integer),  _
                    ByVal Original_KitchenWaitLstPrint As String,  _
                    ByVal Original_KitchenPrgLstPrint As String,  _
                    ByVal Original_KitchenWaitLstOrder As String,  _
                    ByVal Original_AddUserToSM As String,  _
                    ByVal Original_UserToSm As Global.System.Nullable(Of Integer),  _
                    ByVal Original_QtyHoldControl As String,  _
                    ByVal Original_DisplayLogo As String,  _
                    ByVal Original_IsCrCardDualReceipt As String,  _
                    ByVal Original_ChgLastQtyControl As String,  _
                    ByVal Original_IsCtrlReserveTblBef As String,  _
                    ByVal Original_IsCtrlReserveTblAft As String,  _
                    ByVal Original_TimeReserveBef As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TimeReserveAft As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_KitchenSendItemAfterPay As String,  _
                    ByVal Original_MemPurQtyPerDay As Global.System.Nullable(Of Integer),  _
                    ByVal Original_IsMemPurQtyPerDay As String,  _
                    ByVal Original_IsAllowMemConTrx As String,  _
                    ByVal Original_IsAllowAuditTrack As String,  _
                    ByVal Original_StockDisAllowZero As String,  _
                    ByVal Original_iMemDiscNStkPromoType As Global.System.Nullable(Of Integer),  _
                    ByVal Original_iMemDiscNPWPType As Global.System.Nullable(Of Integer),  _
                    ByVal Original_sMemDiscNQtyDiscType As String,  _
                    ByVal Original_sMemDiscNMixNMatchType As String,  _
                    ByVal Original_sMemDiscNBuy1Free1Type As String,  _
                    ByVal Original_iTnPVersion As Global.System.Nullable(Of Integer),  _
                    ByVal Original_IsKioskDisplayNotes As String,  _
                    ByVal Original_KioskRefreshTime As Global.System.Nullable(Of Integer),  _
                    ByVal Original_IsNewInstall As String,  _
                    ByVal Original_IsVisibleButton As String,  _
                    ByVal Original_iRefreshRetrieve As Global.System.Nullable(Of Integer),  _
                    ByVal Original_sMsgMemDiscExMinPrice As String,  _
                    ByVal Original_sUseMinPriceForMemDisc As String,  _
                    ByVal Original_sCheckUserCreditOnHold As String,  _
                    ByVal Original_sCheckUserCredit As String,  _
                    ByVal Original_iTypeCheckUserCredit As Global.System.Nullable(Of Integer),  _
                    ByVal Original_DepositType As Global.System.Nullable(Of Integer),  _
                    ByVal Original_sSMTrxType As Global.System.Nullable(Of Integer),  _
                    ByVal Original_sSMItemPrompt As String,  _
                    ByVal Original_sEnableMultiVoucher As String,  _
                    ByVal Original_sAlertMemDateIsDue As String,  _
                    ByVal Original_IsPax As String,  _
                    ByVal Original_IsSalesPerson As String,  _
                    ByVal Original_IsGoSalesAfterSelectTable As String,  _
                    ByVal Original_sOnGST As String,  _
                    ByVal Original_dGSTPercent As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_sCheckHoldSale As String,  _
                    ByVal Original_sCheckClockOut As String,  _
                    ByVal Original_sTrackNum As String,  _
                    ByVal Original_sTrackStart As String,  _
                    ByVal Original_sTrackEnd As String,  _
                    ByVal Original_sTrackColumn As String,  _
                    ByVal Original_sFieldSeparator As String,  _
                    ByVal Original_sOnlyAllowSwipe As String,  _
                    ByVal Original_IsAllowRefundBill As String,  _
                    ByVal Original_IsAllowZeroPayment As String,  _
                    ByVal Original_IsAllowOutOfStockOrder As String,  _
                    ByVal Original_sCreditCardStart As String,  _
                    ByVal Original_sCreditCardEnd As String,  _
                    ByVal Original_IsMaskCardNum As String,  _
                    ByVal Original_sMTrackNum As String,  _
                    ByVal Original_sMTrackStart As String,  _
                    ByVal Original_sMTrackEnd As String,  _
                    ByVal Original_sMTrackColumn As String,  _
                    ByVal Original_sMFieldSeparator As String,  _
                    ByVal Original_sCreditCardColumn As String,  _
                    ByVal Original_sCreditCardSeparator As String,  _
                    ByVal Original_sUseDefaultDiscount As String,  _
                    ByVal Original_IsForceDiscountReason As String,  _
                    ByVal Original_BusinessCutOffTime As String,  _
                    ByVal Original_BusinessCutOffDate As String,  _
                    ByVal Original_IsDivertPrinter As String,  _
                    ByVal Original_CompulsoryCancelItemReason As String,  _
                    ByVal Original_cardStartchar As String,  _
                    ByVal Original_cardEndChar As String,  _
                    ByVal Original_cardNumChar As String,  _
                    ByVal Original_cardNameChar As String,  _
                    ByVal Original_sManualReadFr As Global.System.Nullable(Of Integer),  _
                    ByVal Original_sManualReadTo As Global.System.Nullable(Of Integer),  _
                    ByVal Original_sMManualReadFr As Global.System.Nullable(Of Integer),  _
                    ByVal Original_sMManualReadTo As Global.System.Nullable(Of Integer),  _
                    ByVal Original_LoginBackgroundPicPath As String,  _
                    ByVal Original_IsEnableCCTV As String,  _
                    ByVal Original_CCTVIntegrationMethod As String,  _
                    ByVal Original_CCTVMonitorFileName As String,  _
                    ByVal Original_CCTVPrinterName As String,  _
                    ByVal Original_PrintByQty As String,  _
                    ByVal Original_InCardMechantId As String,  _
                    ByVal Original_IsBillDisc As String,  _
                    ByVal Original_BillDiscExclItemDisc As String,  _
                    ByVal Original_InCardMode As Global.System.Nullable(Of Integer),  _
                    ByVal Original_InCardTransactionUrl As String,  _
                    ByVal Original_IncardRegistrationUrl As String,  _
                    ByVal Original_InCardTransactionUrlTest As String,  _
                    ByVal Original_IncardRegistrationUrlTest As String,  _
                    ByVal Original_IsAllowTradeIn As String,  _
                    ByVal Original_InCardTransactionUrlOther As String,  _
                    ByVal Original_IsKeepIncompleteSales As String,  _
                    ByVal Original_IsGSTEnable As String,  _
                    ByVal Original_GSTEffectiveDate As Global.System.Nullable(Of Date),  _
                    ByVal Original_IsTax1CompoundTax As String,  _
                    ByVal Original_IsEnableGst As String,  _
                    ByVal Original_InCardPointExcRedeem As String,  _
                    ByVal Original_sBlockMemDateIsDue As String,  _
                    ByVal Original_BackendIntegrationType As String,  _
                    ByVal Original_DefaultTaxCode As String,  _
                    ByVal Original_IsUseDefaultTaxCode As String,  _
                    ByVal Original_IsEnableCreditSales As String,  _
                    ByVal Original_MifareSiteCode As String,  _
                    ByVal Original_IsNotAllowDecimalQty As String,  _
                    ByVal Original_POSServerPort As Global.System.Nullable(Of Integer),  _
                    ByVal Original_SolvaDexHostName As String,  _
                    ByVal Original_SolvaDexLicenseID As String,  _
                    ByVal Original_SolvaDexIdentity As String,  _
                    ByVal Original_SolvaDexUserID As String,  _
                    ByVal Original_SolvaDexPassword As String,  _
                    ByVal Original_SolvaDexIsAutoRefresh As String,  _
                    ByVal Original_SolvaDexAutoRefreshIn As Global.System.Nullable(Of Integer),  _
                    ByVal Original_SolvaDexAutoRefreshTimeFormat As String,  _
                    ByVal Original_SolvaDexTerminal As String,  _
                    ByVal Original_SolvaDexApiURL As String,  _
                    ByVal Original_DrawerCashInOutOnNew As String,  _
                    ByVal Original_SSTManualActivation As String,  _
                    ByVal Original_IsEnableSVT As String,  _
                    ByVal Original_SVTEffectiveFromDate As Global.System.Nullable(Of Date),  _
                    ByVal Original_SVTEffectiveToDate As Global.System.Nullable(Of Date),  _
                    ByVal Original_IsEnableSLT As String,  _
                    ByVal Original_SLTEffectiveFromDate As Global.System.Nullable(Of Date),  _
                    ByVal Original_SLTEffectiveToDate As Global.System.Nullable(Of Date),  _
                    ByVal Original_GSTEffectiveToDate As Global.System.Nullable(Of Date),  _
                    ByVal Original_IsUseOfflineStockBalance As String,  _
                    ByVal Original_IsPriceSSTExclusive As String,  _
                    ByVal Original_MenuFontSize As Global.System.Nullable(Of Integer),  _
                    ByVal Original_WeighingIsLinked As String,  _
                    ByVal Original_WeighingComPortName As String,  _
                    ByVal Original_WeighingDigitPositionFrom As Integer,  _
                    ByVal Original_WeighingDigitPositionTo As Integer,  _
                    ByVal Original_AcClientSocketID As String,  _
                    ByVal Original_IsPOSServer As String,  _
                    ByVal Original_InCardServer As Global.System.Nullable(Of Integer),  _
                    ByVal Original_InCardServerTLS As String,  _
                    ByVal Original_InCardAPIEndPointUrl As String,  _
                    ByVal Original_SolvadexNewOrder As String,  _
                    ByVal Original_AcStockIDShipping As String,  _
                    ByVal Original_AcStockUOMIDShipping As String,  _
                    ByVal Original_IsEnableSolvaDexDeliveryApp As String,  _
                    ByVal Original_IsWeighingMethod2 As String,  _
                    ByVal Original_WeightM2PrefixFrom As Global.System.Nullable(Of Integer),  _
                    ByVal Original_WeightM2PrefixTo As Global.System.Nullable(Of Integer),  _
                    ByVal Original_WeightM2BarcodeFrom As Global.System.Nullable(Of Integer),  _
                    ByVal Original_WeightM2BarcodeTo As Global.System.Nullable(Of Integer),  _
                    ByVal Original_WeightM2AmtFrom As Global.System.Nullable(Of Integer),  _
                    ByVal Original_WeightM2AmtTo As Global.System.Nullable(Of Integer),  _
                    ByVal Original_WeightM2QtyFrom As Global.System.Nullable(Of Integer),  _
                    ByVal Original_WeightM2QtyTo As Global.System.Nullable(Of Integer),  _
                    ByVal Original_WeightM2AmtDecimal As Global.System.Nullable(Of Integer),  _
                    ByVal Original_WeightM2QtyDecimal As Global.System.Nullable(Of Integer),  _
                    ByVal Original_WeightM2PrefixQtyWithDecimal As String,  _
                    ByVal Original_WeightM2PrefixQtyWithoutDecimal As String,  _
                    ByVal Original_LogoPicPath As String,  _
                    ByVal Original_IsEnableQuantityAlertLevelOnSellForPOS As String,  _
                    ByVal Original_QuantityAlertLevelOnSellMethodForPOS As String,  _
                    ByVal Original_IncardRequestTime As String,  _
                    ByVal Original_SolvaDexVendor As String,  _
                    ByVal Original_O2OEcomAPIURL As String,  _
                    ByVal Original_O2OEcomAPIKey As String,  _
                    ByVal Original_IsEnforcePasswordComplexityForPOSUser As String,  _
                    ByVal Original_SolvaDexOrderIsEnableSoundNotification As String,  _
                    ByVal Original_SolvaDexOrderSoundNotificationFilePath As String) As Integer
            Return Me.Update(DownCounter, Original_DownHost, Downport, DownDbName, DownUserName, DownPassword, UpCounter, UpHost, UpPort, UpDbName, UpUserName, UpPassword, KioskPassMain, KioskPassExit, IsRoundCent, IsPayPrintMulti, IsTable, IsWeighing, WeightPrefixAmt, WeightPrefixQty, WeightAmtDec, WeightPrefixFrom, WeightPrefixTo, WeightBarcodeFrom, WeightBarcodeTo, WeightQtyAmtTo, WeightQtyAmtFrom, WeightQtyDec, PwpIsAllowDiff, PwpDiffQty, PwpIsAllowSame, Tax1, HoldPrintMulti, HoldPrint, Tax, TaxType, IsPromptHold, Tax1TakeAway, UserTime, MemberTime, TranTable, ItemIncludeTax, DrawerCreditCard, DrawerCashInOut, DrawerCashCount, DelHoldControl, AlertPrice, ValidateTable, KitchenWaitTime, KitchenProgressTime, KitchenWaitLstPrint, KitchenPrgLstPrint, KitchenWaitLstOrder, AddUserToSM, UserToSm, QtyHoldControl, DisplayLogo, ScrollText, IsCrCardDualReceipt, ChgLastQtyControl, IsCtrlReserveTblBef, IsCtrlReserveTblAft, TimeReserveBef, TimeReserveAft, KitchenSendItemAfterPay, MemPurQtyPerDay, IsMemPurQtyPerDay, IsAllowMemConTrx, IsAllowAuditTrack, StockDisAllowZero, iMemDiscNStkPromoType, iMemDiscNPWPType, sMemDiscNQtyDiscType, sMemDiscNMixNMatchType, sMemDiscNBuy1Free1Type, iTnPVersion, IsKioskDisplayNotes, KioskRefreshTime, IsNewInstall, IsVisibleButton, iRefreshRetrieve, sMsgMemDiscExMinPrice, sUseMinPriceForMemDisc, sCheckUserCreditOnHold, sCheckUserCredit, iTypeCheckUserCredit, DepositType, sSMTrxType, sSMItemPrompt, sEnableMultiVoucher, sAlertMemDateIsDue, IsPax, IsSalesPerson, IsGoSalesAfterSelectTable, sOnGST, dGSTPercent, sCheckHoldSale, sCheckClockOut, sTrackNum, sTrackStart, sTrackEnd, sTrackColumn, sFieldSeparator, sOnlyAllowSwipe, IsAllowRefundBill, IsAllowZeroPayment, IsAllowOutOfStockOrder, sCreditCardStart, sCreditCardEnd, IsMaskCardNum, sMTrackNum, sMTrackStart, sMTrackEnd, sMTrackColumn, sMFieldSeparator, sCreditCardColumn, sCreditCardSeparator, sUseDefaultDiscount, IsForceDiscountReason, BusinessCutOffTime, BusinessCutOffDate, IsDivertPrinter, CompulsoryCancelItemReason, cardStartchar, cardEndChar, cardNumChar, cardNameChar, sManualReadFr, sManualReadTo, sMManualReadFr, sMManualReadTo, LoginBackgroundPicPath, IsEnableCCTV, CCTVIntegrationMethod, CCTVMonitorFileName, CCTVPrinterName, PrintByQty, InCardMechantId, IsBillDisc, BillDiscExclItemDisc, InCardMode, InCardTransactionUrl, IncardRegistrationUrl, InCardTransactionUrlTest, IncardRegistrationUrlTest, IsAllowTradeIn, InCardTransactionUrlOther, IsKeepIncompleteSales, IsGSTEnable, GSTEffectiveDate, IsTax1CompoundTax, IsEnableGst, InCardPointExcRedeem, sBlockMemDateIsDue, BackendIntegrationType, DefaultTaxCode, IsUseDefaultTaxCode, IsEnableCreditSales, MifareSiteCode, IsNotAllowDecimalQty, POSServerPort, SolvaDexHostName, SolvaDexLicenseID, SolvaDexIdentity, SolvaDexUserID, SolvaDexPassword, SolvaDexIsAutoRefresh, SolvaDexAutoRefreshIn, SolvaDexAutoRefreshTimeFormat, SolvaDexTerminal, SolvaDexApiURL, DrawerCashInOutOnNew, SSTManualActivation, IsEnableSVT, SVTEffectiveFromDate, SVTEffectiveToDate, IsEnableSLT, SLTEffectiveFromDate, SLTEffectiveToDate, GSTEffectiveToDate, IsUseOfflineStockBalance, IsPriceSSTExclusive, MenuFontSize, WeighingIsLinked, WeighingComPortName, WeighingDigitPositionFrom, WeighingDigitPositionTo, AcClientSocketID, IsPOSServer, InCardServer, InCardServerTLS, InCardAPIEndPointUrl, SolvadexNewOrder, AcStockIDShipping, AcStockUOMIDShipping, IsEnableSolvaDexDeliveryApp, IsWeighingMethod2, WeightM2PrefixFrom, WeightM2PrefixTo, WeightM2BarcodeFrom, WeightM2BarcodeTo, WeightM2AmtFrom, WeightM2AmtTo, WeightM2QtyFrom, WeightM2QtyTo, WeightM2AmtDecimal, WeightM2QtyDecimal, WeightM2PrefixQtyWithDecimal, WeightM2PrefixQtyWithoutDecimal, LogoPicPath, IsEnableQuantityAlertLevelOnSellForPOS, QuantityAlertLevelOnSellMethodForPOS, IncardRequestTime, SolvaDexVendor, O2OEcomAPIURL, O2OEcomAPIKey, IsEnforcePasswordComplexityForPOSUser, SolvaDexOrderIsEnableSoundNotification, SolvaDexOrderSoundNotificationFilePath, Original_DownCounter, Original_DownHost, Original_Downport, Original_DownDbName, Original_DownUserName, Original_DownPassword, Original_UpCounter, Original_UpHost, Original_UpPort, Original_UpDbName, Original_UpUserName, Original_UpPassword, Original_KioskPassMain, Original_KioskPassExit, Original_IsRoundCent, Original_IsPayPrintMulti, Original_IsTable, Original_IsWeighing, Original_WeightPrefixAmt, Original_WeightPrefixQty, Original_WeightAmtDec, Original_WeightPrefixFrom, Original_WeightPrefixTo, Original_WeightBarcodeFrom, Original_WeightBarcodeTo, Original_WeightQtyAmtTo, Original_WeightQtyAmtFrom, Original_WeightQtyDec, Original_PwpIsAllowDiff, Original_PwpDiffQty, Original_PwpIsAllowSame, Original_Tax1, Original_HoldPrintMulti, Original_HoldPrint, Original_Tax, Original_TaxType, Original_IsPromptHold, Original_Tax1TakeAway, Original_UserTime, Original_MemberTime, Original_TranTable, Original_ItemIncludeTax, Original_DrawerCreditCard, Original_DrawerCashInOut, Original_DrawerCashCount, Original_DelHoldControl, Original_AlertPrice, Original_ValidateTable, Original_KitchenWaitTime, Original_KitchenProgressTime, Original_KitchenWaitLstPrint, Original_KitchenPrgLstPrint, Original_KitchenWaitLstOrder, Original_AddUserToSM, Original_UserToSm, Original_QtyHoldControl, Original_DisplayLogo, Original_IsCrCardDualReceipt, Original_ChgLastQtyControl, Original_IsCtrlReserveTblBef, Original_IsCtrlReserveTblAft, Original_TimeReserveBef, Original_TimeReserveAft, Original_KitchenSendItemAfterPay, Original_MemPurQtyPerDay, Original_IsMemPurQtyPerDay, Original_IsAllowMemConTrx, Original_IsAllowAuditTrack, Original_StockDisAllowZero, Original_iMemDiscNStkPromoType, Original_iMemDiscNPWPType, Original_sMemDiscNQtyDiscType, Original_sMemDiscNMixNMatchType, Original_sMemDiscNBuy1Free1Type, Original_iTnPVersion, Original_IsKioskDisplayNotes, Original_KioskRefreshTime, Original_IsNewInstall, Original_IsVisibleButton, Original_iRefreshRetrieve, Original_sMsgMemDiscExMinPrice, Original_sUseMinPriceForMemDisc, Original_sCheckUserCreditOnHold, Original_sCheckUserCredit, Original_iTypeCheckUserCredit, Original_DepositType, Original_sSMTrxType, Original_sSMItemPrompt, Original_sEnableMultiVoucher, Original_sAlertMemDateIsDue, Original_IsPax, Original_IsSalesPerson, Original_IsGoSalesAfterSelectTable, Original_sOnGST, Original_dGSTPercent, Original_sCheckHoldSale, Original_sCheckClockOut, Original_sTrackNum, Original_sTrackStart, Original_sTrackEnd, Original_sTrackColumn, Original_sFieldSeparator, Original_sOnlyAllowSwipe, Original_IsAllowRefundBill, Original_IsAllowZeroPayment, Original_IsAllowOutOfStockOrder, Original_sCreditCardStart, Original_sCreditCardEnd, Original_IsMaskCardNum, Original_sMTrackNum, Original_sMTrackStart, Original_sMTrackEnd, Original_sMTrackColumn, Original_sMFieldSeparator, Original_sCreditCardColumn, Original_sCreditCardSeparator, Original_sUseDefaultDiscount, Original_IsForceDiscountReason, Original_BusinessCutOffTime, Original_BusinessCutOffDate, Original_IsDivertPrinter, Original_CompulsoryCancelItemReason, Original_cardStartchar, Original_cardEndChar, Original_cardNumChar, Original_cardNameChar, Original_sManualReadFr, Original_sManualReadTo, Original_sMManualReadFr, Original_sMManualReadTo, Original_LoginBackgroundPicPath, Original_IsEnableCCTV, Original_CCTVIntegrationMethod, Original_CCTVMonitorFileName, Original_CCTVPrinterName, Original_PrintByQty, Original_InCardMechantId, Original_IsBillDisc, Original_BillDiscExclItemDisc, Original_InCardMode, Original_InCardTransactionUrl, Original_IncardRegistrationUrl, Original_InCardTransactionUrlTest, Original_IncardRegistrationUrlTest, Original_IsAllowTradeIn, Original_InCardTransactionUrlOther, Original_IsKeepIncompleteSales, Original_IsGSTEnable, Original_GSTEffectiveDate, Original_IsTax1CompoundTax, Original_IsEnableGst, Original_InCardPointExcRedeem, Original_sBlockMemDateIsDue, Original_BackendIntegrationType, Original_DefaultTaxCode, Original_IsUseDefaultTaxCode, Original_IsEnableCreditSales, Original_MifareSiteCode, Original_IsNotAllowDecimalQty, Original_POSServerPort, Original_SolvaDexHostName, Original_SolvaDexLicenseID, Original_SolvaDexIdentity, Original_SolvaDexUserID, Original_SolvaDexPassword, Original_SolvaDexIsAutoRefresh, Original_SolvaDexAutoRefreshIn, Original_SolvaDexAutoRefreshTimeFormat, Original_SolvaDexTerminal, Original_SolvaDexApiURL, Original_DrawerCashInOutOnNew, Original_SSTManualActivation, Original_IsEnableSVT, Original_SVTEffectiveFromDate, Original_SVTEffectiveToDate, Original_IsEnableSLT, Original_SLTEffectiveFromDate, Original_SLTEffectiveToDate, Original_GSTEffectiveToDate, Original_IsUseOfflineStockBalance, Original_IsPriceSSTExclusive, Original_MenuFontSize, Original_WeighingIsLinked, Original_WeighingComPortName, Original_WeighingDigitPositionFrom, Original_WeighingDigitPositionTo, Original_AcClientSocketID, Original_IsPOSServer, Original_InCardServer, Original_InCardServerTLS, Original_InCardAPIEndPointUrl, Original_SolvadexNewOrder, Original_AcStockIDShipping, Original_AcStockUOMIDShipping, Original_IsEnableSolvaDexDeliveryApp, Original_IsWeighingMethod2, Original_WeightM2PrefixFrom, Original_WeightM2PrefixTo, Original_WeightM2BarcodeFrom, Original_WeightM2BarcodeTo, Original_WeightM2AmtFrom, Original_WeightM2AmtTo, Original_WeightM2QtyFrom, Original_WeightM2QtyTo, Original_WeightM2AmtDecimal, Original_WeightM2QtyDecimal, Original_WeightM2PrefixQtyWithDecimal, Original_WeightM2PrefixQtyWithoutDecimal, Original_LogoPicPath, Original_IsEnableQuantityAlertLevelOnSellForPOS, Original_QuantityAlertLevelOnSellMethodForPOS, Original_IncardRequestTime, Original_SolvaDexVendor, Original_O2OEcomAPIURL, Original_O2OEcomAPIKey, Original_IsEnforcePasswordComplexityForPOSUser, Original_SolvaDexOrderIsEnableSoundNotification, Original_SolvaDexOrderSoundNotificationFilePath)
        End Function
    End Class
    
End Namespace
