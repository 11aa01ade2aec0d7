Partial Public Class FNBDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SysSettingDataTable
        Inherits Global.System.Data.TypedTableBase(Of SysSettingRow)
        
        Private columnSystemTheme As Global.System.Data.DataColumn
        
        Private columnIsSubmitNonMemSales As Global.System.Data.DataColumn
        
        Private columnIsEnableINCardAPILog As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property SystemThemeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSystemTheme
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property IsSubmitNonMemSalesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsSubmitNonMemSales
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property IsEnableINCardAPILogColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsEnableINCardAPILog
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As SysSettingRow
            Get
                Return CType(Me.Rows(index),SysSettingRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event SysSettingRowChanging As SysSettingRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event SysSettingRowChanged As SysSettingRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event SysSettingRowDeleting As SysSettingRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event SysSettingRowDeleted As SysSettingRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overloads Sub AddSysSettingRow(ByVal row As SysSettingRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overloads Function AddSysSettingRow( _
                    ByVal DownCounter As String,  _
                    ByVal DownHost As String,  _
                    ByVal Downport As Integer,  _
                    ByVal DownDbName As String,  _
                    ByVal DownUserName As String,  _
                    ByVal DownPassword As String,  _
                    ByVal UpCounter As String,  _
                    ByVal UpHost As String,  _
                    ByVal UpPort As Integer,  _
                    ByVal UpDbName As String,  _
                    ByVal UpUserName As String,  _
                    ByVal UpPassword As String,  _
                    ByVal KioskPassExit As String,  _
                    ByVal KioskPassMain As String,  _
                    ByVal IsPayPrintMulti As String,  _
                    ByVal IsTable As String,  _
                    ByVal IsRoundCent As String,  _
                    ByVal IsWeighing As String,  _
                    ByVal WeightPrefixAmt As String,  _
                    ByVal WeightPrefixQty As String,  _
                    ByVal WeightAmtDec As Integer,  _
                    ByVal WeightPrefixFrom As Integer,  _
                    ByVal WeightPrefixTo As Integer,  _
                    ByVal WeightBarcodeFrom As Integer,  _
                    ByVal WeightBarcodeTo As Integer,  _
                    ByVal WeightQtyAmtTo As Integer,  _
                    ByVal WeightQtyAmtFrom As Integer,  _
                    ByVal WeightQtyDec As Integer,  _
                    ByVal PwpIsAllowDiff As String,  _
                    ByVal PwpDiffQty As Integer,  _
                    ByVal PwpIsAllowSame As String,  _
                    ByVal Tax1 As Decimal,  _
                    ByVal HoldPrintMulti As String,  _
                    ByVal HoldPrint As Integer,  _
                    ByVal Tax As Decimal,  _
                    ByVal TaxType As Integer,  _
                    ByVal IsPromptHold As String,  _
                    ByVal Tax1TakeAway As String,  _
                    ByVal UserTime As Integer,  _
                    ByVal MemberTime As Integer,  _
                    ByVal TranTable As String,  _
                    ByVal ItemIncludeTax As String,  _
                    ByVal DrawerCreditCard As String,  _
                    ByVal DrawerCashInOut As String,  _
                    ByVal DrawerCashCount As String,  _
                    ByVal DelHoldControl As String,  _
                    ByVal AlertPrice As String,  _
                    ByVal KitchenWaitTime As Integer,  _
                    ByVal KitchenProgressTime As Integer,  _
                    ByVal KitchenWaitLstPrint As String,  _
                    ByVal KitchenPrgLstPrint As String,  _
                    ByVal KitchenWaitLstOrder As String,  _
                    ByVal ValidateTable As String,  _
                    ByVal UserToSm As Integer,  _
                    ByVal QtyHoldControl As String,  _
                    ByVal DisplayLogo As String,  _
                    ByVal ScrollText As String,  _
                    ByVal ChgLastQtyControl As String,  _
                    ByVal AddUserToSM As String,  _
                    ByVal IsCrCardDualReceipt As String,  _
                    ByVal IsCtrlReserveTblBef As String,  _
                    ByVal IsCtrlReserveTblAft As String,  _
                    ByVal TimeReserveBef As Decimal,  _
                    ByVal TimeReserveAft As Decimal,  _
                    ByVal KitchenSendItemAfterPay As String,  _
                    ByVal MemPurQtyPerDay As Integer,  _
                    ByVal IsMemPurQtyPerDay As String,  _
                    ByVal IsAllowMemConTrx As String,  _
                    ByVal IsAllowAuditTrack As String,  _
                    ByVal StockDisAllowZero As String,  _
                    ByVal iMemDiscNStkPromoType As Integer,  _
                    ByVal iMemDiscNPWPType As Integer,  _
                    ByVal sMemDiscNQtyDiscType As String,  _
                    ByVal sMemDiscNMixNMatchType As String,  _
                    ByVal sMemDiscNBuy1Free1Type As String,  _
                    ByVal iTnPVersion As Integer,  _
                    ByVal IsNewInstall As String,  _
                    ByVal IsKioskDisplayNotes As String,  _
                    ByVal KioskRefreshTime As Integer,  _
                    ByVal IsVisibleButton As String,  _
                    ByVal iRefreshRetrieve As Integer,  _
                    ByVal sMsgMemDiscExMinPrice As String,  _
                    ByVal sUseMinPriceForMemDisc As String,  _
                    ByVal sCheckUserCredit As String,  _
                    ByVal iTypeCheckUserCredit As Integer,  _
                    ByVal sCheckUserCreditOnHold As String,  _
                    ByVal DepositType As Integer,  _
                    ByVal sSMItemPrompt As String,  _
                    ByVal sSMTrxType As Integer,  _
                    ByVal sEnableMultiVoucher As String,  _
                    ByVal sAlertMemDateIsDue As String,  _
                    ByVal IsPax As String,  _
                    ByVal IsSalesPerson As String,  _
                    ByVal IsGoSalesAfterSelectTable As String,  _
                    ByVal sOnGST As String,  _
                    ByVal dGSTPercent As Decimal,  _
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
                    ByVal IsMaskCardNum As String,  _
                    ByVal sMTrackNum As String,  _
                    ByVal sMTrackStart As String,  _
                    ByVal sMTrackEnd As String,  _
                    ByVal sMTrackColumn As String,  _
                    ByVal sMFieldSeparator As String,  _
                    ByVal sUseDefaultDiscount As String,  _
                    ByVal IsForceDiscountReason As String,  _
                    ByVal BusinessCutOffDate As String,  _
                    ByVal BusinessCutOffTime As String,  _
                    ByVal CompulsoryCancelItemReason As String,  _
                    ByVal IsDivertPrinter As String,  _
                    ByVal cardNumChar As String,  _
                    ByVal cardNameChar As String,  _
                    ByVal cardStartchar As String,  _
                    ByVal cardEndChar As String,  _
                    ByVal sManualReadFr As Integer,  _
                    ByVal sManualReadTo As Integer,  _
                    ByVal sMManualReadFr As Integer,  _
                    ByVal sMManualReadTo As Integer,  _
                    ByVal IsEnableCCTV As String,  _
                    ByVal CCTVIntegrationMethod As String,  _
                    ByVal CCTVMonitorFileName As String,  _
                    ByVal CCTVPrinterName As String,  _
                    ByVal LoginBackgroundPicPath As String,  _
                    ByVal InCardMechantId As String,  _
                    ByVal IsBillDisc As String,  _
                    ByVal InCardTransactionUrl As String,  _
                    ByVal IncardRegistrationUrl As String,  _
                    ByVal InCardTransactionUrlTest As String,  _
                    ByVal IncardRegistrationUrlTest As String,  _
                    ByVal InCardMode As Integer,  _
                    ByVal BillDiscExclItemDisc As String,  _
                    ByVal IsAllowTradeIn As String,  _
                    ByVal InCardTransactionUrlOther As String,  _
                    ByVal IsGSTEnable As String,  _
                    ByVal GSTEffectiveDate As Date,  _
                    ByVal IsTax1CompoundTax As String,  _
                    ByVal IsKeepIncompleteSales As String,  _
                    ByVal InCardPointExcRedeem As String,  _
                    ByVal sBlockMemDateIsDue As String,  _
                    ByVal DefaultTaxCode As String,  _
                    ByVal IsUseDefaultTaxCode As String,  _
                    ByVal IsEnableCreditSales As String,  _
                    ByVal MifareSiteCode As String,  _
                    ByVal IsNotAllowDecimalQty As String,  _
                    ByVal SolvaDexHostName As String,  _
                    ByVal SolvaDexLicenseID As String,  _
                    ByVal SolvaDexIdentity As String,  _
                    ByVal SolvaDexUserID As String,  _
                    ByVal SolvaDexIsAutoRefresh As String,  _
                    ByVal SolvaDexPassword As String,  _
                    ByVal SolvaDexAutoRefreshTimeFormat As String,  _
                    ByVal SolvaDexAutoRefreshIn As Integer,  _
                    ByVal SolvaDexTerminal As String,  _
                    ByVal SolvaDexApiURL As String,  _
                    ByVal DrawerCashInOutOnNew As String,  _
                    ByVal IsEnableSVT As String,  _
                    ByVal SVTEffectiveFromDate As Date,  _
                    ByVal SVTEffectiveToDate As Date,  _
                    ByVal IsEnableSLT As String,  _
                    ByVal SLTEffectiveFromDate As Date,  _
                    ByVal SLTEffectiveToDate As Date,  _
                    ByVal GSTEffectiveToDate As Date,  _
                    ByVal SSTManualActivation As String,  _
                    ByVal IsUseOfflineStockBalance As String,  _
                    ByVal IsPriceSSTExclusive As String,  _
                    ByVal MenuFontSize As Integer,  _
                    ByVal WeighingIsLinked As String,  _
                    ByVal WeighingComPortName As String,  _
                    ByVal WeighingDigitPositionFrom As Integer,  _
                    ByVal WeighingDigitPositionTo As Integer,  _
                    ByVal IsPOSServer As String,  _
                    ByVal InCardServer As Integer,  _
                    ByVal InCardServerTLS As String,  _
                    ByVal InCardAPIEndPointUrl As String,  _
                    ByVal AcStockIDShipping As String,  _
                    ByVal AcStockUOMIDShipping As String,  _
                    ByVal IsEnableSolvaDexDeliveryApp As String,  _
                    ByVal IsWeighingMethod2 As String,  _
                    ByVal WeightM2PrefixFrom As Integer,  _
                    ByVal WeightM2PrefixTo As Integer,  _
                    ByVal WeightM2BarcodeFrom As Integer,  _
                    ByVal WeightM2BarcodeTo As Integer,  _
                    ByVal WeightM2AmtFrom As Integer,  _
                    ByVal WeightM2AmtTo As Integer,  _
                    ByVal WeightM2QtyFrom As Integer,  _
                    ByVal WeightM2QtyTo As Integer,  _
                    ByVal WeightM2AmtDecimal As Integer,  _
                    ByVal WeightM2QtyDecimal As Integer,  _
                    ByVal WeightM2PrefixQtyWithDecimal As String,  _
                    ByVal WeightM2PrefixQtyWithoutDecimal As String,  _
                    ByVal LogoPicPath As String,  _
                    ByVal IncardRequestTime As String,  _
                    ByVal SolvaDexOrderIsEnableSoundNotification As String,  _
                    ByVal SolvaDexOrderSoundNotificationFilePath As String,  _
                    ByVal HomeDeliveryAutoRefreshIn As Integer,  _
                    ByVal HomeDeliveryIsAutoRefresh As String,  _
                    ByVal HomeDeliveryAutoRefreshTimeFormat As String,  _
                    ByVal SystemTheme As String,  _
                    ByVal IsSubmitNonMemSales As String,  _
                    ByVal IsEnableINCardAPILog As String) As SysSettingRow
            Dim rowSysSettingRow As SysSettingRow = CType(Me.NewRow,SysSettingRow)
            Dim columnValuesArray() As Object = New Object() {DownCounter, DownHost, Downport, DownDbName, DownUserName, DownPassword, UpCounter, UpHost, UpPort, UpDbName, UpUserName, UpPassword, KioskPassExit, KioskPassMain, IsPayPrintMulti, IsTable, IsRoundCent, IsWeighing, WeightPrefixAmt, WeightPrefixQty, WeightAmtDec, WeightPrefixFrom, WeightPrefixTo, WeightBarcodeFrom, WeightBarcodeTo, WeightQtyAmtTo, WeightQtyAmtFrom, WeightQtyDec, PwpIsAllowDiff, PwpDiffQty, PwpIsAllowSame, Tax1, HoldPrintMulti, HoldPrint, Tax, TaxType, IsPromptHold, Tax1TakeAway, UserTime, MemberTime, TranTable, ItemIncludeTax, DrawerCreditCard, DrawerCashInOut, DrawerCashCount, DelHoldControl, AlertPrice, KitchenWaitTime, KitchenProgressTime, KitchenWaitLstPrint, KitchenPrgLstPrint, KitchenWaitLstOrder, ValidateTable, UserToSm, QtyHoldControl, DisplayLogo, ScrollText, ChgLastQtyControl, AddUserToSM, IsCrCardDualReceipt, IsCtrlReserveTblBef, IsCtrlReserveTblAft, TimeReserveBef, TimeReserveAft, KitchenSendItemAfterPay, MemPurQtyPerDay, IsMemPurQtyPerDay, IsAllowMemConTrx, IsAllowAuditTrack, StockDisAllowZero, iMemDiscNStkPromoType, iMemDiscNPWPType, sMemDiscNQtyDiscType, sMemDiscNMixNMatchType, sMemDiscNBuy1Free1Type, iTnPVersion, IsNewInstall, IsKioskDisplayNotes, KioskRefreshTime, IsVisibleButton, iRefreshRetrieve, sMsgMemDiscExMinPrice, sUseMinPriceForMemDisc, sCheckUserCredit, iTypeCheckUserCredit, sCheckUserCreditOnHold, DepositType, sSMItemPrompt, sSMTrxType, sEnableMultiVoucher, sAlertMemDateIsDue, IsPax, IsSalesPerson, IsGoSalesAfterSelectTable, sOnGST, dGSTPercent, sCheckHoldSale, sCheckClockOut, sTrackNum, sTrackStart, sTrackEnd, sTrackColumn, sFieldSeparator, sOnlyAllowSwipe, IsAllowRefundBill, IsAllowZeroPayment, IsAllowOutOfStockOrder, IsMaskCardNum, sMTrackNum, sMTrackStart, sMTrackEnd, sMTrackColumn, sMFieldSeparator, sUseDefaultDiscount, IsForceDiscountReason, BusinessCutOffDate, BusinessCutOffTime, CompulsoryCancelItemReason, IsDivertPrinter, cardNumChar, cardNameChar, cardStartchar, cardEndChar, sManualReadFr, sManualReadTo, sMManualReadFr, sMManualReadTo, IsEnableCCTV, CCTVIntegrationMethod, CCTVMonitorFileName, CCTVPrinterName, LoginBackgroundPicPath, InCardMechantId, IsBillDisc, InCardTransactionUrl, IncardRegistrationUrl, InCardTransactionUrlTest, IncardRegistrationUrlTest, InCardMode, BillDiscExclItemDisc, IsAllowTradeIn, InCardTransactionUrlOther, IsGSTEnable, GSTEffectiveDate, IsTax1CompoundTax, IsKeepIncompleteSales, InCardPointExcRedeem, sBlockMemDateIsDue, DefaultTaxCode, IsUseDefaultTaxCode, IsEnableCreditSales, MifareSiteCode, IsNotAllowDecimalQty, SolvaDexHostName, SolvaDexLicenseID, SolvaDexIdentity, SolvaDexUserID, SolvaDexIsAutoRefresh, SolvaDexPassword, SolvaDexAutoRefreshTimeFormat, SolvaDexAutoRefreshIn, SolvaDexTerminal, SolvaDexApiURL, DrawerCashInOutOnNew, IsEnableSVT, SVTEffectiveFromDate, SVTEffectiveToDate, IsEnableSLT, SLTEffectiveFromDate, SLTEffectiveToDate, GSTEffectiveToDate, SSTManualActivation, IsUseOfflineStockBalance, IsPriceSSTExclusive, MenuFontSize, WeighingIsLinked, WeighingComPortName, WeighingDigitPositionFrom, WeighingDigitPositionTo, IsPOSServer, InCardServer, InCardServerTLS, InCardAPIEndPointUrl, AcStockIDShipping, AcStockUOMIDShipping, IsEnableSolvaDexDeliveryApp, IsWeighingMethod2, WeightM2PrefixFrom, WeightM2PrefixTo, WeightM2BarcodeFrom, WeightM2BarcodeTo, WeightM2AmtFrom, WeightM2AmtTo, WeightM2QtyFrom, WeightM2QtyTo, WeightM2AmtDecimal, WeightM2QtyDecimal, WeightM2PrefixQtyWithDecimal, WeightM2PrefixQtyWithoutDecimal, LogoPicPath, IncardRequestTime, SolvaDexOrderIsEnableSoundNotification, SolvaDexOrderSoundNotificationFilePath, HomeDeliveryAutoRefreshIn, HomeDeliveryIsAutoRefresh, HomeDeliveryAutoRefreshTimeFormat, SystemTheme, IsSubmitNonMemSales, IsEnableINCardAPILog}
            rowSysSettingRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowSysSettingRow)
            Return rowSysSettingRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Function FindByDownHost(ByVal DownHost As String) As SysSettingRow
            Return CType(Me.Rows.Find(New Object() {DownHost}),SysSettingRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As SysSettingDataTable = CType(MyBase.Clone,SysSettingDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New SysSettingDataTable()
        End Function
        
    End Class
    
End Class
