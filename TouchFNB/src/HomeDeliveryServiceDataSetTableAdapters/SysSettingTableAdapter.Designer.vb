Option Strict Off
Option Explicit On

Namespace HomeDeliveryServiceDataSetTableAdapters
    
    Partial Public Class SysSettingTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert(ByVal DownCounter As String, ByVal DownHost As String, ByVal Downport As Global.System.Nullable(Of Integer), ByVal DownDbName As String, ByVal DownUserName As String, ByVal DownPassword As String, ByVal UpCounter As String, ByVal UpHost As String, ByVal UpPort As Global.System.Nullable(Of Integer), ByVal UpDbName As String, ByVal UpUserName As String, ByVal UpPassword As String, ByVal KioskPassMain As String, ByVal KioskPassExit As String, ByVal IsRoundCent As String, ByVal IsPayPrintMulti As String, ByVal IsTable As String, ByVal IsWeighing As String, ByVal WeightPrefixAmt As String, ByVal WeightPrefixQty As String, ByVal WeightAmtDec As Global.System.Nullable(Of Integer), ByVal WeightPrefixFrom As Global.System.Nullable(Of Integer), ByVal WeightPrefixTo As Global.System.Nullable(Of Integer), ByVal WeightBarcodeFrom As Global.System.Nullable(Of Integer), ByVal WeightBarcodeTo As Global.System.Nullable(Of Integer), ByVal WeightQtyAmtTo As Global.System.Nullable(Of Integer), ByVal WeightQtyAmtFrom As Global.System.Nullable(Of Integer), ByVal WeightQtyDec As Global.System.Nullable(Of Integer), ByVal PwpIsAllowDiff As String, ByVal PwpDiffQty As Global.System.Nullable(Of Integer), ByVal PwpIsAllowSame As String, ByVal Tax1 As Global.System.Nullable(Of Decimal), ByVal HoldPrintMulti As String, ByVal HoldPrint As Global.System.Nullable(Of Integer), ByVal Tax As Global.System.Nullable(Of Decimal), ByVal TaxType As Global.System.Nullable(Of Integer), ByVal IsPromptHold As String, ByVal Tax1TakeAway As String, ByVal UserTime As Global.System.Nullable(Of Integer), ByVal MemberTime As Global.System.Nullable(Of Integer), ByVal TranTable As String, ByVal ItemIncludeTax As String, ByVal DrawerCreditCard As String, ByVal DrawerCashInOut As String, ByVal DrawerCashCount As String, ByVal DelHoldControl As String, ByVal AlertPrice As String, ByVal ValidateTable As String, ByVal KitchenWaitTime As Global.System.Nullable(Of Integer), ByVal KitchenProgressTime As Global.System.Nullable(Of Integer), ByVal KitchenWaitLstPrint As String, ByVal KitchenPrgLstPrint As String, ByVal KitchenWaitLstOrder As String, ByVal AddUserToSM As String, ByVal UserToSm As Global.System.Nullable(Of Integer), ByVal QtyHoldControl As String, ByVal DisplayLogo As String, ByVal ScrollText As String, ByVal IsCrCardDualReceipt As String, ByVal ChgLastQtyControl As String, ByVal IsCtrlReserveTblBef As String, ByVal IsCtrlReserveTblAft As String, ByVal TimeReserveBef As Global.System.Nullable(Of Decimal), ByVal TimeReserveAft As Global.System.Nullable(Of Decimal), ByVal KitchenSendItemAfterPay As String, ByVal MemPurQtyPerDay As Global.System.Nullable(Of Integer), ByVal IsMemPurQtyPerDay As String, ByVal IsAllowMemConTrx As String, ByVal IsAllowAuditTrack As String, ByVal StockDisAllowZero As String, ByVal iMemDiscNStkPromoType As Global.System.Nullable(Of Integer), ByVal iMemDiscNPWPType As Global.System.Nullable(Of Integer), ByVal sMemDiscNQtyDiscType As String, ByVal sMemDiscNMixNMatchType As String, ByVal sMemDiscNBuy1Free1Type As String, ByVal iTnPVersion As Global.System.Nullable(Of Integer), ByVal IsKioskDisplayNotes As String, ByVal KioskRefreshTime As Global.System.Nullable(Of Integer), ByVal IsNewInstall As String, ByVal IsVisibleButton As String, ByVal iRefreshRetrieve As Global.System.Nullable(Of Integer), ByVal sMsgMemDiscExMinPrice As String, ByVal sUseMinPriceForMemDisc As String, ByVal sCheckUserCreditOnHold As String, ByVal sCheckUserCredit As String, ByVal iTypeCheckUserCredit As Global.System.Nullable(Of Integer), ByVal DepositType As Global.System.Nullable(Of Integer), ByVal sSMTrxType As Global.System.Nullable(Of Integer), ByVal sSMItemPrompt As String, ByVal sEnableMultiVoucher As String, ByVal sAlertMemDateIsDue As String, ByVal IsPax As String, ByVal IsSalesPerson As String, ByVal IsGoSalesAfterSelectTable As String, ByVal sOnGST As String, ByVal dGSTPercent As Global.System.Nullable(Of Decimal), ByVal sCheckHoldSale As String, ByVal sCheckClockOut As String, ByVal sTrackNum As String, ByVal sTrackStart As String, ByVal sTrackEnd As String, ByVal sTrackColumn As String, ByVal sFieldSeparator As String, ByVal sOnlyAllowSwipe As String, ByVal IsAllowRefundBill As String, ByVal IsAllowZeroPayment As String, ByVal IsAllowOutOfStockOrder As String, ByVal sCreditCardStart As String, ByVal sCreditCardEnd As String, ByVal IsMaskCardNum As String, ByVal sMTrackNum As String, ByVal sMTrackStart As String, ByVal sMTrackEnd As String, ByVal sMTrackColumn As String, ByVal sMFieldSeparator As String, ByVal sCreditCardColumn As String, ByVal sCreditCardSeparator As String, ByVal sUseDefaultDiscount As String, ByVal IsForceDiscountReason As String, ByVal BusinessCutOffTime As String, ByVal BusinessCutOffDate As String, ByVal IsDivertPrinter As String, ByVal CompulsoryCancelItemReason As String, ByVal cardStartchar As String, ByVal cardEndChar As String, ByVal cardNumChar As String, ByVal cardNameChar As String, ByVal sManualReadFr As Global.System.Nullable(Of Integer), ByVal sManualReadTo As Global.System.Nullable(Of Integer), ByVal sMManualReadFr As Global.System.Nullable(Of Integer), ByVal sMManualReadTo As Global.System.Nullable(Of Integer), ByVal LoginBackgroundPicPath As String, ByVal IsEnableCCTV As String, ByVal CCTVIntegrationMethod As String, ByVal CCTVMonitorFileName As String, ByVal CCTVPrinterName As String, ByVal PrintByQty As String, ByVal InCardMechantId As String, ByVal IsBillDisc As String, ByVal BillDiscExclItemDisc As String, ByVal InCardMode As Global.System.Nullable(Of Integer), ByVal InCardTransactionUrl As String, ByVal IncardRegistrationUrl As String, ByVal InCardTransactionUrlTest As String, ByVal IncardRegistrationUrlTest As String, ByVal IsAllowTradeIn As String, ByVal InCardTransactionUrlOther As String, ByVal IsKeepIncompleteSales As String, ByVal IsGSTEnable As String, ByVal GSTEffectiveDate As Global.System.Nullable(Of Date), ByVal IsTax1CompoundTax As String, ByVal IsEnableGst As String, ByVal InCardPointExcRedeem As String, ByVal sBlockMemDateIsDue As String, ByVal BackendIntegrationType As String, ByVal DefaultTaxCode As String, ByVal IsUseDefaultTaxCode As String, ByVal IsEnableCreditSales As String, ByVal MifareSiteCode As String, ByVal IsNotAllowDecimalQty As String, ByVal POSServerPort As Global.System.Nullable(Of Integer), ByVal SolvaDexHostName As String, ByVal SolvaDexLicenseID As String, ByVal SolvaDexIdentity As String, ByVal SolvaDexUserID As String, ByVal SolvaDexPassword As String, ByVal SolvaDexIsAutoRefresh As String, ByVal SolvaDexAutoRefreshIn As Global.System.Nullable(Of Integer), ByVal SolvaDexAutoRefreshTimeFormat As String, ByVal SolvaDexTerminal As String, ByVal SolvaDexApiURL As String, ByVal DrawerCashInOutOnNew As String, ByVal SSTManualActivation As String, ByVal IsEnableSVT As String, ByVal SVTEffectiveFromDate As Global.System.Nullable(Of Date), ByVal SVTEffectiveToDate As Global.System.Nullable(Of Date), ByVal IsEnableSLT As String, ByVal SLTEffectiveFromDate As Global.System.Nullable(Of Date), ByVal SLTEffectiveToDate As Global.System.Nullable(Of Date), ByVal GSTEffectiveToDate As Global.System.Nullable(Of Date), ByVal IsUseOfflineStockBalance As String, ByVal IsPriceSSTExclusive As String, ByVal MenuFontSize As Global.System.Nullable(Of Integer), ByVal WeighingIsLinked As String, ByVal WeighingComPortName As String, ByVal WeighingDigitPositionFrom As Integer, ByVal WeighingDigitPositionTo As Integer, ByVal AcClientSocketID As String, ByVal IsPOSServer As String, ByVal InCardServer As Global.System.Nullable(Of Integer), ByVal InCardServerTLS As String, ByVal InCardAPIEndPointUrl As String, ByVal SolvadexNewOrder As String, ByVal AcStockIDShipping As String, ByVal AcStockUOMIDShipping As String, ByVal IsEnableSolvaDexDeliveryApp As String, ByVal IsWeighingMethod2 As String, ByVal WeightM2PrefixFrom As Global.System.Nullable(Of Integer), ByVal WeightM2PrefixTo As Global.System.Nullable(Of Integer), ByVal WeightM2BarcodeFrom As Global.System.Nullable(Of Integer), ByVal WeightM2BarcodeTo As Global.System.Nullable(Of Integer), ByVal WeightM2AmtFrom As Global.System.Nullable(Of Integer), ByVal WeightM2AmtTo As Global.System.Nullable(Of Integer), ByVal WeightM2QtyFrom As Global.System.Nullable(Of Integer), ByVal WeightM2QtyTo As Global.System.Nullable(Of Integer), ByVal WeightM2AmtDecimal As Global.System.Nullable(Of Integer), ByVal WeightM2QtyDecimal As Global.System.Nullable(Of Integer), ByVal WeightM2PrefixQtyWithDecimal As String, ByVal WeightM2PrefixQtyWithoutDecimal As String, ByVal LogoPicPath As String, ByVal IsEnableQuantityAlertLevelOnSellForPOS As String, ByVal QuantityAlertLevelOnSellMethodForPOS As String, ByVal IncardRequestTime As String, ByVal SolvaDexVendor As String, ByVal O2OEcomAPIURL As String, ByVal O2OEcomAPIKey As String, ByVal IsEnforcePasswordComplexityForPOSUser As String, ByVal SolvaDexOrderIsEnableSoundNotification As String, ByVal SolvaDexOrderSoundNotificationFilePath As String) As Integer
            If (DownCounter Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(DownCounter, String)
            End If
            If (DownHost Is Nothing) Then
                Throw New Global.System.ArgumentNullException("DownHost")
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(DownHost, String)
            End If
            If (Downport.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(Downport.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (DownDbName Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(DownDbName, String)
            End If
            If (DownUserName Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(DownUserName, String)
            End If
            If (DownPassword Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(DownPassword, String)
            End If
            If (UpCounter Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(UpCounter, String)
            End If
            If (UpHost Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(UpHost, String)
            End If
            If (UpPort.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(UpPort.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (UpDbName Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(UpDbName, String)
            End If
            If (UpUserName Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(UpUserName, String)
            End If
            If (UpPassword Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(UpPassword, String)
            End If
            If (KioskPassMain Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(KioskPassMain, String)
            End If
            If (KioskPassExit Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(KioskPassExit, String)
            End If
            If (IsRoundCent Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(IsRoundCent, String)
            End If
            If (IsPayPrintMulti Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(15).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(IsPayPrintMulti, String)
            End If
            If (IsTable Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(16).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(IsTable, String)
            End If
            If (IsWeighing Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(17).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(IsWeighing, String)
            End If
            If (WeightPrefixAmt Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(18).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(WeightPrefixAmt, String)
            End If
            If (WeightPrefixQty Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(19).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(WeightPrefixQty, String)
            End If
            If (WeightAmtDec.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(WeightAmtDec.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (WeightPrefixFrom.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(WeightPrefixFrom.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (WeightPrefixTo.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(WeightPrefixTo.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (WeightBarcodeFrom.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(WeightBarcodeFrom.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = Global.System.DBNull.Value
            End If
            If (WeightBarcodeTo.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(24).Value = CType(WeightBarcodeTo.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (WeightQtyAmtTo.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(WeightQtyAmtTo.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = Global.System.DBNull.Value
            End If
            If (WeightQtyAmtFrom.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(26).Value = CType(WeightQtyAmtFrom.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (WeightQtyDec.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(27).Value = CType(WeightQtyDec.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(27).Value = Global.System.DBNull.Value
            End If
            If (PwpIsAllowDiff Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(28).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(28).Value = CType(PwpIsAllowDiff, String)
            End If
            If (PwpDiffQty.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(29).Value = CType(PwpDiffQty.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(29).Value = Global.System.DBNull.Value
            End If
            If (PwpIsAllowSame Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(30).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(30).Value = CType(PwpIsAllowSame, String)
            End If
            If (Tax1.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(31).Value = CType(Tax1.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(31).Value = Global.System.DBNull.Value
            End If
            If (HoldPrintMulti Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(32).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(32).Value = CType(HoldPrintMulti, String)
            End If
            If (HoldPrint.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(33).Value = CType(HoldPrint.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(33).Value = Global.System.DBNull.Value
            End If
            If (Tax.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(34).Value = CType(Tax.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(34).Value = Global.System.DBNull.Value
            End If
            If (TaxType.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(35).Value = CType(TaxType.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(35).Value = Global.System.DBNull.Value
            End If
            If (IsPromptHold Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(36).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(36).Value = CType(IsPromptHold, String)
            End If
            If (Tax1TakeAway Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(37).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(37).Value = CType(Tax1TakeAway, String)
            End If
            If (UserTime.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(38).Value = CType(UserTime.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(38).Value = Global.System.DBNull.Value
            End If
            If (MemberTime.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(39).Value = CType(MemberTime.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(39).Value = Global.System.DBNull.Value
            End If
            If (TranTable Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(40).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(40).Value = CType(TranTable, String)
            End If
            If (ItemIncludeTax Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(41).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(41).Value = CType(ItemIncludeTax, String)
            End If
            If (DrawerCreditCard Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(42).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(42).Value = CType(DrawerCreditCard, String)
            End If
            If (DrawerCashInOut Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(43).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(43).Value = CType(DrawerCashInOut, String)
            End If
            If (DrawerCashCount Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(44).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(44).Value = CType(DrawerCashCount, String)
            End If
            If (DelHoldControl Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(45).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(45).Value = CType(DelHoldControl, String)
            End If
            If (AlertPrice Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(46).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(46).Value = CType(AlertPrice, String)
            End If
            If (ValidateTable Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(47).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(47).Value = CType(ValidateTable, String)
            End If
            If (KitchenWaitTime.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(48).Value = CType(KitchenWaitTime.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(48).Value = Global.System.DBNull.Value
            End If
            If (KitchenProgressTime.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(49).Value = CType(KitchenProgressTime.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(49).Value = Global.System.DBNull.Value
            End If
            If (KitchenWaitLstPrint Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(50).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(50).Value = CType(KitchenWaitLstPrint, String)
            End If
            If (KitchenPrgLstPrint Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(51).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(51).Value = CType(KitchenPrgLstPrint, String)
            End If
            If (KitchenWaitLstOrder Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(52).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(52).Value = CType(KitchenWaitLstOrder, String)
            End If
            If (AddUserToSM Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(53).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(53).Value = CType(AddUserToSM, String)
            End If
            If (UserToSm.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(54).Value = CType(UserToSm.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(54).Value = Global.System.DBNull.Value
            End If
            If (QtyHoldControl Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(55).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(55).Value = CType(QtyHoldControl, String)
            End If
            If (DisplayLogo Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(56).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(56).Value = CType(DisplayLogo, String)
            End If
            If (ScrollText Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(57).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(57).Value = CType(ScrollText, String)
            End If
            If (IsCrCardDualReceipt Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(58).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(58).Value = CType(IsCrCardDualReceipt, String)
            End If
            If (ChgLastQtyControl Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(59).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(59).Value = CType(ChgLastQtyControl, String)
            End If
            If (IsCtrlReserveTblBef Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(60).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(60).Value = CType(IsCtrlReserveTblBef, String)
            End If
            If (IsCtrlReserveTblAft Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(61).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(61).Value = CType(IsCtrlReserveTblAft, String)
            End If
            If (TimeReserveBef.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(62).Value = CType(TimeReserveBef.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(62).Value = Global.System.DBNull.Value
            End If
            If (TimeReserveAft.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(63).Value = CType(TimeReserveAft.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(63).Value = Global.System.DBNull.Value
            End If
            If (KitchenSendItemAfterPay Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(64).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(64).Value = CType(KitchenSendItemAfterPay, String)
            End If
            If (MemPurQtyPerDay.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(65).Value = CType(MemPurQtyPerDay.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(65).Value = Global.System.DBNull.Value
            End If
            If (IsMemPurQtyPerDay Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(66).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(66).Value = CType(IsMemPurQtyPerDay, String)
            End If
            If (IsAllowMemConTrx Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(67).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(67).Value = CType(IsAllowMemConTrx, String)
            End If
            If (IsAllowAuditTrack Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(68).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(68).Value = CType(IsAllowAuditTrack, String)
            End If
            If (StockDisAllowZero Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(69).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(69).Value = CType(StockDisAllowZero, String)
            End If
            If (iMemDiscNStkPromoType.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(70).Value = CType(iMemDiscNStkPromoType.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(70).Value = Global.System.DBNull.Value
            End If
            If (iMemDiscNPWPType.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(71).Value = CType(iMemDiscNPWPType.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(71).Value = Global.System.DBNull.Value
            End If
            If (sMemDiscNQtyDiscType Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(72).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(72).Value = CType(sMemDiscNQtyDiscType, String)
            End If
            If (sMemDiscNMixNMatchType Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(73).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(73).Value = CType(sMemDiscNMixNMatchType, String)
            End If
            If (sMemDiscNBuy1Free1Type Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(74).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(74).Value = CType(sMemDiscNBuy1Free1Type, String)
            End If
            If (iTnPVersion.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(75).Value = CType(iTnPVersion.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(75).Value = Global.System.DBNull.Value
            End If
            If (IsKioskDisplayNotes Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(76).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(76).Value = CType(IsKioskDisplayNotes, String)
            End If
            If (KioskRefreshTime.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(77).Value = CType(KioskRefreshTime.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(77).Value = Global.System.DBNull.Value
            End If
            If (IsNewInstall Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(78).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(78).Value = CType(IsNewInstall, String)
            End If
            If (IsVisibleButton Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(79).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(79).Value = CType(IsVisibleButton, String)
            End If
            If (iRefreshRetrieve.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(80).Value = CType(iRefreshRetrieve.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(80).Value = Global.System.DBNull.Value
            End If
            If (sMsgMemDiscExMinPrice Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(81).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(81).Value = CType(sMsgMemDiscExMinPrice, String)
            End If
            If (sUseMinPriceForMemDisc Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(82).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(82).Value = CType(sUseMinPriceForMemDisc, String)
            End If
            If (sCheckUserCreditOnHold Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(83).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(83).Value = CType(sCheckUserCreditOnHold, String)
            End If
            If (sCheckUserCredit Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(84).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(84).Value = CType(sCheckUserCredit, String)
            End If
            If (iTypeCheckUserCredit.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(85).Value = CType(iTypeCheckUserCredit.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(85).Value = Global.System.DBNull.Value
            End If
            If (DepositType.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(86).Value = CType(DepositType.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(86).Value = Global.System.DBNull.Value
            End If
            If (sSMTrxType.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(87).Value = CType(sSMTrxType.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(87).Value = Global.System.DBNull.Value
            End If
            If (sSMItemPrompt Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(88).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(88).Value = CType(sSMItemPrompt, String)
            End If
            If (sEnableMultiVoucher Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(89).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(89).Value = CType(sEnableMultiVoucher, String)
            End If
            If (sAlertMemDateIsDue Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(90).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(90).Value = CType(sAlertMemDateIsDue, String)
            End If
            If (IsPax Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(91).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(91).Value = CType(IsPax, String)
            End If
            If (IsSalesPerson Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(92).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(92).Value = CType(IsSalesPerson, String)
            End If
            If (IsGoSalesAfterSelectTable Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(93).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(93).Value = CType(IsGoSalesAfterSelectTable, String)
            End If
            If (sOnGST Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(94).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(94).Value = CType(sOnGST, String)
            End If
            If (dGSTPercent.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(95).Value = CType(dGSTPercent.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(95).Value = Global.System.DBNull.Value
            End If
            If (sCheckHoldSale Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(96).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(96).Value = CType(sCheckHoldSale, String)
            End If
            If (sCheckClockOut Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(97).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(97).Value = CType(sCheckClockOut, String)
            End If
            If (sTrackNum Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(98).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(98).Value = CType(sTrackNum, String)
            End If
            If (sTrackStart Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(99).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(99).Value = CType(sTrackStart, String)
            End If
            If (sTrackEnd Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(100).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(100).Value = CType(sTrackEnd, String)
            End If
            If (sTrackColumn Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(101).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(101).Value = CType(sTrackColumn, String)
            End If
            If (sFieldSeparator Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(102).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(102).Value = CType(sFieldSeparator, String)
            End If
            If (sOnlyAllowSwipe Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(103).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(103).Value = CType(sOnlyAllowSwipe, String)
            End If
            If (IsAllowRefundBill Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(104).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(104).Value = CType(IsAllowRefundBill, String)
            End If
            If (IsAllowZeroPayment Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(105).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(105).Value = CType(IsAllowZeroPayment, String)
            End If
            If (IsAllowOutOfStockOrder Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(106).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(106).Value = CType(IsAllowOutOfStockOrder, String)
            End If
            If (sCreditCardStart Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(107).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(107).Value = CType(sCreditCardStart, String)
            End If
            If (sCreditCardEnd Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(108).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(108).Value = CType(sCreditCardEnd, String)
            End If
            If (IsMaskCardNum Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(109).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(109).Value = CType(IsMaskCardNum, String)
            End If
            If (sMTrackNum Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(110).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(110).Value = CType(sMTrackNum, String)
            End If
            If (sMTrackStart Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(111).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(111).Value = CType(sMTrackStart, String)
            End If
            If (sMTrackEnd Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(112).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(112).Value = CType(sMTrackEnd, String)
            End If
            If (sMTrackColumn Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(113).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(113).Value = CType(sMTrackColumn, String)
            End If
            If (sMFieldSeparator Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(114).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(114).Value = CType(sMFieldSeparator, String)
            End If
            If (sCreditCardColumn Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(115).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(115).Value = CType(sCreditCardColumn, String)
            End If
            If (sCreditCardSeparator Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(116).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(116).Value = CType(sCreditCardSeparator, String)
            End If
            If (sUseDefaultDiscount Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(117).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(117).Value = CType(sUseDefaultDiscount, String)
            End If
            If (IsForceDiscountReason Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(118).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(118).Value = CType(IsForceDiscountReason, String)
            End If
            If (BusinessCutOffTime Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(119).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(119).Value = CType(BusinessCutOffTime, String)
            End If
            If (BusinessCutOffDate Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(120).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(120).Value = CType(BusinessCutOffDate, String)
            End If
            If (IsDivertPrinter Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(121).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(121).Value = CType(IsDivertPrinter, String)
            End If
            If (CompulsoryCancelItemReason Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(122).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(122).Value = CType(CompulsoryCancelItemReason, String)
            End If
            If (cardStartchar Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(123).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(123).Value = CType(cardStartchar, String)
            End If
            If (cardEndChar Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(124).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(124).Value = CType(cardEndChar, String)
            End If
            If (cardNumChar Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(125).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(125).Value = CType(cardNumChar, String)
            End If
            If (cardNameChar Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(126).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(126).Value = CType(cardNameChar, String)
            End If
            If (sManualReadFr.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(127).Value = CType(sManualReadFr.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(127).Value = Global.System.DBNull.Value
            End If
            If (sManualReadTo.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(128).Value = CType(sManualReadTo.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(128).Value = Global.System.DBNull.Value
            End If
            If (sMManualReadFr.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(129).Value = CType(sMManualReadFr.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(129).Value = Global.System.DBNull.Value
            End If
            If (sMManualReadTo.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(130).Value = CType(sMManualReadTo.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(130).Value = Global.System.DBNull.Value
            End If
            If (LoginBackgroundPicPath Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(131).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(131).Value = CType(LoginBackgroundPicPath, String)
            End If
            If (IsEnableCCTV Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(132).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(132).Value = CType(IsEnableCCTV, String)
            End If
            If (CCTVIntegrationMethod Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(133).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(133).Value = CType(CCTVIntegrationMethod, String)
            End If
            If (CCTVMonitorFileName Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(134).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(134).Value = CType(CCTVMonitorFileName, String)
            End If
            If (CCTVPrinterName Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(135).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(135).Value = CType(CCTVPrinterName, String)
            End If
            If (PrintByQty Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(136).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(136).Value = CType(PrintByQty, String)
            End If
            If (InCardMechantId Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(137).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(137).Value = CType(InCardMechantId, String)
            End If
            If (IsBillDisc Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(138).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(138).Value = CType(IsBillDisc, String)
            End If
            If (BillDiscExclItemDisc Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(139).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(139).Value = CType(BillDiscExclItemDisc, String)
            End If
            If (InCardMode.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(140).Value = CType(InCardMode.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(140).Value = Global.System.DBNull.Value
            End If
            If (InCardTransactionUrl Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(141).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(141).Value = CType(InCardTransactionUrl, String)
            End If
            If (IncardRegistrationUrl Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(142).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(142).Value = CType(IncardRegistrationUrl, String)
            End If
            If (InCardTransactionUrlTest Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(143).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(143).Value = CType(InCardTransactionUrlTest, String)
            End If
            If (IncardRegistrationUrlTest Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(144).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(144).Value = CType(IncardRegistrationUrlTest, String)
            End If
            If (IsAllowTradeIn Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(145).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(145).Value = CType(IsAllowTradeIn, String)
            End If
            If (InCardTransactionUrlOther Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(146).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(146).Value = CType(InCardTransactionUrlOther, String)
            End If
            If (IsKeepIncompleteSales Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(147).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(147).Value = CType(IsKeepIncompleteSales, String)
            End If
            If (IsGSTEnable Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(148).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(148).Value = CType(IsGSTEnable, String)
            End If
            If (GSTEffectiveDate.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(149).Value = CType(GSTEffectiveDate.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(149).Value = Global.System.DBNull.Value
            End If
            If (IsTax1CompoundTax Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(150).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(150).Value = CType(IsTax1CompoundTax, String)
            End If
            If (IsEnableGst Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(151).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(151).Value = CType(IsEnableGst, String)
            End If
            If (InCardPointExcRedeem Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(152).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(152).Value = CType(InCardPointExcRedeem, String)
            End If
            If (sBlockMemDateIsDue Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(153).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(153).Value = CType(sBlockMemDateIsDue, String)
            End If
            If (BackendIntegrationType Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(154).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(154).Value = CType(BackendIntegrationType, String)
            End If
            If (DefaultTaxCode Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(155).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(155).Value = CType(DefaultTaxCode, String)
            End If
            If (IsUseDefaultTaxCode Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(156).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(156).Value = CType(IsUseDefaultTaxCode, String)
            End If
            If (IsEnableCreditSales Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(157).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(157).Value = CType(IsEnableCreditSales, String)
            End If
            If (MifareSiteCode Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(158).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(158).Value = CType(MifareSiteCode, String)
            End If
            If (IsNotAllowDecimalQty Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(159).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(159).Value = CType(IsNotAllowDecimalQty, String)
            End If
            If (POSServerPort.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(160).Value = CType(POSServerPort.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(160).Value = Global.System.DBNull.Value
            End If
            If (SolvaDexHostName Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(161).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(161).Value = CType(SolvaDexHostName, String)
            End If
            If (SolvaDexLicenseID Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(162).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(162).Value = CType(SolvaDexLicenseID, String)
            End If
            If (SolvaDexIdentity Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(163).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(163).Value = CType(SolvaDexIdentity, String)
            End If
            If (SolvaDexUserID Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(164).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(164).Value = CType(SolvaDexUserID, String)
            End If
            If (SolvaDexPassword Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(165).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(165).Value = CType(SolvaDexPassword, String)
            End If
            If (SolvaDexIsAutoRefresh Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(166).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(166).Value = CType(SolvaDexIsAutoRefresh, String)
            End If
            If (SolvaDexAutoRefreshIn.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(167).Value = CType(SolvaDexAutoRefreshIn.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(167).Value = Global.System.DBNull.Value
            End If
            If (SolvaDexAutoRefreshTimeFormat Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(168).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(168).Value = CType(SolvaDexAutoRefreshTimeFormat, String)
            End If
            If (SolvaDexTerminal Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(169).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(169).Value = CType(SolvaDexTerminal, String)
            End If
            If (SolvaDexApiURL Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(170).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(170).Value = CType(SolvaDexApiURL, String)
            End If
            If (DrawerCashInOutOnNew Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(171).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(171).Value = CType(DrawerCashInOutOnNew, String)
            End If
            If (SSTManualActivation Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(172).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(172).Value = CType(SSTManualActivation, String)
            End If
            If (IsEnableSVT Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(173).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(173).Value = CType(IsEnableSVT, String)
            End If
            If (SVTEffectiveFromDate.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(174).Value = CType(SVTEffectiveFromDate.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(174).Value = Global.System.DBNull.Value
            End If
            If (SVTEffectiveToDate.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(175).Value = CType(SVTEffectiveToDate.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(175).Value = Global.System.DBNull.Value
            End If
            If (IsEnableSLT Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(176).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(176).Value = CType(IsEnableSLT, String)
            End If
            If (SLTEffectiveFromDate.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(177).Value = CType(SLTEffectiveFromDate.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(177).Value = Global.System.DBNull.Value
            End If
            If (SLTEffectiveToDate.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(178).Value = CType(SLTEffectiveToDate.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(178).Value = Global.System.DBNull.Value
            End If
            If (GSTEffectiveToDate.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(179).Value = CType(GSTEffectiveToDate.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(179).Value = Global.System.DBNull.Value
            End If
            If (IsUseOfflineStockBalance Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(180).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(180).Value = CType(IsUseOfflineStockBalance, String)
            End If
            If (IsPriceSSTExclusive Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(181).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(181).Value = CType(IsPriceSSTExclusive, String)
            End If
            If (MenuFontSize.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(182).Value = CType(MenuFontSize.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(182).Value = Global.System.DBNull.Value
            End If
            If (WeighingIsLinked Is Nothing) Then
                Throw New Global.System.ArgumentNullException("WeighingIsLinked")
            Else
                Me.Adapter.InsertCommand.Parameters(183).Value = CType(WeighingIsLinked, String)
            End If
            If (WeighingComPortName Is Nothing) Then
                Throw New Global.System.ArgumentNullException("WeighingComPortName")
            Else
                Me.Adapter.InsertCommand.Parameters(184).Value = CType(WeighingComPortName, String)
            End If
            Me.Adapter.InsertCommand.Parameters(185).Value = CType(WeighingDigitPositionFrom,Integer)
            Me.Adapter.InsertCommand.Parameters(186).Value = CType(WeighingDigitPositionTo,Integer)
            If (AcClientSocketID Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(187).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(187).Value = CType(AcClientSocketID, String)
            End If
            If (IsPOSServer Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(188).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(188).Value = CType(IsPOSServer, String)
            End If
            If (InCardServer.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(189).Value = CType(InCardServer.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(189).Value = Global.System.DBNull.Value
            End If
            If (InCardServerTLS Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(190).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(190).Value = CType(InCardServerTLS, String)
            End If
            If (InCardAPIEndPointUrl Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(191).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(191).Value = CType(InCardAPIEndPointUrl, String)
            End If
            If (SolvadexNewOrder Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(192).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(192).Value = CType(SolvadexNewOrder, String)
            End If
            If (AcStockIDShipping Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(193).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(193).Value = CType(AcStockIDShipping, String)
            End If
            If (AcStockUOMIDShipping Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(194).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(194).Value = CType(AcStockUOMIDShipping, String)
            End If
            If (IsEnableSolvaDexDeliveryApp Is Nothing) Then
                Throw New Global.System.ArgumentNullException("IsEnableSolvaDexDeliveryApp")
            Else
                Me.Adapter.InsertCommand.Parameters(195).Value = CType(IsEnableSolvaDexDeliveryApp, String)
            End If
            If (IsWeighingMethod2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(196).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(196).Value = CType(IsWeighingMethod2, String)
            End If
            If (WeightM2PrefixFrom.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(197).Value = CType(WeightM2PrefixFrom.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(197).Value = Global.System.DBNull.Value
            End If
            If (WeightM2PrefixTo.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(198).Value = CType(WeightM2PrefixTo.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(198).Value = Global.System.DBNull.Value
            End If
            If (WeightM2BarcodeFrom.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(199).Value = CType(WeightM2BarcodeFrom.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(199).Value = Global.System.DBNull.Value
            End If
            If (WeightM2BarcodeTo.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(200).Value = CType(WeightM2BarcodeTo.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(200).Value = Global.System.DBNull.Value
            End If
            If (WeightM2AmtFrom.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(201).Value = CType(WeightM2AmtFrom.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(201).Value = Global.System.DBNull.Value
            End If
            If (WeightM2AmtTo.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(202).Value = CType(WeightM2AmtTo.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(202).Value = Global.System.DBNull.Value
            End If
            If (WeightM2QtyFrom.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(203).Value = CType(WeightM2QtyFrom.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(203).Value = Global.System.DBNull.Value
            End If
            If (WeightM2QtyTo.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(204).Value = CType(WeightM2QtyTo.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(204).Value = Global.System.DBNull.Value
            End If
            If (WeightM2AmtDecimal.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(205).Value = CType(WeightM2AmtDecimal.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(205).Value = Global.System.DBNull.Value
            End If
            If (WeightM2QtyDecimal.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(206).Value = CType(WeightM2QtyDecimal.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(206).Value = Global.System.DBNull.Value
            End If
            If (WeightM2PrefixQtyWithDecimal Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(207).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(207).Value = CType(WeightM2PrefixQtyWithDecimal, String)
            End If
            If (WeightM2PrefixQtyWithoutDecimal Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(208).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(208).Value = CType(WeightM2PrefixQtyWithoutDecimal, String)
            End If
            If (LogoPicPath Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(209).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(209).Value = CType(LogoPicPath, String)
            End If
            If (IsEnableQuantityAlertLevelOnSellForPOS Is Nothing) Then
                Throw New Global.System.ArgumentNullException("IsEnableQuantityAlertLevelOnSellForPOS")
            Else
                Me.Adapter.InsertCommand.Parameters(210).Value = CType(IsEnableQuantityAlertLevelOnSellForPOS, String)
            End If
            If (QuantityAlertLevelOnSellMethodForPOS Is Nothing) Then
                Throw New Global.System.ArgumentNullException("QuantityAlertLevelOnSellMethodForPOS")
            Else
                Me.Adapter.InsertCommand.Parameters(211).Value = CType(QuantityAlertLevelOnSellMethodForPOS, String)
            End If
            If (IncardRequestTime Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(212).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(212).Value = CType(IncardRequestTime, String)
            End If
            If (SolvaDexVendor Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(213).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(213).Value = CType(SolvaDexVendor, String)
            End If
            If (O2OEcomAPIURL Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(214).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(214).Value = CType(O2OEcomAPIURL, String)
            End If
            If (O2OEcomAPIKey Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(215).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(215).Value = CType(O2OEcomAPIKey, String)
            End If
            If (IsEnforcePasswordComplexityForPOSUser Is Nothing) Then
                Throw New Global.System.ArgumentNullException("IsEnforcePasswordComplexityForPOSUser")
            Else
                Me.Adapter.InsertCommand.Parameters(216).Value = CType(IsEnforcePasswordComplexityForPOSUser, String)
            End If
            If (SolvaDexOrderIsEnableSoundNotification Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(217).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(217).Value = CType(SolvaDexOrderIsEnableSoundNotification, String)
            End If
            If (SolvaDexOrderSoundNotificationFilePath Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(218).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(218).Value = CType(SolvaDexOrderSoundNotificationFilePath, String)
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            If ((Me.Adapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.InsertCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = CType(Me.Adapter.InsertCommand.ExecuteNonQuery,Integer)
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.InsertCommand.Connection.Close
                End If
            End Try
        End Function
    End Class
End Namespace
