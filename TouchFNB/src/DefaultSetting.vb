''' <summary>
''' Company, terminal and system settings that the screens read. GetCompanyName loads the company
''' profile and names this terminal; DefaultValue loads SysSetting, this terminal's
''' SysTerminalSetting row and AcDefAcc. A column that a table lacks leaves its default.
''' </summary>
Public Module DefaultSetting

    ' SysCompanyProfile
    Public sCompanyAddress1 As String = ""
    Public sCompanyAddress2 As String = ""
    Public sCompanyAddress3 As String = ""
    Public sCompanyAddress4 As String = ""
    Public sCompanyEmail As String = ""
    Public sCompanyFaxNo As String = ""
    ''' <summary>
    ''' Only GetCompanyName sets the company fields, each with trimmed text. They all stay empty
    ''' when SysCompanyProfile has no row or the query fails.
    ''' </summary>
    Public sCompanyName As String = ""
    Public sCompanyRocNo As String = ""
    Public sCompanyTelNo As String = ""
    Public sCompanyWebsite As String = ""

    ' SysSetting
    Public bIsUseInCardPackage As Boolean
    ''' <summary>
    ''' Field names do not always match their columns; this one is read from sMsgMemDiscExMinPrice.
    ''' DefaultValue holds the full field-to-column mapping, so check it before renaming either
    ''' side.
    ''' </summary>
    Public sMsgForLessMinPrice As String = ""
    Public bPrescriptionIsAbleCloseAfterPrint As Boolean
    Public sUseMinPrice As String = ""
    ''' <summary>
    ''' This is read from dGSTPercent as a plain number. A stored 6 stays 6, because nothing here
    ''' divides it by 100.
    ''' </summary>
    Public dGSTValue As Decimal
    Public fHomeDeliveryAutoRefreshIn As Decimal
    Public fSolvaDexAutoRefreshIn As Decimal
    Public fTax1 As Decimal
    Public fWeighingDigitPositionFrom As Decimal
    Public fWeighingDigitPositionTo As Decimal
    ''' <summary>
    ''' Integer settings are read through Number. Each is 0 when its column is missing, null or not
    ''' numeric, and until DefaultValue first runs.
    ''' </summary>
    Public iHoldPrint As Integer
    Public iKioskRefreshTime As Integer
    Public iMemberTime As Integer
    Public iMemPurQtyPerday As Integer
    Public iMenuFontSize As Integer
    Public iRefreshRetrive As Integer
    Public IsEnableCreditSales As String = ""
    Public IsMaskCardNum As String = ""
    Public iSMTrxType As Integer
    Public IsNotAllowDecimalQty As String = ""
    ''' <summary>
    ''' True only when the column reads "Y" in any case after trimming. It is separate from
    ''' IsPOSServerFound, which only tells whether the location has a POS server row.
    ''' </summary>
    Public IsPOSServer As Boolean
    ''' <summary>
    ''' IsRoundCent and sIsRoundCent are both read from the IsRoundCent column: this field as the
    ''' "Y" test, and sIsRoundCent as the trimmed text.
    ''' </summary>
    Public IsRoundCent As Boolean
    Public IsTax1CompoundTax As Boolean
    Public iTypeCheckUserCredit As Integer
    Public iUserTime As Integer
    Public iUserToSm As Integer
    Public iWeightAmtDec As Integer
    Public iWeightBarcodeFrom As Integer
    Public iWeightBarcodeTo As Integer
    Public iWeightM2AmtDecimal As Integer
    Public iWeightM2AmtFrom As Integer
    Public iWeightM2AmtTo As Integer
    Public iWeightM2BarcodeFrom As Integer
    Public iWeightM2BarcodeTo As Integer
    Public iWeightM2PrefixFrom As Integer
    Public iWeightM2PrefixTo As Integer
    Public iWeightM2QtyDecimal As Integer
    Public iWeightM2QtyFrom As Integer
    Public iWeightM2QtyTo As Integer
    Public iWeightPrefixFrom As Integer
    Public iWeightPrefixTo As Integer
    Public iWeightQtyAmtFrom As Integer
    Public iWeightQtyAmtTo As Integer
    Public iWeightQtyDec As Integer
    Public MifareSiteCode As String = ""
    Public sAddUserToSm As String = ""
    Public sAlertMemDateIsDue As String = ""
    Public sAlertPrice As String = ""
    Public sAuditTrack As String = ""
    ''' <summary>
    ''' DefaultValue derives IsGalsaRoAsBackend from this value right after loading it, so the two
    ''' stay in step only if they are set together.
    ''' </summary>
    Public sBackEndIntegrationType As String = ""
    Public sBillDiscExclItemDisc As String = ""
    Public sBlockMemDateIsDue As String = ""
    ''' <summary>
    ''' This date and the cut-off time below come from two separate columns, through DateOf and
    ''' TimeOf.
    ''' </summary>
    Public sBusinessCutOffDate As Date
    Public sBusinessCutOffTime As TimeSpan
    Public sCardNameChar As String = ""
    Public sCardNumChar As String = ""
    Public sCheckUserCredit As String = ""
    Public sCreditCardEnd As String = ""
    Public sCreditCardStart As String = ""
    Public sDefaultCounter As String = ""
    Public sDepositType As String = ""
    Public sDisAllowStkZero As String = ""
    Public sDownDBName As String = ""
    Public sDownHost As String = ""
    Public sDownPassword As String = ""
    Public sDownPort As String = ""
    Public sDownUserName As String = ""
    Public sDrawerCashCount As String = ""
    Public sDrawerCashInOut As String = ""
    Public sDrawerCreditCard As String = ""
    Public sFieldSeparator As String = ""
    Public sGSTON As String = ""
    Public sHomeDeliveryAutoRefreshTimeFormat As String = ""
    Public sHomeDeliveryIsAutoRefresh As String = ""
    Public sIncardRequestTime As String = ""
    Public sIsAllowOutOfStockOrder As String = ""
    Public sIsAllowRefundBill As String = ""
    Public sIsAllowTradeIn As String = ""
    Public sIsAllowZeroPayment As String = ""
    Public sIsCheckClockOut As String = ""
    Public sIsCheckHoldSale As String = ""
    Public sIsEnableINCardAPILog As String = ""
    Public sIsEnableLoadAllStockPrompt As String = ""
    Public sIsEnableQuantityAlertLevelOnSellForPOS As String = ""
    Public sIsEnableSolvaDexDeliveryApp As String = ""
    Public sIsEnforcePasswordComplexityForPOSUser As String = ""
    Public sIsForceDiscountReason As String = ""
    Public sIsPayPrintMulti As String = ""
    ''' <summary>
    ''' String flags like this keep the stored text after trimming. Their readers compare it; unlike
    ''' the Boolean fields, nothing in this module tests them for "Y".
    ''' </summary>
    Public sIsRetail As String = ""
    Public sIsRoundCent As String = ""
    Public sIsSalesPerson As String = ""
    Public sIsSubmitNonMemSales As String = ""
    Public sIsUseOfflineStockBalance As String = ""
    Public sIsWeighing As String = ""
    Public sIsWeighingMethod2 As String = ""
    Public sItemIncludeTax As String = ""
    Public sKeepIncompleteSales As String = ""
    Public sKioskDisStkNotes As String = ""
    Public sKioskExit As String = ""
    Public sKioskMain As String = ""
    Public sLogoPicPath As String = ""
    Public sManualReadFr As String = ""
    Public sManualReadTo As String = ""
    Public sMemConPurTrx As String = ""
    Public sMemPurQtyPerday As String = ""
    Public sMFieldSeparator As String = ""
    Public sMifareDepositBarcode As String = ""
    Public sMifareRefundBarcode As String = ""
    Public sMManualReadFr As String = ""
    Public sMManualReadTo As String = ""
    Public sMTrackColumn As String = ""
    Public sMTrackEnd As String = ""
    Public sMTrackNum As String = ""
    Public sMTrackStart As String = ""
    Public sMyClientSocketID As String = ""
    Public sNewInstall As String = ""
    Public sO2OEcomAPIKey As String = ""
    Public sO2OEcomAPIURL As String = ""
    Public sPrintByQty As String = ""
    Public sQtyHoldControl As String = ""
    Public sQuantityAlertLevelOnSellMethodForPOS As String = ""
    Public sSendKitchenAfterPay As String = ""
    Public sSMItemPrompt As String = ""
    Public sSolvaDexApiURL As String = ""
    Public sSolvaDexAutoRefreshTimeFormat As String = ""
    Public sSolvaDexHostName As String = ""
    Public sSolvaDexIdentity As String = ""
    Public sSolvaDexIsAutoRefresh As String = ""
    Public sSolvaDexLicenseID As String = ""
    Public sSolvaDexPassword As String = ""
    Public sSolvaDexShippingStockID As String = ""
    Public sSolvaDexShippingUOM As String = ""
    Public sSolvaDexTerminal As String = ""
    Public sSolvaDexUserID As String = ""
    Public sSolvaDexVendor As String = ""
    Public sSwipeOnly As String = ""
    ''' <summary>
    ''' The field starts as "Default", and DefaultValue passes "Default" as the fallback. A missing
    ''' or null SystemTheme therefore keeps "Default" instead of becoming empty.
    ''' </summary>
    Public sSysTheme As String = "Default"
    Public sTax1TakeAway As String = ""
    Public sTnPEvaVersion As String = ""
    Public sTrackColumn As String = ""
    Public sTrackEnd As String = ""
    Public sTrackNum As String = ""
    Public sTrackStart As String = ""
    ''' <summary>
    ''' This is loaded from the UpCounter column. DefaultValue then uses it as the location key for
    ''' both AcClientSocketPOSServer lookups, so it must be loaded before them.
    ''' </summary>
    Public sUpCounter As String = ""
    Public sUseDefaultDiscount As String = ""
    Public sWeighingComPortName As String = ""
    Public sWeighingIsLinked As String = ""
    Public sWeightM2PrefixQtyWithDecimal As String = ""
    Public sWeightM2PrefixQtyWithoutDecimal As String = ""
    Public sWeightPrefixAmt As String = ""
    Public sWeightPrefixQty As String = ""

    ' SysTerminalSetting
    Public bIsPineLabsTerminalProductionMode As Boolean
    ''' <summary>
    ''' Terminal settings come from the SysTerminalSetting row whose Terminal equals sTerminal. When
    ''' no row matches, every field in this group takes its empty, zero, False or MinValue result.
    ''' </summary>
    Public dCounterCloseTime As Date
    Public dCounterOpenTime As Date
    Public fCounterOpenAmount As Decimal
    Public fGHLBankCharges As Decimal
    Public fGHLTransactionResponseTimeOut As Decimal
    Public fOpeningAmt As Decimal
    Public iDailyDetailOrderBy As Integer
    Public iDailyDetailThenBy As Integer
    Public iDisplayLine1 As Integer
    Public iDisplayLine2 As Integer
    Public iDisplayPosition As Integer
    Public iPineLabsTerminalCountDownTimer As Integer
    Public iReceiptPrinting As Integer
    Public iScanPaperFeed As Integer
    Public iStartupScreen As Integer
    Public sAutoLockUser As String = ""
    Public sCounterCloseby As String = ""
    Public sCounterOpenby As String = ""
    Public sCounterPrefix As String = ""
    Public sCounterStatus As String = ""
    Public sCreditCardPrintDuplicate As String = ""
    Public sCurrentShiftNo As String = ""
    Public sDisplay1 As String = ""
    Public sDisplay2 As String = ""
    Public sDisplayBaudRate As String = ""
    Public sDisplayClose1 As String = ""
    Public sDisplayClose2 As String = ""
    Public sDisplayDataBit As String = ""
    Public sDisplayParity As String = ""
    Public sDisplayPort As String = ""
    Public sDisplayStopBit As String = ""
    Public sDrawerCommand As String = ""
    Public sDrawerPort As String = ""
    Public sEISIsLink As String = ""
    Public sGHLComPortBaudRate As String = ""
    Public sGHLComPortDataBits As String = ""
    Public sGHLComPortName As String = ""
    Public sGHLComPortParity As String = ""
    Public sGHLComPortStopBits As String = ""
    Public sGHLLinkToBank As String = ""
    Public sIsDescription1 As String = ""
    Public sIsEnableFingerPrint As String = ""
    Public sIsForceCashCount As String = ""
    Public sIsLInkDisplay As String = ""
    Public sIsLinkDrawer As String = ""
    Public sIsLinkScreenDisplay As String = ""
    Public sIsOpenDrawerAfterClose As String = ""
    Public sIsOpenDrawerAfterOpen As String = ""
    Public sIsPayClose As String = ""
    Public sIsPrintCashCount As String = ""
    Public sIsPrintCloseCounterSlip As String = ""
    Public sIsPrintDailyCollection As String = ""
    Public sIsPrintDailyDetail As String = ""
    Public sIsPrintDailySummary As String = ""
    Public sIsPrintDepositCollection As String = ""
    Public sIsPrintEOD As String = ""
    Public sIsPrintEwalletSlip As String = ""
    Public sIsPrintPointRedemption As String = ""
    Public sIsPrintRefund As String = ""
    Public sIsPrintReportInDotMatrix As String = ""
    Public sIsScanPrintCut As String = ""
    Public sIsUseCashDrawerCommand As String = ""
    Public sIsUseNewScreenDisplay As String = ""
    Public sIsUseOpenCounter As String = ""
    Public sManualDisPlaySetting As String = ""
    Public sMenu As String = ""
    Public sMifareComportName As String = ""
    Public sReceiptPromptMultiRep As String = ""
    Public sRevenueTerminalComPort As String = ""
    Public sRMSTouchNGOPortName As String = ""
    Public sShiftStatus As String = ""
    Public sShutDownWin As String = ""
    Public sTerminalCashLimitAlert As String = ""
    Public sTimeAttendLoginType As String = ""
    Public sTimeAttendType As String = ""
    Public sTouchNGOAccessID As String = ""
    Public sTouchNGOPortName As String = ""
    Public sTouchNGOTerminalID As String = ""
    Public sWeighingModel As String = ""

    ' AcDefAcc
    Public cDefPointMethod As String = ""
    ''' <summary>
    ''' These are read from the first AcDefAcc row. Card descriptions come from columns Card1 to
    ''' Card5 and their accounts from Card1Account to Card5Account.
    ''' </summary>
    Public fPointAmount As Decimal
    Public fPoints As Decimal
    Public sAllowPoint As String = ""
    Public sCard1Account As String = ""
    Public sCard1Desc As String = ""
    Public sCard2Account As String = ""
    Public sCard2Desc As String = ""
    Public sCard3Account As String = ""
    Public sCard3Desc As String = ""
    Public sCard4Account As String = ""
    Public sCard4Desc As String = ""
    Public sCard5Account As String = ""
    Public sCard5Desc As String = ""
    Public sDefaultCardId As String = ""
    Public sOtherAccount As String = ""
    Public sOtherDesc As String = ""
    Public sPointExcludeDiscount As String = ""

    ' Set at run time
    Public bOpenCounterStatus As Boolean
    ''' <summary>
    ''' This starts as an empty table, so code that reads it before DefaultValue sees no rows
    ''' instead of Nothing. Query always returns a table, even after an error, so it never becomes
    ''' Nothing.
    ''' </summary>
    Public dtGHLCardType As New DataTable
    Public IsGalsaRoAsBackend As Boolean
    ''' <summary>
    ''' True when the location (sUpCounter) has an AcClientSocketPOSServer row with IsPOSServer =
    ''' 'Y'. POSServerConnectionString is built only in that case and is empty otherwise.
    ''' </summary>
    Public IsPOSServerFound As Boolean
    ''' <summary>
    ''' The POSServer_ fields come from this terminal's own AcClientSocketPOSServer row. That row
    ''' can differ from the location's POS server row that POSServerConnectionString is built from.
    ''' </summary>
    Public POSServer_ClientSocketID As String = ""
    Public POSServer_POSDatabaseInstance As String = ""
    Public POSServer_POSDatabaseName As String = ""
    Public POSServer_POSDatabasePassword As String = ""
    Public POSServer_POSDatabaseUserName As String = ""
    ''' <summary>
    ''' This is composed by String.Format from the location's POS server row; values are inserted as
    ''' stored, after trimming.
    ''' </summary>
    Public POSServerConnectionString As String = ""
    Public sAppPath As String = ""
    Public sCashier As String = ""
    Public sGoToSalesType As String = ""
    ''' <summary>
    ''' Holds the SQL Server major and minor version as a number. It stays 0 when the version query
    ''' fails.
    ''' </summary>
    Public SqlServerProductVersion As Double
    Public sSalesPerson As String = ""
    Public sStaffName As String = ""
    ''' <summary>
    ''' GetCompanyName sets this, and DefaultValue uses it as the key for SysTerminalSetting and the
    ''' terminal's AcClientSocketPOSServer row. If GetCompanyName has not run first, those lookups
    ''' match against an empty name.
    ''' </summary>
    Public sTerminal As String = ""

    ''' <summary>
    ''' The terminal is the first line of Terminal.ini in the program folder, else the computer
    ''' name.
    ''' </summary>
    Public Sub GetCompanyName()
        ' The program folder is captured first because Terminal.ini is looked for there.
        sAppPath = Application.StartupPath
        ' The machine name is the fallback. It stays when Terminal.ini is absent or holds only
        ' blank lines.
        sTerminal = Environment.MachineName
        Dim sIniFile As String = IO.Path.Combine(sAppPath, "Terminal.ini")
        If IO.File.Exists(sIniFile) Then
            ' Takes the first line that has non-blank text, so leading blank lines are skipped.
            Dim sLine As String = IO.File.ReadAllLines(sIniFile).FirstOrDefault(Function(l) l.Trim <> "")
            ' Keeps the text after the first "=", or the whole line when there is none, because
            ' IndexOf gives -1 and Substring then starts at 0. "Terminal = T01" and "T01" both
            ' yield "T01", and "A=B=C" yields "B=C".
            If sLine IsNot Nothing Then sTerminal = sLine.Substring(sLine.IndexOf("="c) + 1).Trim
        End If

        ' r is Nothing when the table is empty or the query fails, and each Text call below then
        ' returns an empty string.
        Dim r As DataRow = FirstRow("Select Top 1 * From SysCompanyProfile")

        sCompanyAddress1 = Text(r, "Address1")
        sCompanyAddress2 = Text(r, "Address2")
        sCompanyAddress3 = Text(r, "Address3")
        sCompanyAddress4 = Text(r, "Address4")
        sCompanyEmail = Text(r, "EmailAddress")
        sCompanyFaxNo = Text(r, "FaxNo")
        sCompanyName = Text(r, "CompanyName")
        sCompanyRocNo = Text(r, "ROCNo")
        sCompanyTelNo = Text(r, "TelNo")
        sCompanyWebsite = Text(r, "WebSite")
    End Sub

    Public Sub DefaultValue()
        ' The cashier is copied when DefaultValue runs; a later change to frmLogin.sCashier is not
        ' seen here until DefaultValue runs again.
        sCashier = frmLogin.sCashier

        ' A new SysSetting column needs both a field above and a line here to be loaded. A column
        ' the table lacks quietly gives the default.
        Dim r As DataRow = FirstRow("Select Top 1 * From SysSetting")
        bIsUseInCardPackage = Flag(r, "IsUseInCardPackage")
        sMsgForLessMinPrice = Text(r, "sMsgMemDiscExMinPrice")
        bPrescriptionIsAbleCloseAfterPrint = Flag(r, "PrescriptionIsAbleCloseAfterPrint")
        sUseMinPrice = Text(r, "sUseMinPriceForMemDisc")
        dGSTValue = Amount(r, "dGSTPercent")
        fHomeDeliveryAutoRefreshIn = Amount(r, "HomeDeliveryAutoRefreshIn")
        fSolvaDexAutoRefreshIn = Amount(r, "SolvaDexAutoRefreshIn")
        fTax1 = Amount(r, "Tax1")
        fWeighingDigitPositionFrom = Amount(r, "WeighingDigitPositionFrom")
        fWeighingDigitPositionTo = Amount(r, "WeighingDigitPositionTo")
        iHoldPrint = Number(r, "HoldPrint")
        iKioskRefreshTime = Number(r, "KioskRefreshTime")
        iMemberTime = Number(r, "MemberTime")
        iMemPurQtyPerday = Number(r, "MemPurQtyPerDay")
        iMenuFontSize = Number(r, "MenuFontSize")
        iRefreshRetrive = Number(r, "iRefreshRetrieve")
        IsEnableCreditSales = Text(r, "IsEnableCreditSales")
        IsMaskCardNum = Text(r, "IsMaskCardNum")
        iSMTrxType = Number(r, "sSMTrxType")
        IsNotAllowDecimalQty = Text(r, "IsNotAllowDecimalQty")
        IsPOSServer = Flag(r, "IsPOSServer")
        IsRoundCent = Flag(r, "IsRoundCent")
        IsTax1CompoundTax = Flag(r, "IsTax1CompoundTax")
        iTypeCheckUserCredit = Number(r, "iTypeCheckUserCredit")
        iUserTime = Number(r, "UserTime")
        iUserToSm = Number(r, "UserToSm")
        iWeightAmtDec = Number(r, "WeightAmtDec")
        iWeightBarcodeFrom = Number(r, "WeightBarcodeFrom")
        iWeightBarcodeTo = Number(r, "WeightBarcodeTo")
        iWeightM2AmtDecimal = Number(r, "WeightM2AmtDecimal")
        iWeightM2AmtFrom = Number(r, "WeightM2AmtFrom")
        iWeightM2AmtTo = Number(r, "WeightM2AmtTo")
        iWeightM2BarcodeFrom = Number(r, "WeightM2BarcodeFrom")
        iWeightM2BarcodeTo = Number(r, "WeightM2BarcodeTo")
        iWeightM2PrefixFrom = Number(r, "WeightM2PrefixFrom")
        iWeightM2PrefixTo = Number(r, "WeightM2PrefixTo")
        iWeightM2QtyDecimal = Number(r, "WeightM2QtyDecimal")
        iWeightM2QtyFrom = Number(r, "WeightM2QtyFrom")
        iWeightM2QtyTo = Number(r, "WeightM2QtyTo")
        iWeightPrefixFrom = Number(r, "WeightPrefixFrom")
        iWeightPrefixTo = Number(r, "WeightPrefixTo")
        iWeightQtyAmtFrom = Number(r, "WeightQtyAmtFrom")
        iWeightQtyAmtTo = Number(r, "WeightQtyAmtTo")
        iWeightQtyDec = Number(r, "WeightQtyDec")
        MifareSiteCode = Text(r, "MifareSiteCode")
        sAddUserToSm = Text(r, "AddUserToSM")
        sAlertMemDateIsDue = Text(r, "sAlertMemDateIsDue")
        sAlertPrice = Text(r, "AlertPrice")
        sAuditTrack = Text(r, "IsAllowAuditTrack")
        sBackEndIntegrationType = Text(r, "BackendIntegrationType")
        sBillDiscExclItemDisc = Text(r, "BillDiscExclItemDisc")
        sBlockMemDateIsDue = Text(r, "sBlockMemDateIsDue")
        sBusinessCutOffDate = DateOf(r, "BusinessCutOffDate")
        sBusinessCutOffTime = TimeOf(r, "BusinessCutOffTime")
        sCardNameChar = Text(r, "cardNameChar")
        sCardNumChar = Text(r, "cardNumChar")
        sCheckUserCredit = Text(r, "sCheckUserCredit")
        sCreditCardEnd = Text(r, "sCreditCardEnd")
        sCreditCardStart = Text(r, "sCreditCardStart")
        sDefaultCounter = Text(r, "DownCounter")
        sDepositType = Text(r, "DepositType")
        sDisAllowStkZero = Text(r, "StockDisAllowZero")
        sDownDBName = Text(r, "DownDbName")
        sDownHost = Text(r, "DownHost")
        sDownPassword = Text(r, "DownPassword")
        sDownPort = Text(r, "Downport")
        sDownUserName = Text(r, "DownUserName")
        sDrawerCashCount = Text(r, "DrawerCashCount")
        sDrawerCashInOut = Text(r, "DrawerCashInOut")
        sDrawerCreditCard = Text(r, "DrawerCreditCard")
        sFieldSeparator = Text(r, "sFieldSeparator")
        sGSTON = Text(r, "sOnGST")
        sHomeDeliveryAutoRefreshTimeFormat = Text(r, "HomeDeliveryAutoRefreshTimeFormat")
        sHomeDeliveryIsAutoRefresh = Text(r, "HomeDeliveryIsAutoRefresh")
        sIncardRequestTime = Text(r, "IncardRequestTime")
        sIsAllowOutOfStockOrder = Text(r, "IsAllowOutOfStockOrder")
        sIsAllowRefundBill = Text(r, "IsAllowRefundBill")
        sIsAllowTradeIn = Text(r, "IsAllowTradeIn")
        sIsAllowZeroPayment = Text(r, "IsAllowZeroPayment")
        sIsCheckClockOut = Text(r, "sCheckClockOut")
        sIsCheckHoldSale = Text(r, "sCheckHoldSale")
        sIsEnableINCardAPILog = Text(r, "IsEnableINCardAPILog")
        sIsEnableLoadAllStockPrompt = Text(r, "IsEnableLoadAllStockPrompt")
        sIsEnableQuantityAlertLevelOnSellForPOS = Text(r, "IsEnableQuantityAlertLevelOnSellForPOS")
        sIsEnableSolvaDexDeliveryApp = Text(r, "IsEnableSolvaDexDeliveryApp")
        sIsEnforcePasswordComplexityForPOSUser = Text(r, "IsEnforcePasswordComplexityForPOSUser")
        sIsForceDiscountReason = Text(r, "IsForceDiscountReason")
        sIsPayPrintMulti = Text(r, "IsPayPrintMulti")
        sIsRetail = Text(r, "IsRetail")
        sIsRoundCent = Text(r, "IsRoundCent")
        sIsSalesPerson = Text(r, "IsSalesPerson")
        sIsSubmitNonMemSales = Text(r, "IsSubmitNonMemSales")
        sIsUseOfflineStockBalance = Text(r, "IsUseOfflineStockBalance")
        sIsWeighing = Text(r, "IsWeighing")
        sIsWeighingMethod2 = Text(r, "IsWeighingMethod2")
        sItemIncludeTax = Text(r, "ItemIncludeTax")
        sKeepIncompleteSales = Text(r, "IsKeepIncompleteSales")
        sKioskDisStkNotes = Text(r, "IsKioskDisplayNotes")
        sKioskExit = Text(r, "KioskPassExit")
        sKioskMain = Text(r, "KioskPassMain")
        sLogoPicPath = Text(r, "LogoPicPath")
        sManualReadFr = Text(r, "sManualReadFr")
        sManualReadTo = Text(r, "sManualReadTo")
        sMemConPurTrx = Text(r, "IsAllowMemConTrx")
        sMemPurQtyPerday = Text(r, "IsMemPurQtyPerDay")
        sMFieldSeparator = Text(r, "sMFieldSeparator")
        sMifareDepositBarcode = Text(r, "MifareDepositBarcode")
        sMifareRefundBarcode = Text(r, "MifareRefundBarcode")
        sMManualReadFr = Text(r, "sMManualReadFr")
        sMManualReadTo = Text(r, "sMManualReadTo")
        sMTrackColumn = Text(r, "sMTrackColumn")
        sMTrackEnd = Text(r, "sMTrackEnd")
        sMTrackNum = Text(r, "sMTrackNum")
        sMTrackStart = Text(r, "sMTrackStart")
        sMyClientSocketID = Text(r, "AcClientSocketID")
        sNewInstall = Text(r, "IsNewInstall")
        sO2OEcomAPIKey = Text(r, "O2OEcomAPIKey")
        sO2OEcomAPIURL = Text(r, "O2OEcomAPIURL")
        sPrintByQty = Text(r, "PrintByQty")
        sQtyHoldControl = Text(r, "QtyHoldControl")
        sQuantityAlertLevelOnSellMethodForPOS = Text(r, "QuantityAlertLevelOnSellMethodForPOS")
        sSendKitchenAfterPay = Text(r, "KitchenSendItemAfterPay")
        sSMItemPrompt = Text(r, "sSMItemPrompt")
        sSolvaDexApiURL = Text(r, "SolvaDexApiURL")
        sSolvaDexAutoRefreshTimeFormat = Text(r, "SolvaDexAutoRefreshTimeFormat")
        sSolvaDexHostName = Text(r, "SolvaDexHostName")
        sSolvaDexIdentity = Text(r, "SolvaDexIdentity")
        sSolvaDexIsAutoRefresh = Text(r, "SolvaDexIsAutoRefresh")
        sSolvaDexLicenseID = Text(r, "SolvaDexLicenseID")
        sSolvaDexPassword = Text(r, "SolvaDexPassword")
        sSolvaDexShippingStockID = Text(r, "AcStockIDShipping")
        sSolvaDexShippingUOM = Text(r, "AcStockUOMIDShipping")
        sSolvaDexTerminal = Text(r, "SolvaDexTerminal")
        sSolvaDexUserID = Text(r, "SolvaDexUserID")
        sSolvaDexVendor = Text(r, "SolvaDexVendor")
        sSwipeOnly = Text(r, "sOnlyAllowSwipe")
        ' This is the only read with a non-empty fallback, which matches the field's initial
        ' value.
        sSysTheme = Text(r, "SystemTheme", "Default")
        sTax1TakeAway = Text(r, "Tax1TakeAway")
        sTnPEvaVersion = Text(r, "iTnPVersion")
        sTrackColumn = Text(r, "sTrackColumn")
        sTrackEnd = Text(r, "sTrackEnd")
        sTrackNum = Text(r, "sTrackNum")
        sTrackStart = Text(r, "sTrackStart")
        sUpCounter = Text(r, "UpCounter")
        sUseDefaultDiscount = Text(r, "sUseDefaultDiscount")
        sWeighingComPortName = Text(r, "WeighingComPortName")
        sWeighingIsLinked = Text(r, "WeighingIsLinked")
        sWeightM2PrefixQtyWithDecimal = Text(r, "WeightM2PrefixQtyWithDecimal")
        sWeightM2PrefixQtyWithoutDecimal = Text(r, "WeightM2PrefixQtyWithoutDecimal")
        sWeightPrefixAmt = Text(r, "WeightPrefixAmt")
        sWeightPrefixQty = Text(r, "WeightPrefixQty")
        ' The comparison ignores case, so "GalsaRo" and "galsaro" both set it. It sits after the
        ' read so it reflects the value just loaded.
        IsGalsaRoAsBackend = (sBackEndIntegrationType.ToUpper = "GALSARO")

        ' The terminal name is passed as a parameter, so any characters in Terminal.ini become
        ' part of the value, not the SQL. With no matching row r is Nothing.
        r = FirstRow("Select * From SysTerminalSetting Where Terminal = @Terminal", New SqlClient.SqlParameter("@Terminal", sTerminal))
        bIsPineLabsTerminalProductionMode = Flag(r, "IsPineLabsTerminalProductionMode")
        dCounterCloseTime = DateOf(r, "CounterCloseTime")
        dCounterOpenTime = DateOf(r, "CounterOpenTime")
        fCounterOpenAmount = Amount(r, "CounterOpenAmount")
        fGHLBankCharges = Amount(r, "GHLBankCharges")
        fGHLTransactionResponseTimeOut = Amount(r, "GHLTransactionResponseTimeOut")
        fOpeningAmt = Amount(r, "OpeningAmt")
        iDailyDetailOrderBy = Number(r, "iDailyDetailOrderBy")
        iDailyDetailThenBy = Number(r, "iDailyDetailThenBy")
        iDisplayLine1 = Number(r, "DisplayLine1")
        iDisplayLine2 = Number(r, "DisplayLine2")
        iDisplayPosition = Number(r, "DisplayPosition")
        iPineLabsTerminalCountDownTimer = Number(r, "PineLabsTerminalCountDownTimer")
        iReceiptPrinting = Number(r, "ReceiptPrinting")
        iScanPaperFeed = Number(r, "ScanPaperFeed")
        iStartupScreen = Number(r, "StartupScreen")
        sAutoLockUser = Text(r, "AutoLockUser")
        sCounterCloseby = Text(r, "CounterCloseBy")
        sCounterOpenby = Text(r, "CounterOpenBy")
        sCounterPrefix = Text(r, "CounterPrefix")
        sCounterStatus = Text(r, "sCounterStatus")
        sCreditCardPrintDuplicate = Text(r, "CreditCardPrintDuplicate")
        sCurrentShiftNo = Text(r, "CurrentShiftNo")
        sDisplay1 = Text(r, "Display1")
        sDisplay2 = Text(r, "Display2")
        sDisplayBaudRate = Text(r, "sDisplayBaudRate")
        sDisplayClose1 = Text(r, "DisplayClose1")
        sDisplayClose2 = Text(r, "DisplayClose2")
        sDisplayDataBit = Text(r, "sDisplayDataBit")
        sDisplayParity = Text(r, "sDisplayParity")
        sDisplayPort = Text(r, "DisplayPort")
        sDisplayStopBit = Text(r, "sDisplayStopBit")
        sDrawerCommand = Text(r, "DrawerCommand")
        sDrawerPort = Text(r, "DrawerPort")
        sEISIsLink = Text(r, "EISIsLink")
        sGHLComPortBaudRate = Text(r, "GHLComPortBaudRate")
        sGHLComPortDataBits = Text(r, "GHLComPortDataBits")
        sGHLComPortName = Text(r, "GHLComPortName")
        sGHLComPortParity = Text(r, "GHLComPortParity")
        sGHLComPortStopBits = Text(r, "GHLComPortStopBits")
        sGHLLinkToBank = Text(r, "GHLLinkToBank")
        sIsDescription1 = Text(r, "isDescription1")
        sIsEnableFingerPrint = Text(r, "IsEnableFingerPrintDevice")
        sIsForceCashCount = Text(r, "IsForceCashCount")
        sIsLInkDisplay = Text(r, "IsLinkDisplay")
        sIsLinkDrawer = Text(r, "IsLinkDrawer")
        sIsLinkScreenDisplay = Text(r, "IsLinkScreenDisplay")
        sIsOpenDrawerAfterClose = Text(r, "sIsOpenDrawerAfterClose")
        sIsOpenDrawerAfterOpen = Text(r, "sIsOpenDrawerAfterOpen")
        sIsPayClose = Text(r, "IsPayClose")
        sIsPrintCashCount = Text(r, "sIsPrintCashCount")
        sIsPrintCloseCounterSlip = Text(r, "IsCloseCounterPrint")
        sIsPrintDailyCollection = Text(r, "sIsPrintDailycollection")
        sIsPrintDailyDetail = Text(r, "sIsPrintDailyDetail")
        sIsPrintDailySummary = Text(r, "sIsPrintDailySummary")
        sIsPrintDepositCollection = Text(r, "sIsPrintDepositCollection")
        sIsPrintEOD = Text(r, "sIsPrintEOD")
        sIsPrintEwalletSlip = Text(r, "IsPrinteWalletSlip")
        sIsPrintPointRedemption = Text(r, "sIsPrintPointRedemption")
        sIsPrintRefund = Text(r, "sIsPrintRefund")
        sIsPrintReportInDotMatrix = Text(r, "IsPrintReportInDotMatrix")
        sIsScanPrintCut = Text(r, "IsScanPrintCut")
        sIsUseCashDrawerCommand = Text(r, "IsUseCashDrawerCommand")
        sIsUseNewScreenDisplay = Text(r, "IsUseScreenDisplay2")
        sIsUseOpenCounter = Text(r, "sIsUseOpenCounter")
        sManualDisPlaySetting = Text(r, "sDisplayManualSetting")
        sMenu = Text(r, "Menu")
        sMifareComportName = Text(r, "MifareComPortName")
        sReceiptPromptMultiRep = Text(r, "sPromptMultiReceiptRep")
        sRevenueTerminalComPort = Text(r, "RevenueTerminalComPort")
        sRMSTouchNGOPortName = Text(r, "RMSTouchNGOPortName")
        sShiftStatus = Text(r, "sShiftStatus")
        sShutDownWin = Text(r, "ShutDownWin")
        sTerminalCashLimitAlert = Text(r, "TerminalCashLimitAlert")
        sTimeAttendLoginType = Text(r, "TimeAttendLoginPwdType")
        sTimeAttendType = Text(r, "IsAdvTimeAttendType")
        sTouchNGOAccessID = Text(r, "TouchNGOAccessCode")
        sTouchNGOPortName = Text(r, "TouchNGOPortName")
        sTouchNGOTerminalID = Text(r, "TouchNGOTerminalID")
        sWeighingModel = Text(r, "WeighingMachineModel")

        ' r is reused for each table. Each block reads only from the row fetched just before it.
        r = FirstRow("Select Top 1 * From AcDefAcc")
        cDefPointMethod = Text(r, "DefPointMethod")
        fPointAmount = Amount(r, "PointAmount")
        fPoints = Amount(r, "Points")
        sAllowPoint = Text(r, "AllowPoint")
        sCard1Account = Text(r, "Card1Account")
        sCard1Desc = Text(r, "Card1")
        sCard2Account = Text(r, "Card2Account")
        sCard2Desc = Text(r, "Card2")
        sCard3Account = Text(r, "Card3Account")
        sCard3Desc = Text(r, "Card3")
        sCard4Account = Text(r, "Card4Account")
        sCard4Desc = Text(r, "Card4")
        sCard5Account = Text(r, "Card5Account")
        sCard5Desc = Text(r, "Card5")
        sDefaultCardId = Text(r, "DefaultCardId")
        sOtherAccount = Text(r, "OtherAccount")
        sOtherDesc = Text(r, "Other")
        sPointExcludeDiscount = Text(r, "PointExcludeDiscount")

        ' This terminal's own entry in the POS server list, then the POS server of this location.
        r = FirstRow("Select * From AcClientSocketPOSServer Where AcLocationID = @Location And TerminalID = @Terminal",
                     New SqlClient.SqlParameter("@Location", sUpCounter), New SqlClient.SqlParameter("@Terminal", sTerminal))
        ' If this terminal has no row for the location, all five POSServer_ fields become empty.
        POSServer_ClientSocketID = Text(r, "ClientSocketID")
        POSServer_POSDatabaseInstance = Text(r, "POSDatabaseInstance")
        POSServer_POSDatabaseName = Text(r, "POSDatabaseName")
        POSServer_POSDatabaseUserName = Text(r, "POSDatabaseUsername")
        POSServer_POSDatabasePassword = Text(r, "POSDatabasePassword")
        ' Top 1 picks a single row even when several rows for the location are flagged 'Y'.
        r = FirstRow("Select Top 1 * From AcClientSocketPOSServer Where AcLocationID = @Location And IsPOSServer = 'Y'", New SqlClient.SqlParameter("@Location", sUpCounter))
        IsPOSServerFound = r IsNot Nothing
        ' When no POS server row exists the string is empty, so callers can test for "" as well as
        ' IsPOSServerFound.
        POSServerConnectionString = If(IsPOSServerFound, String.Format("Data Source={0};Initial Catalog={1};Persist Security Info=True;User ID={2};Password={3};",
            Text(r, "POSDatabaseInstance"), Text(r, "POSDatabaseName"), Text(r, "POSDatabaseUsername"), Text(r, "POSDatabasePassword")), "")

        ' The whole card type table is loaded at once. On a query error it is replaced by an empty
        ' table.
        dtGHLCardType = Query("Select * From AcGHLCardType")
        Dim dtVersion As DataTable = Query("Select Cast(SERVERPROPERTY('ProductVersion') As nvarchar(128)) As ProductVersion")
        If dtVersion.Rows.Count > 0 Then
            ' Only the first two dot-separated parts are kept: "15.0.2000.5" becomes "15.0", which
            ' Val turns into 15.
            Dim sPart() As String = dtVersion.Rows(0)(0).ToString.Split("."c)
            ' A version text without a dot leaves SqlServerProductVersion unchanged.
            If sPart.Length > 1 Then SqlServerProductVersion = Val(sPart(0) & "." & sPart(1))
        End If
    End Sub

    ''' <summary>
    ''' Runs one query with the given parameters and returns its rows. Any exception (connection,
    ''' SQL or missing table) is caught and gives an empty table, so callers never get Nothing and
    ''' see a failure as no rows.
    ''' </summary>
    Private Function Query(ByVal sql As String, ByVal ParamArray params() As SqlClient.SqlParameter) As DataTable
        Dim dt As New DataTable
        Try
            ' The adapter opens and closes its own connection from frmLogin.ConnectionString on
            ' each call, and Using disposes it afterwards.
            Using da As New SqlClient.SqlDataAdapter(sql, frmLogin.ConnectionString)
                ' With no parameters the ParamArray is an empty array, so AddRange adds nothing.
                da.SelectCommand.Parameters.AddRange(params)
                da.Fill(dt)
            End Using
        Catch ex As Exception
        End Try
        Return dt
    End Function

    ''' <summary>
    ''' Returns Nothing when the query gave no rows or failed. Every reader below accepts a Nothing
    ''' row.
    ''' </summary>
    Private Function FirstRow(ByVal sql As String, ByVal ParamArray params() As SqlClient.SqlParameter) As DataRow
        Dim dt As DataTable = Query(sql, params)
        Return If(dt.Rows.Count > 0, dt.Rows(0), Nothing)
    End Function

    ''' <summary>
    ''' Every reader passes through here. A Nothing row, a column the table lacks or a DBNull all
    ''' give Nothing, so a missing setting becomes a default instead of an exception.
    ''' </summary>
    Private Function Value(ByVal r As DataRow, ByVal sColumn As String) As Object
        If r Is Nothing OrElse Not r.Table.Columns.Contains(sColumn) OrElse IsDBNull(r(sColumn)) Then Return Nothing
        Return r(sColumn)
    End Function

    ''' <summary>
    ''' Trims whatever ToString gives, so a padded char value "Y  " becomes "Y". Only a missing
    ''' value takes sDefault; a stored empty or all-space value gives "".
    ''' </summary>
    Private Function Text(ByVal r As DataRow, ByVal sColumn As String, Optional ByVal sDefault As String = "") As String
        Dim o As Object = Value(r, sColumn)
        Return If(o Is Nothing, sDefault, o.ToString.Trim)
    End Function

    ''' <summary>
    ''' Val reads the leading number and ignores the rest, then CInt rounds to even. "10s" gives 10,
    ''' "3.5" gives 4, "2.5" gives 2 and "" gives 0.
    ''' </summary>
    Private Function Number(ByVal r As DataRow, ByVal sColumn As String) As Integer
        Return CInt(Val(Text(r, sColumn)))
    End Function

    ''' <summary>
    ''' Val always treats "." as the decimal point, whatever the culture, and stops at the first
    ''' other character. "12.50" gives 12.5, "1,000" gives 1 and "" gives 0.
    ''' </summary>
    Private Function Amount(ByVal r As DataRow, ByVal sColumn As String) As Decimal
        Return CDec(Val(Text(r, sColumn)))
    End Function

    ''' <summary>
    ''' " y " and "Y" give True. "Yes", "1", "True" and an empty value give False.
    ''' </summary>
    Private Function Flag(ByVal r As DataRow, ByVal sColumn As String) As Boolean
        Return Text(r, sColumn).ToUpper = "Y"
    End Function

    Private Function DateOf(ByVal r As DataRow, ByVal sColumn As String) As Date
        Dim o As Object = Value(r, sColumn)
        ' A datetime column already arrives as Date and is returned as is; parsing below is only
        ' for text columns.
        If TypeOf o Is Date Then Return CDate(o)
        Dim d As Date
        ' Parsing follows the current culture. A failed parse or a missing value leaves d at
        ' Date.MinValue, because TryParse sets it on failure.
        Date.TryParse(Text(r, sColumn), d)
        Return d
    End Function

    Private Function TimeOf(ByVal r As DataRow, ByVal sColumn As String) As TimeSpan
        Dim o As Object = Value(r, sColumn)
        ' A datetime column gives only its time of day, so the date part is dropped.
        If TypeOf o Is Date Then Return CDate(o).TimeOfDay
        Dim t As TimeSpan
        ' Text such as "06:00" gives six hours, but a bare "6" parses as six days. A failed parse
        ' or a missing value gives TimeSpan.Zero.
        TimeSpan.TryParse(Text(r, sColumn), t)
        Return t
    End Function

End Module
