Namespace HomeDeliveryServiceDataSetTableAdapters
    
    Partial Public Class SysSettingTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overridable Overloads Function Update( _
                    ByVal DownCounter As String,  _
                    ByVal DownHost As String,  _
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
            If (DownCounter Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(0).Value = DownCounter
            End If
            If (DownHost Is Nothing) Then
                Throw New Global.System.ArgumentNullException("DownHost")
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = DownHost
            End If
            If (Downport.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(Downport.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (DownDbName Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = DownDbName
            End If
            If (DownUserName Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = DownUserName
            End If
            If (DownPassword Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = DownPassword
            End If
            If (UpCounter Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = UpCounter
            End If
            If (UpHost Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(7).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = UpHost
            End If
            If (UpPort.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(UpPort.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (UpDbName Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(9).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = UpDbName
            End If
            If (UpUserName Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(10).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = UpUserName
            End If
            If (UpPassword Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(11).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = UpPassword
            End If
            If (KioskPassMain Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(12).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = KioskPassMain
            End If
            If (KioskPassExit Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(13).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = KioskPassExit
            End If
            If (IsRoundCent Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(14).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = IsRoundCent
            End If
            If (IsPayPrintMulti Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(15).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = IsPayPrintMulti
            End If
            If (IsTable Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(16).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = IsTable
            End If
            If (IsWeighing Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(17).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = IsWeighing
            End If
            If (WeightPrefixAmt Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(18).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(18).Value = WeightPrefixAmt
            End If
            If (WeightPrefixQty Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(19).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(19).Value = WeightPrefixQty
            End If
            If (WeightAmtDec.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(WeightAmtDec.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (WeightPrefixFrom.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(WeightPrefixFrom.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (WeightPrefixTo.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(22).Value = CType(WeightPrefixTo.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (WeightBarcodeFrom.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(WeightBarcodeFrom.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(23).Value = Global.System.DBNull.Value
            End If
            If (WeightBarcodeTo.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(24).Value = CType(WeightBarcodeTo.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (WeightQtyAmtTo.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(25).Value = CType(WeightQtyAmtTo.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(25).Value = Global.System.DBNull.Value
            End If
            If (WeightQtyAmtFrom.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(26).Value = CType(WeightQtyAmtFrom.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (WeightQtyDec.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(27).Value = CType(WeightQtyDec.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(27).Value = Global.System.DBNull.Value
            End If
            If (PwpIsAllowDiff Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(28).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(28).Value = PwpIsAllowDiff
            End If
            If (PwpDiffQty.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(29).Value = CType(PwpDiffQty.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(29).Value = Global.System.DBNull.Value
            End If
            If (PwpIsAllowSame Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(30).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(30).Value = PwpIsAllowSame
            End If
            If (Tax1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(31).Value = CType(Tax1.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(31).Value = Global.System.DBNull.Value
            End If
            If (HoldPrintMulti Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(32).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(32).Value = HoldPrintMulti
            End If
            If (HoldPrint.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(33).Value = CType(HoldPrint.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(33).Value = Global.System.DBNull.Value
            End If
            If (Tax.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(34).Value = CType(Tax.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(34).Value = Global.System.DBNull.Value
            End If
            If (TaxType.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(35).Value = CType(TaxType.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(35).Value = Global.System.DBNull.Value
            End If
            If (IsPromptHold Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(36).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(36).Value = IsPromptHold
            End If
            If (Tax1TakeAway Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(37).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(37).Value = Tax1TakeAway
            End If
            If (UserTime.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(38).Value = CType(UserTime.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(38).Value = Global.System.DBNull.Value
            End If
            If (MemberTime.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(39).Value = CType(MemberTime.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(39).Value = Global.System.DBNull.Value
            End If
            If (TranTable Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(40).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(40).Value = TranTable
            End If
            If (ItemIncludeTax Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(41).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(41).Value = ItemIncludeTax
            End If
            If (DrawerCreditCard Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(42).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(42).Value = DrawerCreditCard
            End If
            If (DrawerCashInOut Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(43).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(43).Value = DrawerCashInOut
            End If
            If (DrawerCashCount Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(44).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(44).Value = DrawerCashCount
            End If
            If (DelHoldControl Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(45).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(45).Value = DelHoldControl
            End If
            If (AlertPrice Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(46).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(46).Value = AlertPrice
            End If
            If (ValidateTable Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(47).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(47).Value = ValidateTable
            End If
            If (KitchenWaitTime.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(48).Value = CType(KitchenWaitTime.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(48).Value = Global.System.DBNull.Value
            End If
            If (KitchenProgressTime.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(49).Value = CType(KitchenProgressTime.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(49).Value = Global.System.DBNull.Value
            End If
            If (KitchenWaitLstPrint Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(50).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(50).Value = KitchenWaitLstPrint
            End If
            If (KitchenPrgLstPrint Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(51).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(51).Value = KitchenPrgLstPrint
            End If
            If (KitchenWaitLstOrder Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(52).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(52).Value = KitchenWaitLstOrder
            End If
            If (AddUserToSM Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(53).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(53).Value = AddUserToSM
            End If
            If (UserToSm.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(54).Value = CType(UserToSm.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(54).Value = Global.System.DBNull.Value
            End If
            If (QtyHoldControl Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(55).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(55).Value = QtyHoldControl
            End If
            If (DisplayLogo Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(56).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(56).Value = DisplayLogo
            End If
            If (ScrollText Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(57).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(57).Value = ScrollText
            End If
            If (IsCrCardDualReceipt Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(58).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(58).Value = IsCrCardDualReceipt
            End If
            If (ChgLastQtyControl Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(59).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(59).Value = ChgLastQtyControl
            End If
            If (IsCtrlReserveTblBef Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(60).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(60).Value = IsCtrlReserveTblBef
            End If
            If (IsCtrlReserveTblAft Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(61).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(61).Value = IsCtrlReserveTblAft
            End If
            If (TimeReserveBef.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(62).Value = CType(TimeReserveBef.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(62).Value = Global.System.DBNull.Value
            End If
            If (TimeReserveAft.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(63).Value = CType(TimeReserveAft.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(63).Value = Global.System.DBNull.Value
            End If
            If (KitchenSendItemAfterPay Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(64).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(64).Value = KitchenSendItemAfterPay
            End If
            If (MemPurQtyPerDay.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(65).Value = CType(MemPurQtyPerDay.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(65).Value = Global.System.DBNull.Value
            End If
            If (IsMemPurQtyPerDay Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(66).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(66).Value = IsMemPurQtyPerDay
            End If
            If (IsAllowMemConTrx Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(67).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(67).Value = IsAllowMemConTrx
            End If
            If (IsAllowAuditTrack Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(68).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(68).Value = IsAllowAuditTrack
            End If
            If (StockDisAllowZero Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(69).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(69).Value = StockDisAllowZero
            End If
            If (iMemDiscNStkPromoType.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(70).Value = CType(iMemDiscNStkPromoType.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(70).Value = Global.System.DBNull.Value
            End If
            If (iMemDiscNPWPType.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(71).Value = CType(iMemDiscNPWPType.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(71).Value = Global.System.DBNull.Value
            End If
            If (sMemDiscNQtyDiscType Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(72).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(72).Value = sMemDiscNQtyDiscType
            End If
            If (sMemDiscNMixNMatchType Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(73).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(73).Value = sMemDiscNMixNMatchType
            End If
            If (sMemDiscNBuy1Free1Type Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(74).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(74).Value = sMemDiscNBuy1Free1Type
            End If
            If (iTnPVersion.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(75).Value = CType(iTnPVersion.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(75).Value = Global.System.DBNull.Value
            End If
            If (IsKioskDisplayNotes Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(76).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(76).Value = IsKioskDisplayNotes
            End If
            If (KioskRefreshTime.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(77).Value = CType(KioskRefreshTime.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(77).Value = Global.System.DBNull.Value
            End If
            If (IsNewInstall Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(78).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(78).Value = IsNewInstall
            End If
            If (IsVisibleButton Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(79).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(79).Value = IsVisibleButton
            End If
            If (iRefreshRetrieve.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(80).Value = CType(iRefreshRetrieve.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(80).Value = Global.System.DBNull.Value
            End If
            If (sMsgMemDiscExMinPrice Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(81).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(81).Value = sMsgMemDiscExMinPrice
            End If
            If (sUseMinPriceForMemDisc Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(82).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(82).Value = sUseMinPriceForMemDisc
            End If
            If (sCheckUserCreditOnHold Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(83).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(83).Value = sCheckUserCreditOnHold
            End If
            If (sCheckUserCredit Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(84).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(84).Value = sCheckUserCredit
            End If
            If (iTypeCheckUserCredit.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(85).Value = CType(iTypeCheckUserCredit.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(85).Value = Global.System.DBNull.Value
            End If
            If (DepositType.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(86).Value = CType(DepositType.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(86).Value = Global.System.DBNull.Value
            End If
            If (sSMTrxType.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(87).Value = CType(sSMTrxType.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(87).Value = Global.System.DBNull.Value
            End If
            If (sSMItemPrompt Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(88).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(88).Value = sSMItemPrompt
            End If
            If (sEnableMultiVoucher Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(89).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(89).Value = sEnableMultiVoucher
            End If
            If (sAlertMemDateIsDue Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(90).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(90).Value = sAlertMemDateIsDue
            End If
            If (IsPax Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(91).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(91).Value = IsPax
            End If
            If (IsSalesPerson Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(92).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(92).Value = IsSalesPerson
            End If
            If (IsGoSalesAfterSelectTable Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(93).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(93).Value = IsGoSalesAfterSelectTable
            End If
            If (sOnGST Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(94).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(94).Value = sOnGST
            End If
            If (dGSTPercent.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(95).Value = CType(dGSTPercent.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(95).Value = Global.System.DBNull.Value
            End If
            If (sCheckHoldSale Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(96).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(96).Value = sCheckHoldSale
            End If
            If (sCheckClockOut Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(97).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(97).Value = sCheckClockOut
            End If
            If (sTrackNum Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(98).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(98).Value = sTrackNum
            End If
            If (sTrackStart Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(99).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(99).Value = sTrackStart
            End If
            If (sTrackEnd Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(100).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(100).Value = sTrackEnd
            End If
            If (sTrackColumn Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(101).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(101).Value = sTrackColumn
            End If
            If (sFieldSeparator Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(102).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(102).Value = sFieldSeparator
            End If
            If (sOnlyAllowSwipe Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(103).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(103).Value = sOnlyAllowSwipe
            End If
            If (IsAllowRefundBill Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(104).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(104).Value = IsAllowRefundBill
            End If
            If (IsAllowZeroPayment Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(105).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(105).Value = IsAllowZeroPayment
            End If
            If (IsAllowOutOfStockOrder Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(106).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(106).Value = IsAllowOutOfStockOrder
            End If
            If (sCreditCardStart Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(107).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(107).Value = sCreditCardStart
            End If
            If (sCreditCardEnd Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(108).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(108).Value = sCreditCardEnd
            End If
            If (IsMaskCardNum Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(109).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(109).Value = IsMaskCardNum
            End If
            If (sMTrackNum Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(110).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(110).Value = sMTrackNum
            End If
            If (sMTrackStart Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(111).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(111).Value = sMTrackStart
            End If
            If (sMTrackEnd Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(112).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(112).Value = sMTrackEnd
            End If
            If (sMTrackColumn Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(113).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(113).Value = sMTrackColumn
            End If
            If (sMFieldSeparator Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(114).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(114).Value = sMFieldSeparator
            End If
            If (sCreditCardColumn Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(115).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(115).Value = sCreditCardColumn
            End If
            If (sCreditCardSeparator Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(116).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(116).Value = sCreditCardSeparator
            End If
            If (sUseDefaultDiscount Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(117).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(117).Value = sUseDefaultDiscount
            End If
            If (IsForceDiscountReason Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(118).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(118).Value = IsForceDiscountReason
            End If
            If (BusinessCutOffTime Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(119).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(119).Value = BusinessCutOffTime
            End If
            If (BusinessCutOffDate Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(120).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(120).Value = BusinessCutOffDate
            End If
            If (IsDivertPrinter Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(121).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(121).Value = IsDivertPrinter
            End If
            If (CompulsoryCancelItemReason Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(122).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(122).Value = CompulsoryCancelItemReason
            End If
            If (cardStartchar Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(123).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(123).Value = cardStartchar
            End If
            If (cardEndChar Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(124).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(124).Value = cardEndChar
            End If
            If (cardNumChar Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(125).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(125).Value = cardNumChar
            End If
            If (cardNameChar Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(126).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(126).Value = cardNameChar
            End If
            If (sManualReadFr.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(127).Value = CType(sManualReadFr.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(127).Value = Global.System.DBNull.Value
            End If
            If (sManualReadTo.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(128).Value = CType(sManualReadTo.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(128).Value = Global.System.DBNull.Value
            End If
            If (sMManualReadFr.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(129).Value = CType(sMManualReadFr.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(129).Value = Global.System.DBNull.Value
            End If
            If (sMManualReadTo.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(130).Value = CType(sMManualReadTo.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(130).Value = Global.System.DBNull.Value
            End If
            If (LoginBackgroundPicPath Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(131).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(131).Value = LoginBackgroundPicPath
            End If
            If (IsEnableCCTV Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(132).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(132).Value = IsEnableCCTV
            End If
            If (CCTVIntegrationMethod Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(133).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(133).Value = CCTVIntegrationMethod
            End If
            If (CCTVMonitorFileName Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(134).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(134).Value = CCTVMonitorFileName
            End If
            If (CCTVPrinterName Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(135).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(135).Value = CCTVPrinterName
            End If
            If (PrintByQty Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(136).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(136).Value = PrintByQty
            End If
            If (InCardMechantId Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(137).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(137).Value = InCardMechantId
            End If
            If (IsBillDisc Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(138).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(138).Value = IsBillDisc
            End If
            If (BillDiscExclItemDisc Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(139).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(139).Value = BillDiscExclItemDisc
            End If
            If (InCardMode.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(140).Value = CType(InCardMode.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(140).Value = Global.System.DBNull.Value
            End If
            If (InCardTransactionUrl Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(141).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(141).Value = InCardTransactionUrl
            End If
            If (IncardRegistrationUrl Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(142).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(142).Value = IncardRegistrationUrl
            End If
            If (InCardTransactionUrlTest Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(143).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(143).Value = InCardTransactionUrlTest
            End If
            If (IncardRegistrationUrlTest Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(144).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(144).Value = IncardRegistrationUrlTest
            End If
            If (IsAllowTradeIn Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(145).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(145).Value = IsAllowTradeIn
            End If
            If (InCardTransactionUrlOther Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(146).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(146).Value = InCardTransactionUrlOther
            End If
            If (IsKeepIncompleteSales Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(147).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(147).Value = IsKeepIncompleteSales
            End If
            If (IsGSTEnable Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(148).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(148).Value = IsGSTEnable
            End If
            If (GSTEffectiveDate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(149).Value = CType(GSTEffectiveDate.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(149).Value = Global.System.DBNull.Value
            End If
            If (IsTax1CompoundTax Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(150).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(150).Value = IsTax1CompoundTax
            End If
            If (IsEnableGst Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(151).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(151).Value = IsEnableGst
            End If
            If (InCardPointExcRedeem Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(152).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(152).Value = InCardPointExcRedeem
            End If
            If (sBlockMemDateIsDue Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(153).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(153).Value = sBlockMemDateIsDue
            End If
            If (BackendIntegrationType Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(154).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(154).Value = BackendIntegrationType
            End If
            If (DefaultTaxCode Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(155).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(155).Value = DefaultTaxCode
            End If
            If (IsUseDefaultTaxCode Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(156).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(156).Value = IsUseDefaultTaxCode
            End If
            If (IsEnableCreditSales Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(157).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(157).Value = IsEnableCreditSales
            End If
            If (MifareSiteCode Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(158).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(158).Value = MifareSiteCode
            End If
            If (IsNotAllowDecimalQty Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(159).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(159).Value = IsNotAllowDecimalQty
            End If
            If (POSServerPort.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(160).Value = CType(POSServerPort.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(160).Value = Global.System.DBNull.Value
            End If
            If (SolvaDexHostName Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(161).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(161).Value = SolvaDexHostName
            End If
            If (SolvaDexLicenseID Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(162).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(162).Value = SolvaDexLicenseID
            End If
            If (SolvaDexIdentity Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(163).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(163).Value = SolvaDexIdentity
            End If
            If (SolvaDexUserID Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(164).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(164).Value = SolvaDexUserID
            End If
            If (SolvaDexPassword Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(165).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(165).Value = SolvaDexPassword
            End If
            If (SolvaDexIsAutoRefresh Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(166).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(166).Value = SolvaDexIsAutoRefresh
            End If
            If (SolvaDexAutoRefreshIn.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(167).Value = CType(SolvaDexAutoRefreshIn.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(167).Value = Global.System.DBNull.Value
            End If
            If (SolvaDexAutoRefreshTimeFormat Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(168).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(168).Value = SolvaDexAutoRefreshTimeFormat
            End If
            If (SolvaDexTerminal Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(169).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(169).Value = SolvaDexTerminal
            End If
            If (SolvaDexApiURL Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(170).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(170).Value = SolvaDexApiURL
            End If
            If (DrawerCashInOutOnNew Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(171).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(171).Value = DrawerCashInOutOnNew
            End If
            If (SSTManualActivation Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(172).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(172).Value = SSTManualActivation
            End If
            If (IsEnableSVT Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(173).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(173).Value = IsEnableSVT
            End If
            If (SVTEffectiveFromDate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(174).Value = CType(SVTEffectiveFromDate.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(174).Value = Global.System.DBNull.Value
            End If
            If (SVTEffectiveToDate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(175).Value = CType(SVTEffectiveToDate.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(175).Value = Global.System.DBNull.Value
            End If
            If (IsEnableSLT Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(176).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(176).Value = IsEnableSLT
            End If
            If (SLTEffectiveFromDate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(177).Value = CType(SLTEffectiveFromDate.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(177).Value = Global.System.DBNull.Value
            End If
            If (SLTEffectiveToDate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(178).Value = CType(SLTEffectiveToDate.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(178).Value = Global.System.DBNull.Value
            End If
            If (GSTEffectiveToDate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(179).Value = CType(GSTEffectiveToDate.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(179).Value = Global.System.DBNull.Value
            End If
            If (IsUseOfflineStockBalance Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(180).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(180).Value = IsUseOfflineStockBalance
            End If
            If (IsPriceSSTExclusive Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(181).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(181).Value = IsPriceSSTExclusive
            End If
            If (MenuFontSize.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(182).Value = CType(MenuFontSize.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(182).Value = Global.System.DBNull.Value
            End If
            If (WeighingIsLinked Is Nothing) Then
                Throw New Global.System.ArgumentNullException("WeighingIsLinked")
            Else
                Me.Adapter.UpdateCommand.Parameters(183).Value = WeighingIsLinked
            End If
            If (WeighingComPortName Is Nothing) Then
                Throw New Global.System.ArgumentNullException("WeighingComPortName")
            Else
                Me.Adapter.UpdateCommand.Parameters(184).Value = WeighingComPortName
            End If
            Me.Adapter.UpdateCommand.Parameters(185).Value = CType(WeighingDigitPositionFrom,Integer)
            Me.Adapter.UpdateCommand.Parameters(186).Value = CType(WeighingDigitPositionTo,Integer)
            If (AcClientSocketID Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(187).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(187).Value = AcClientSocketID
            End If
            If (IsPOSServer Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(188).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(188).Value = IsPOSServer
            End If
            If (InCardServer.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(189).Value = CType(InCardServer.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(189).Value = Global.System.DBNull.Value
            End If
            If (InCardServerTLS Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(190).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(190).Value = InCardServerTLS
            End If
            If (InCardAPIEndPointUrl Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(191).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(191).Value = InCardAPIEndPointUrl
            End If
            If (SolvadexNewOrder Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(192).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(192).Value = SolvadexNewOrder
            End If
            If (AcStockIDShipping Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(193).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(193).Value = AcStockIDShipping
            End If
            If (AcStockUOMIDShipping Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(194).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(194).Value = AcStockUOMIDShipping
            End If
            If (IsEnableSolvaDexDeliveryApp Is Nothing) Then
                Throw New Global.System.ArgumentNullException("IsEnableSolvaDexDeliveryApp")
            Else
                Me.Adapter.UpdateCommand.Parameters(195).Value = IsEnableSolvaDexDeliveryApp
            End If
            If (IsWeighingMethod2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(196).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(196).Value = IsWeighingMethod2
            End If
            If (WeightM2PrefixFrom.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(197).Value = CType(WeightM2PrefixFrom.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(197).Value = Global.System.DBNull.Value
            End If
            If (WeightM2PrefixTo.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(198).Value = CType(WeightM2PrefixTo.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(198).Value = Global.System.DBNull.Value
            End If
            If (WeightM2BarcodeFrom.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(199).Value = CType(WeightM2BarcodeFrom.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(199).Value = Global.System.DBNull.Value
            End If
            If (WeightM2BarcodeTo.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(200).Value = CType(WeightM2BarcodeTo.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(200).Value = Global.System.DBNull.Value
            End If
            If (WeightM2AmtFrom.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(201).Value = CType(WeightM2AmtFrom.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(201).Value = Global.System.DBNull.Value
            End If
            If (WeightM2AmtTo.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(202).Value = CType(WeightM2AmtTo.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(202).Value = Global.System.DBNull.Value
            End If
            If (WeightM2QtyFrom.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(203).Value = CType(WeightM2QtyFrom.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(203).Value = Global.System.DBNull.Value
            End If
            If (WeightM2QtyTo.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(204).Value = CType(WeightM2QtyTo.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(204).Value = Global.System.DBNull.Value
            End If
            If (WeightM2AmtDecimal.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(205).Value = CType(WeightM2AmtDecimal.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(205).Value = Global.System.DBNull.Value
            End If
            If (WeightM2QtyDecimal.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(206).Value = CType(WeightM2QtyDecimal.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(206).Value = Global.System.DBNull.Value
            End If
            If (WeightM2PrefixQtyWithDecimal Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(207).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(207).Value = WeightM2PrefixQtyWithDecimal
            End If
            If (WeightM2PrefixQtyWithoutDecimal Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(208).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(208).Value = WeightM2PrefixQtyWithoutDecimal
            End If
            If (LogoPicPath Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(209).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(209).Value = LogoPicPath
            End If
            If (IsEnableQuantityAlertLevelOnSellForPOS Is Nothing) Then
                Throw New Global.System.ArgumentNullException("IsEnableQuantityAlertLevelOnSellForPOS")
            Else
                Me.Adapter.UpdateCommand.Parameters(210).Value = IsEnableQuantityAlertLevelOnSellForPOS
            End If
            If (QuantityAlertLevelOnSellMethodForPOS Is Nothing) Then
                Throw New Global.System.ArgumentNullException("QuantityAlertLevelOnSellMethodForPOS")
            Else
                Me.Adapter.UpdateCommand.Parameters(211).Value = QuantityAlertLevelOnSellMethodForPOS
            End If
            If (IncardRequestTime Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(212).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(212).Value = IncardRequestTime
            End If
            If (SolvaDexVendor Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(213).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(213).Value = SolvaDexVendor
            End If
            If (O2OEcomAPIURL Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(214).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(214).Value = O2OEcomAPIURL
            End If
            If (O2OEcomAPIKey Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(215).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(215).Value = O2OEcomAPIKey
            End If
            If (IsEnforcePasswordComplexityForPOSUser Is Nothing) Then
                Throw New Global.System.ArgumentNullException("IsEnforcePasswordComplexityForPOSUser")
            Else
                Me.Adapter.UpdateCommand.Parameters(216).Value = IsEnforcePasswordComplexityForPOSUser
            End If
            If (SolvaDexOrderIsEnableSoundNotification Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(217).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(217).Value = SolvaDexOrderIsEnableSoundNotification
            End If
            If (SolvaDexOrderSoundNotificationFilePath Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(218).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(218).Value = SolvaDexOrderSoundNotificationFilePath
            End If
            If (Original_DownCounter Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(219).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(220).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(219).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(220).Value = CType(Original_DownCounter,String)
            End If
            If (Original_DownHost Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_DownHost")
            Else
                Me.Adapter.UpdateCommand.Parameters(221).Value = CType(Original_DownHost,String)
            End If
            If (Original_Downport.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(222).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(223).Value = CType(Original_Downport.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(222).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(223).Value = Global.System.DBNull.Value
            End If
            If (Original_DownDbName Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(224).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(225).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(224).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(225).Value = CType(Original_DownDbName,String)
            End If
            If (Original_DownUserName Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(226).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(227).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(226).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(227).Value = CType(Original_DownUserName,String)
            End If
            If (Original_DownPassword Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(228).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(229).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(228).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(229).Value = CType(Original_DownPassword,String)
            End If
            If (Original_UpCounter Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(230).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(231).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(230).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(231).Value = CType(Original_UpCounter,String)
            End If
            If (Original_UpHost Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(232).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(233).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(232).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(233).Value = CType(Original_UpHost,String)
            End If
            If (Original_UpPort.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(234).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(235).Value = CType(Original_UpPort.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(234).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(235).Value = Global.System.DBNull.Value
            End If
            If (Original_UpDbName Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(236).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(237).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(236).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(237).Value = CType(Original_UpDbName,String)
            End If
            If (Original_UpUserName Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(238).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(239).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(238).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(239).Value = CType(Original_UpUserName,String)
            End If
            If (Original_UpPassword Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(240).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(241).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(240).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(241).Value = CType(Original_UpPassword,String)
            End If
            If (Original_KioskPassMain Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(242).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(243).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(242).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(243).Value = CType(Original_KioskPassMain,String)
            End If
            If (Original_KioskPassExit Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(244).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(245).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(244).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(245).Value = CType(Original_KioskPassExit,String)
            End If
            If (Original_IsRoundCent Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(246).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(247).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(246).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(247).Value = CType(Original_IsRoundCent,String)
            End If
            If (Original_IsPayPrintMulti Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(248).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(249).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(248).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(249).Value = CType(Original_IsPayPrintMulti,String)
            End If
            If (Original_IsTable Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(250).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(251).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(250).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(251).Value = CType(Original_IsTable,String)
            End If
            If (Original_IsWeighing Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(252).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(253).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(252).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(253).Value = CType(Original_IsWeighing,String)
            End If
            If (Original_WeightPrefixAmt Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(254).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(255).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(254).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(255).Value = CType(Original_WeightPrefixAmt,String)
            End If
            If (Original_WeightPrefixQty Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(256).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(257).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(256).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(257).Value = CType(Original_WeightPrefixQty,String)
            End If
            If (Original_WeightAmtDec.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(258).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(259).Value = CType(Original_WeightAmtDec.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(258).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(259).Value = Global.System.DBNull.Value
            End If
            If (Original_WeightPrefixFrom.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(260).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(261).Value = CType(Original_WeightPrefixFrom.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(260).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(261).Value = Global.System.DBNull.Value
            End If
            If (Original_WeightPrefixTo.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(262).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(263).Value = CType(Original_WeightPrefixTo.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(262).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(263).Value = Global.System.DBNull.Value
            End If
            If (Original_WeightBarcodeFrom.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(264).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(265).Value = CType(Original_WeightBarcodeFrom.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(264).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(265).Value = Global.System.DBNull.Value
            End If
            If (Original_WeightBarcodeTo.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(266).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(267).Value = CType(Original_WeightBarcodeTo.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(266).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(267).Value = Global.System.DBNull.Value
            End If
            If (Original_WeightQtyAmtTo.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(268).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(269).Value = CType(Original_WeightQtyAmtTo.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(268).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(269).Value = Global.System.DBNull.Value
            End If
            If (Original_WeightQtyAmtFrom.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(270).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(271).Value = CType(Original_WeightQtyAmtFrom.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(270).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(271).Value = Global.System.DBNull.Value
            End If
            If (Original_WeightQtyDec.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(272).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(273).Value = CType(Original_WeightQtyDec.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(272).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(273).Value = Global.System.DBNull.Value
            End If
            If (Original_PwpIsAllowDiff Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(274).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(275).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(274).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(275).Value = CType(Original_PwpIsAllowDiff,String)
            End If
            If (Original_PwpDiffQty.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(276).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(277).Value = CType(Original_PwpDiffQty.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(276).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(277).Value = Global.System.DBNull.Value
            End If
            If (Original_PwpIsAllowSame Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(278).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(279).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(278).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(279).Value = CType(Original_PwpIsAllowSame,String)
            End If
            If (Original_Tax1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(280).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(281).Value = CType(Original_Tax1.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(280).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(281).Value = Global.System.DBNull.Value
            End If
            If (Original_HoldPrintMulti Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(282).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(283).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(282).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(283).Value = CType(Original_HoldPrintMulti,String)
            End If
            If (Original_HoldPrint.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(284).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(285).Value = CType(Original_HoldPrint.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(284).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(285).Value = Global.System.DBNull.Value
            End If
            If (Original_Tax.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(286).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(287).Value = CType(Original_Tax.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(286).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(287).Value = Global.System.DBNull.Value
            End If
            If (Original_TaxType.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(288).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(289).Value = CType(Original_TaxType.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(288).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(289).Value = Global.System.DBNull.Value
            End If
            If (Original_IsPromptHold Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(290).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(291).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(290).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(291).Value = CType(Original_IsPromptHold,String)
            End If
            If (Original_Tax1TakeAway Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(292).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(293).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(292).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(293).Value = CType(Original_Tax1TakeAway,String)
            End If
            If (Original_UserTime.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(294).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(295).Value = CType(Original_UserTime.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(294).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(295).Value = Global.System.DBNull.Value
            End If
            If (Original_MemberTime.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(296).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(297).Value = CType(Original_MemberTime.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(296).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(297).Value = Global.System.DBNull.Value
            End If
            If (Original_TranTable Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(298).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(299).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(298).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(299).Value = CType(Original_TranTable,String)
            End If
            If (Original_ItemIncludeTax Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(300).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(301).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(300).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(301).Value = CType(Original_ItemIncludeTax,String)
            End If
            If (Original_DrawerCreditCard Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(302).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(303).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(302).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(303).Value = CType(Original_DrawerCreditCard,String)
            End If
            If (Original_DrawerCashInOut Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(304).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(305).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(304).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(305).Value = CType(Original_DrawerCashInOut,String)
            End If
            If (Original_DrawerCashCount Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(306).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(307).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(306).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(307).Value = CType(Original_DrawerCashCount,String)
            End If
            If (Original_DelHoldControl Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(308).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(309).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(308).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(309).Value = CType(Original_DelHoldControl,String)
            End If
            If (Original_AlertPrice Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(310).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(311).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(310).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(311).Value = CType(Original_AlertPrice,String)
            End If
            If (Original_ValidateTable Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(312).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(313).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(312).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(313).Value = CType(Original_ValidateTable,String)
            End If
            If (Original_KitchenWaitTime.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(314).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(315).Value = CType(Original_KitchenWaitTime.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(314).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(315).Value = Global.System.DBNull.Value
            End If
            If (Original_KitchenProgressTime.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(316).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(317).Value = CType(Original_KitchenProgressTime.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(316).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(317).Value = Global.System.DBNull.Value
            End If
            If (Original_KitchenWaitLstPrint Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(318).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(319).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(318).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(319).Value = CType(Original_KitchenWaitLstPrint,String)
            End If
            If (Original_KitchenPrgLstPrint Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(320).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(321).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(320).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(321).Value = CType(Original_KitchenPrgLstPrint,String)
            End If
            If (Original_KitchenWaitLstOrder Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(322).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(323).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(322).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(323).Value = CType(Original_KitchenWaitLstOrder,String)
            End If
            If (Original_AddUserToSM Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(324).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(325).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(324).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(325).Value = CType(Original_AddUserToSM,String)
            End If
            If (Original_UserToSm.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(326).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(327).Value = CType(Original_UserToSm.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(326).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(327).Value = Global.System.DBNull.Value
            End If
            If (Original_QtyHoldControl Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(328).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(329).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(328).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(329).Value = CType(Original_QtyHoldControl,String)
            End If
            If (Original_DisplayLogo Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(330).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(331).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(330).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(331).Value = CType(Original_DisplayLogo,String)
            End If
            If (Original_IsCrCardDualReceipt Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(332).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(333).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(332).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(333).Value = CType(Original_IsCrCardDualReceipt,String)
            End If
            If (Original_ChgLastQtyControl Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(334).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(335).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(334).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(335).Value = CType(Original_ChgLastQtyControl,String)
            End If
            If (Original_IsCtrlReserveTblBef Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(336).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(337).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(336).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(337).Value = CType(Original_IsCtrlReserveTblBef,String)
            End If
            If (Original_IsCtrlReserveTblAft Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(338).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(339).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(338).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(339).Value = CType(Original_IsCtrlReserveTblAft,String)
            End If
            If (Original_TimeReserveBef.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(340).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(341).Value = CType(Original_TimeReserveBef.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(340).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(341).Value = Global.System.DBNull.Value
            End If
            If (Original_TimeReserveAft.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(342).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(343).Value = CType(Original_TimeReserveAft.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(342).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(343).Value = Global.System.DBNull.Value
            End If
            If (Original_KitchenSendItemAfterPay Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(344).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(345).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(344).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(345).Value = CType(Original_KitchenSendItemAfterPay,String)
            End If
            If (Original_MemPurQtyPerDay.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(346).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(347).Value = CType(Original_MemPurQtyPerDay.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(346).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(347).Value = Global.System.DBNull.Value
            End If
            If (Original_IsMemPurQtyPerDay Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(348).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(349).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(348).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(349).Value = CType(Original_IsMemPurQtyPerDay,String)
            End If
            If (Original_IsAllowMemConTrx Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(350).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(351).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(350).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(351).Value = CType(Original_IsAllowMemConTrx,String)
            End If
            If (Original_IsAllowAuditTrack Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(352).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(353).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(352).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(353).Value = CType(Original_IsAllowAuditTrack,String)
            End If
            If (Original_StockDisAllowZero Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(354).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(355).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(354).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(355).Value = CType(Original_StockDisAllowZero,String)
            End If
            If (Original_iMemDiscNStkPromoType.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(356).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(357).Value = CType(Original_iMemDiscNStkPromoType.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(356).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(357).Value = Global.System.DBNull.Value
            End If
            If (Original_iMemDiscNPWPType.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(358).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(359).Value = CType(Original_iMemDiscNPWPType.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(358).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(359).Value = Global.System.DBNull.Value
            End If
            If (Original_sMemDiscNQtyDiscType Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(360).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(361).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(360).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(361).Value = CType(Original_sMemDiscNQtyDiscType,String)
            End If
            If (Original_sMemDiscNMixNMatchType Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(362).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(363).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(362).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(363).Value = CType(Original_sMemDiscNMixNMatchType,String)
            End If
            If (Original_sMemDiscNBuy1Free1Type Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(364).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(365).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(364).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(365).Value = CType(Original_sMemDiscNBuy1Free1Type,String)
            End If
            If (Original_iTnPVersion.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(366).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(367).Value = CType(Original_iTnPVersion.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(366).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(367).Value = Global.System.DBNull.Value
            End If
            If (Original_IsKioskDisplayNotes Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(368).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(369).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(368).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(369).Value = CType(Original_IsKioskDisplayNotes,String)
            End If
            If (Original_KioskRefreshTime.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(370).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(371).Value = CType(Original_KioskRefreshTime.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(370).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(371).Value = Global.System.DBNull.Value
            End If
            If (Original_IsNewInstall Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(372).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(373).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(372).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(373).Value = CType(Original_IsNewInstall,String)
            End If
            If (Original_IsVisibleButton Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(374).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(375).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(374).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(375).Value = CType(Original_IsVisibleButton,String)
            End If
            If (Original_iRefreshRetrieve.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(376).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(377).Value = CType(Original_iRefreshRetrieve.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(376).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(377).Value = Global.System.DBNull.Value
            End If
            If (Original_sMsgMemDiscExMinPrice Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(378).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(379).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(378).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(379).Value = CType(Original_sMsgMemDiscExMinPrice,String)
            End If
            If (Original_sUseMinPriceForMemDisc Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(380).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(381).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(380).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(381).Value = CType(Original_sUseMinPriceForMemDisc,String)
            End If
            If (Original_sCheckUserCreditOnHold Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(382).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(383).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(382).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(383).Value = CType(Original_sCheckUserCreditOnHold,String)
            End If
            If (Original_sCheckUserCredit Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(384).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(385).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(384).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(385).Value = CType(Original_sCheckUserCredit,String)
            End If
            If (Original_iTypeCheckUserCredit.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(386).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(387).Value = CType(Original_iTypeCheckUserCredit.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(386).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(387).Value = Global.System.DBNull.Value
            End If
            If (Original_DepositType.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(388).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(389).Value = CType(Original_DepositType.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(388).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(389).Value = Global.System.DBNull.Value
            End If
            If (Original_sSMTrxType.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(390).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(391).Value = CType(Original_sSMTrxType.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(390).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(391).Value = Global.System.DBNull.Value
            End If
            If (Original_sSMItemPrompt Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(392).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(393).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(392).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(393).Value = CType(Original_sSMItemPrompt,String)
            End If
            If (Original_sEnableMultiVoucher Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(394).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(395).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(394).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(395).Value = CType(Original_sEnableMultiVoucher,String)
            End If
            If (Original_sAlertMemDateIsDue Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(396).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(397).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(396).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(397).Value = CType(Original_sAlertMemDateIsDue,String)
            End If
            If (Original_IsPax Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(398).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(399).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(398).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(399).Value = CType(Original_IsPax,String)
            End If
            If (Original_IsSalesPerson Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(400).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(401).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(400).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(401).Value = CType(Original_IsSalesPerson,String)
            End If
            If (Original_IsGoSalesAfterSelectTable Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(402).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(403).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(402).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(403).Value = CType(Original_IsGoSalesAfterSelectTable,String)
            End If
            If (Original_sOnGST Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(404).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(405).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(404).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(405).Value = CType(Original_sOnGST,String)
            End If
            If (Original_dGSTPercent.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(406).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(407).Value = CType(Original_dGSTPercent.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(406).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(407).Value = Global.System.DBNull.Value
            End If
            If (Original_sCheckHoldSale Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(408).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(409).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(408).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(409).Value = CType(Original_sCheckHoldSale,String)
            End If
            If (Original_sCheckClockOut Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(410).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(411).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(410).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(411).Value = CType(Original_sCheckClockOut,String)
            End If
            If (Original_sTrackNum Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(412).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(413).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(412).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(413).Value = CType(Original_sTrackNum,String)
            End If
            If (Original_sTrackStart Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(414).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(415).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(414).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(415).Value = CType(Original_sTrackStart,String)
            End If
            If (Original_sTrackEnd Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(416).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(417).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(416).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(417).Value = CType(Original_sTrackEnd,String)
            End If
            If (Original_sTrackColumn Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(418).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(419).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(418).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(419).Value = CType(Original_sTrackColumn,String)
            End If
            If (Original_sFieldSeparator Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(420).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(421).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(420).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(421).Value = CType(Original_sFieldSeparator,String)
            End If
            If (Original_sOnlyAllowSwipe Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(422).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(423).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(422).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(423).Value = CType(Original_sOnlyAllowSwipe,String)
            End If
            If (Original_IsAllowRefundBill Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(424).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(425).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(424).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(425).Value = CType(Original_IsAllowRefundBill,String)
            End If
            If (Original_IsAllowZeroPayment Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(426).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(427).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(426).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(427).Value = CType(Original_IsAllowZeroPayment,String)
            End If
            If (Original_IsAllowOutOfStockOrder Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(428).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(429).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(428).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(429).Value = CType(Original_IsAllowOutOfStockOrder,String)
            End If
            If (Original_sCreditCardStart Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(430).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(431).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(430).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(431).Value = CType(Original_sCreditCardStart,String)
            End If
            If (Original_sCreditCardEnd Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(432).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(433).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(432).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(433).Value = CType(Original_sCreditCardEnd,String)
            End If
            If (Original_IsMaskCardNum Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(434).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(435).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(434).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(435).Value = CType(Original_IsMaskCardNum,String)
            End If
            If (Original_sMTrackNum Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(436).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(437).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(436).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(437).Value = CType(Original_sMTrackNum,String)
            End If
            If (Original_sMTrackStart Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(438).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(439).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(438).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(439).Value = CType(Original_sMTrackStart,String)
            End If
            If (Original_sMTrackEnd Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(440).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(441).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(440).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(441).Value = CType(Original_sMTrackEnd,String)
            End If
            If (Original_sMTrackColumn Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(442).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(443).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(442).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(443).Value = CType(Original_sMTrackColumn,String)
            End If
            If (Original_sMFieldSeparator Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(444).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(445).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(444).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(445).Value = CType(Original_sMFieldSeparator,String)
            End If
            If (Original_sCreditCardColumn Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(446).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(447).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(446).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(447).Value = CType(Original_sCreditCardColumn,String)
            End If
            If (Original_sCreditCardSeparator Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(448).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(449).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(448).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(449).Value = CType(Original_sCreditCardSeparator,String)
            End If
            If (Original_sUseDefaultDiscount Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(450).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(451).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(450).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(451).Value = CType(Original_sUseDefaultDiscount,String)
            End If
            If (Original_IsForceDiscountReason Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(452).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(453).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(452).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(453).Value = CType(Original_IsForceDiscountReason,String)
            End If
            If (Original_BusinessCutOffTime Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(454).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(455).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(454).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(455).Value = CType(Original_BusinessCutOffTime,String)
            End If
            If (Original_BusinessCutOffDate Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(456).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(457).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(456).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(457).Value = CType(Original_BusinessCutOffDate,String)
            End If
            If (Original_IsDivertPrinter Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(458).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(459).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(458).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(459).Value = CType(Original_IsDivertPrinter,String)
            End If
            If (Original_CompulsoryCancelItemReason Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(460).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(461).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(460).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(461).Value = CType(Original_CompulsoryCancelItemReason,String)
            End If
            If (Original_cardStartchar Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(462).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(463).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(462).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(463).Value = CType(Original_cardStartchar,String)
            End If
            If (Original_cardEndChar Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(464).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(465).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(464).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(465).Value = CType(Original_cardEndChar,String)
            End If
            If (Original_cardNumChar Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(466).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(467).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(466).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(467).Value = CType(Original_cardNumChar,String)
            End If
            If (Original_cardNameChar Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(468).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(469).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(468).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(469).Value = CType(Original_cardNameChar,String)
            End If
            If (Original_sManualReadFr.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(470).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(471).Value = CType(Original_sManualReadFr.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(470).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(471).Value = Global.System.DBNull.Value
            End If
            If (Original_sManualReadTo.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(472).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(473).Value = CType(Original_sManualReadTo.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(472).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(473).Value = Global.System.DBNull.Value
            End If
            If (Original_sMManualReadFr.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(474).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(475).Value = CType(Original_sMManualReadFr.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(474).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(475).Value = Global.System.DBNull.Value
            End If
            If (Original_sMManualReadTo.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(476).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(477).Value = CType(Original_sMManualReadTo.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(476).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(477).Value = Global.System.DBNull.Value
            End If
            If (Original_LoginBackgroundPicPath Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(478).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(479).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(478).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(479).Value = CType(Original_LoginBackgroundPicPath,String)
            End If
            If (Original_IsEnableCCTV Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(480).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(481).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(480).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(481).Value = CType(Original_IsEnableCCTV,String)
            End If
            If (Original_CCTVIntegrationMethod Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(482).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(483).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(482).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(483).Value = CType(Original_CCTVIntegrationMethod,String)
            End If
            If (Original_CCTVMonitorFileName Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(484).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(485).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(484).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(485).Value = CType(Original_CCTVMonitorFileName,String)
            End If
            If (Original_CCTVPrinterName Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(486).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(487).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(486).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(487).Value = CType(Original_CCTVPrinterName,String)
            End If
            If (Original_PrintByQty Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(488).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(489).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(488).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(489).Value = CType(Original_PrintByQty,String)
            End If
            If (Original_InCardMechantId Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(490).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(491).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(490).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(491).Value = CType(Original_InCardMechantId,String)
            End If
            If (Original_IsBillDisc Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(492).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(493).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(492).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(493).Value = CType(Original_IsBillDisc,String)
            End If
            If (Original_BillDiscExclItemDisc Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(494).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(495).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(494).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(495).Value = CType(Original_BillDiscExclItemDisc,String)
            End If
            If (Original_InCardMode.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(496).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(497).Value = CType(Original_InCardMode.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(496).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(497).Value = Global.System.DBNull.Value
            End If
            If (Original_InCardTransactionUrl Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(498).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(499).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(498).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(499).Value = CType(Original_InCardTransactionUrl,String)
            End If
            If (Original_IncardRegistrationUrl Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(500).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(501).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(500).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(501).Value = CType(Original_IncardRegistrationUrl,String)
            End If
            If (Original_InCardTransactionUrlTest Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(502).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(503).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(502).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(503).Value = CType(Original_InCardTransactionUrlTest,String)
            End If
            If (Original_IncardRegistrationUrlTest Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(504).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(505).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(504).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(505).Value = CType(Original_IncardRegistrationUrlTest,String)
            End If
            If (Original_IsAllowTradeIn Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(506).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(507).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(506).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(507).Value = CType(Original_IsAllowTradeIn,String)
            End If
            If (Original_InCardTransactionUrlOther Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(508).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(509).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(508).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(509).Value = CType(Original_InCardTransactionUrlOther,String)
            End If
            If (Original_IsKeepIncompleteSales Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(510).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(511).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(510).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(511).Value = CType(Original_IsKeepIncompleteSales,String)
            End If
            If (Original_IsGSTEnable Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(512).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(513).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(512).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(513).Value = CType(Original_IsGSTEnable,String)
            End If
            If (Original_GSTEffectiveDate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(514).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(515).Value = CType(Original_GSTEffectiveDate.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(514).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(515).Value = Global.System.DBNull.Value
            End If
            If (Original_IsTax1CompoundTax Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(516).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(517).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(516).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(517).Value = CType(Original_IsTax1CompoundTax,String)
            End If
            If (Original_IsEnableGst Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(518).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(519).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(518).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(519).Value = CType(Original_IsEnableGst,String)
            End If
            If (Original_InCardPointExcRedeem Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(520).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(521).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(520).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(521).Value = CType(Original_InCardPointExcRedeem,String)
            End If
            If (Original_sBlockMemDateIsDue Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(522).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(523).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(522).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(523).Value = CType(Original_sBlockMemDateIsDue,String)
            End If
            If (Original_BackendIntegrationType Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(524).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(525).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(524).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(525).Value = CType(Original_BackendIntegrationType,String)
            End If
            If (Original_DefaultTaxCode Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(526).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(527).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(526).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(527).Value = CType(Original_DefaultTaxCode,String)
            End If
            If (Original_IsUseDefaultTaxCode Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(528).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(529).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(528).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(529).Value = CType(Original_IsUseDefaultTaxCode,String)
            End If
            If (Original_IsEnableCreditSales Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(530).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(531).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(530).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(531).Value = CType(Original_IsEnableCreditSales,String)
            End If
            If (Original_MifareSiteCode Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(532).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(533).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(532).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(533).Value = CType(Original_MifareSiteCode,String)
            End If
            If (Original_IsNotAllowDecimalQty Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(534).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(535).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(534).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(535).Value = CType(Original_IsNotAllowDecimalQty,String)
            End If
            If (Original_POSServerPort.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(536).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(537).Value = CType(Original_POSServerPort.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(536).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(537).Value = Global.System.DBNull.Value
            End If
            If (Original_SolvaDexHostName Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(538).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(539).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(538).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(539).Value = CType(Original_SolvaDexHostName,String)
            End If
            If (Original_SolvaDexLicenseID Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(540).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(541).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(540).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(541).Value = CType(Original_SolvaDexLicenseID,String)
            End If
            If (Original_SolvaDexIdentity Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(542).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(543).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(542).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(543).Value = CType(Original_SolvaDexIdentity,String)
            End If
            If (Original_SolvaDexUserID Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(544).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(545).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(544).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(545).Value = CType(Original_SolvaDexUserID,String)
            End If
            If (Original_SolvaDexPassword Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(546).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(547).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(546).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(547).Value = CType(Original_SolvaDexPassword,String)
            End If
            If (Original_SolvaDexIsAutoRefresh Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(548).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(549).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(548).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(549).Value = CType(Original_SolvaDexIsAutoRefresh,String)
            End If
            If (Original_SolvaDexAutoRefreshIn.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(550).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(551).Value = CType(Original_SolvaDexAutoRefreshIn.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(550).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(551).Value = Global.System.DBNull.Value
            End If
            If (Original_SolvaDexAutoRefreshTimeFormat Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(552).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(553).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(552).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(553).Value = CType(Original_SolvaDexAutoRefreshTimeFormat,String)
            End If
            If (Original_SolvaDexTerminal Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(554).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(555).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(554).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(555).Value = CType(Original_SolvaDexTerminal,String)
            End If
            If (Original_SolvaDexApiURL Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(556).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(557).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(556).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(557).Value = CType(Original_SolvaDexApiURL,String)
            End If
            If (Original_DrawerCashInOutOnNew Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(558).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(559).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(558).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(559).Value = CType(Original_DrawerCashInOutOnNew,String)
            End If
            If (Original_SSTManualActivation Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(560).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(561).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(560).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(561).Value = CType(Original_SSTManualActivation,String)
            End If
            If (Original_IsEnableSVT Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(562).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(563).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(562).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(563).Value = CType(Original_IsEnableSVT,String)
            End If
            If (Original_SVTEffectiveFromDate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(564).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(565).Value = CType(Original_SVTEffectiveFromDate.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(564).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(565).Value = Global.System.DBNull.Value
            End If
            If (Original_SVTEffectiveToDate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(566).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(567).Value = CType(Original_SVTEffectiveToDate.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(566).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(567).Value = Global.System.DBNull.Value
            End If
            If (Original_IsEnableSLT Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(568).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(569).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(568).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(569).Value = CType(Original_IsEnableSLT,String)
            End If
            If (Original_SLTEffectiveFromDate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(570).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(571).Value = CType(Original_SLTEffectiveFromDate.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(570).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(571).Value = Global.System.DBNull.Value
            End If
            If (Original_SLTEffectiveToDate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(572).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(573).Value = CType(Original_SLTEffectiveToDate.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(572).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(573).Value = Global.System.DBNull.Value
            End If
            If (Original_GSTEffectiveToDate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(574).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(575).Value = CType(Original_GSTEffectiveToDate.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(574).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(575).Value = Global.System.DBNull.Value
            End If
            If (Original_IsUseOfflineStockBalance Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(576).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(577).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(576).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(577).Value = CType(Original_IsUseOfflineStockBalance,String)
            End If
            If (Original_IsPriceSSTExclusive Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(578).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(579).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(578).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(579).Value = CType(Original_IsPriceSSTExclusive,String)
            End If
            If (Original_MenuFontSize.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(580).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(581).Value = CType(Original_MenuFontSize.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(580).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(581).Value = Global.System.DBNull.Value
            End If
            If (Original_WeighingIsLinked Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_WeighingIsLinked")
            Else
                Me.Adapter.UpdateCommand.Parameters(582).Value = CType(Original_WeighingIsLinked,String)
            End If
            If (Original_WeighingComPortName Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_WeighingComPortName")
            Else
                Me.Adapter.UpdateCommand.Parameters(583).Value = CType(Original_WeighingComPortName,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(584).Value = CType(Original_WeighingDigitPositionFrom,Integer)
            Me.Adapter.UpdateCommand.Parameters(585).Value = CType(Original_WeighingDigitPositionTo,Integer)
            If (Original_AcClientSocketID Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(586).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(587).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(586).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(587).Value = CType(Original_AcClientSocketID,String)
            End If
            If (Original_IsPOSServer Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(588).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(589).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(588).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(589).Value = CType(Original_IsPOSServer,String)
            End If
            If (Original_InCardServer.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(590).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(591).Value = CType(Original_InCardServer.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(590).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(591).Value = Global.System.DBNull.Value
            End If
            If (Original_InCardServerTLS Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(592).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(593).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(592).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(593).Value = CType(Original_InCardServerTLS,String)
            End If
            If (Original_InCardAPIEndPointUrl Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(594).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(595).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(594).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(595).Value = CType(Original_InCardAPIEndPointUrl,String)
            End If
            If (Original_SolvadexNewOrder Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(596).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(597).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(596).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(597).Value = CType(Original_SolvadexNewOrder,String)
            End If
            If (Original_AcStockIDShipping Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(598).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(599).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(598).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(599).Value = CType(Original_AcStockIDShipping,String)
            End If
            If (Original_AcStockUOMIDShipping Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(600).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(601).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(600).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(601).Value = CType(Original_AcStockUOMIDShipping,String)
            End If
            If (Original_IsEnableSolvaDexDeliveryApp Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_IsEnableSolvaDexDeliveryApp")
            Else
                Me.Adapter.UpdateCommand.Parameters(602).Value = CType(Original_IsEnableSolvaDexDeliveryApp,String)
            End If
            If (Original_IsWeighingMethod2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(603).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(604).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(603).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(604).Value = CType(Original_IsWeighingMethod2,String)
            End If
            If (Original_WeightM2PrefixFrom.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(605).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(606).Value = CType(Original_WeightM2PrefixFrom.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(605).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(606).Value = Global.System.DBNull.Value
            End If
            If (Original_WeightM2PrefixTo.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(607).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(608).Value = CType(Original_WeightM2PrefixTo.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(607).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(608).Value = Global.System.DBNull.Value
            End If
            If (Original_WeightM2BarcodeFrom.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(609).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(610).Value = CType(Original_WeightM2BarcodeFrom.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(609).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(610).Value = Global.System.DBNull.Value
            End If
            If (Original_WeightM2BarcodeTo.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(611).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(612).Value = CType(Original_WeightM2BarcodeTo.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(611).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(612).Value = Global.System.DBNull.Value
            End If
            If (Original_WeightM2AmtFrom.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(613).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(614).Value = CType(Original_WeightM2AmtFrom.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(613).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(614).Value = Global.System.DBNull.Value
            End If
            If (Original_WeightM2AmtTo.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(615).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(616).Value = CType(Original_WeightM2AmtTo.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(615).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(616).Value = Global.System.DBNull.Value
            End If
            If (Original_WeightM2QtyFrom.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(617).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(618).Value = CType(Original_WeightM2QtyFrom.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(617).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(618).Value = Global.System.DBNull.Value
            End If
            If (Original_WeightM2QtyTo.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(619).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(620).Value = CType(Original_WeightM2QtyTo.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(619).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(620).Value = Global.System.DBNull.Value
            End If
            If (Original_WeightM2AmtDecimal.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(621).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(622).Value = CType(Original_WeightM2AmtDecimal.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(621).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(622).Value = Global.System.DBNull.Value
            End If
            If (Original_WeightM2QtyDecimal.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(623).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(624).Value = CType(Original_WeightM2QtyDecimal.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(623).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(624).Value = Global.System.DBNull.Value
            End If
            If (Original_WeightM2PrefixQtyWithDecimal Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(625).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(626).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(625).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(626).Value = CType(Original_WeightM2PrefixQtyWithDecimal,String)
            End If
            If (Original_WeightM2PrefixQtyWithoutDecimal Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(627).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(628).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(627).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(628).Value = CType(Original_WeightM2PrefixQtyWithoutDecimal,String)
            End If
            If (Original_LogoPicPath Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(629).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(630).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(629).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(630).Value = CType(Original_LogoPicPath,String)
            End If
            If (Original_IsEnableQuantityAlertLevelOnSellForPOS Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_IsEnableQuantityAlertLevelOnSellForPOS")
            Else
                Me.Adapter.UpdateCommand.Parameters(631).Value = CType(Original_IsEnableQuantityAlertLevelOnSellForPOS,String)
            End If
            If (Original_QuantityAlertLevelOnSellMethodForPOS Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_QuantityAlertLevelOnSellMethodForPOS")
            Else
                Me.Adapter.UpdateCommand.Parameters(632).Value = CType(Original_QuantityAlertLevelOnSellMethodForPOS,String)
            End If
            If (Original_IncardRequestTime Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(633).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(634).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(633).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(634).Value = CType(Original_IncardRequestTime,String)
            End If
            If (Original_SolvaDexVendor Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(635).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(636).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(635).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(636).Value = CType(Original_SolvaDexVendor,String)
            End If
            If (Original_O2OEcomAPIURL Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(637).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(638).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(637).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(638).Value = CType(Original_O2OEcomAPIURL,String)
            End If
            If (Original_O2OEcomAPIKey Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(639).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(640).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(639).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(640).Value = CType(Original_O2OEcomAPIKey,String)
            End If
            If (Original_IsEnforcePasswordComplexityForPOSUser Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_IsEnforcePasswordComplexityForPOSUser")
            Else
                Me.Adapter.UpdateCommand.Parameters(641).Value = CType(Original_IsEnforcePasswordComplexityForPOSUser,String)
            End If
            If (Original_SolvaDexOrderIsEnableSoundNotification Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(642).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(643).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(642).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(643).Value = CType(Original_SolvaDexOrderIsEnableSoundNotification,String)
            End If
            If (Original_SolvaDexOrderSoundNotificationFilePath Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(644).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(645).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(644).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(645).Value = CType(Original_SolvaDexOrderSoundNotificationFilePath,String)
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.UpdateCommand.Connection.State
            If ((Me.Adapter.UpdateCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.UpdateCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.UpdateCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.UpdateCommand.Connection.Close
                End If
            End Try
        End Function
    End Class
    
End Namespace
