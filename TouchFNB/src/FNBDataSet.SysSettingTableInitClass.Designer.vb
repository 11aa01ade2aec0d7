Partial Public Class FNBDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SysSettingDataTable
        Inherits Global.System.Data.TypedTableBase(Of SysSettingRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Private Sub InitClass()
            Me.columnDownCounter = New Global.System.Data.DataColumn("DownCounter", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDownCounter)
            Me.columnDownHost = New Global.System.Data.DataColumn("DownHost", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDownHost)
            Me.columnDownport = New Global.System.Data.DataColumn("Downport", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDownport)
            Me.columnDownDbName = New Global.System.Data.DataColumn("DownDbName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDownDbName)
            Me.columnDownUserName = New Global.System.Data.DataColumn("DownUserName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDownUserName)
            Me.columnDownPassword = New Global.System.Data.DataColumn("DownPassword", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDownPassword)
            Me.columnUpCounter = New Global.System.Data.DataColumn("UpCounter", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUpCounter)
            Me.columnUpHost = New Global.System.Data.DataColumn("UpHost", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUpHost)
            Me.columnUpPort = New Global.System.Data.DataColumn("UpPort", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUpPort)
            Me.columnUpDbName = New Global.System.Data.DataColumn("UpDbName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUpDbName)
            Me.columnUpUserName = New Global.System.Data.DataColumn("UpUserName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUpUserName)
            Me.columnUpPassword = New Global.System.Data.DataColumn("UpPassword", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUpPassword)
            Me.columnKioskPassExit = New Global.System.Data.DataColumn("KioskPassExit", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKioskPassExit)
            Me.columnKioskPassMain = New Global.System.Data.DataColumn("KioskPassMain", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKioskPassMain)
            Me.columnIsPayPrintMulti = New Global.System.Data.DataColumn("IsPayPrintMulti", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsPayPrintMulti)
            Me.columnIsTable = New Global.System.Data.DataColumn("IsTable", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsTable)
            Me.columnIsRoundCent = New Global.System.Data.DataColumn("IsRoundCent", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsRoundCent)
            Me.columnIsWeighing = New Global.System.Data.DataColumn("IsWeighing", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsWeighing)
            Me.columnWeightPrefixAmt = New Global.System.Data.DataColumn("WeightPrefixAmt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWeightPrefixAmt)
            Me.columnWeightPrefixQty = New Global.System.Data.DataColumn("WeightPrefixQty", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWeightPrefixQty)
            Me.columnWeightAmtDec = New Global.System.Data.DataColumn("WeightAmtDec", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWeightAmtDec)
            Me.columnWeightPrefixFrom = New Global.System.Data.DataColumn("WeightPrefixFrom", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWeightPrefixFrom)
            Me.columnWeightPrefixTo = New Global.System.Data.DataColumn("WeightPrefixTo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWeightPrefixTo)
            Me.columnWeightBarcodeFrom = New Global.System.Data.DataColumn("WeightBarcodeFrom", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWeightBarcodeFrom)
            Me.columnWeightBarcodeTo = New Global.System.Data.DataColumn("WeightBarcodeTo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWeightBarcodeTo)
            Me.columnWeightQtyAmtTo = New Global.System.Data.DataColumn("WeightQtyAmtTo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWeightQtyAmtTo)
            Me.columnWeightQtyAmtFrom = New Global.System.Data.DataColumn("WeightQtyAmtFrom", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWeightQtyAmtFrom)
            Me.columnWeightQtyDec = New Global.System.Data.DataColumn("WeightQtyDec", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWeightQtyDec)
            Me.columnPwpIsAllowDiff = New Global.System.Data.DataColumn("PwpIsAllowDiff", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPwpIsAllowDiff)
            Me.columnPwpDiffQty = New Global.System.Data.DataColumn("PwpDiffQty", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPwpDiffQty)
            Me.columnPwpIsAllowSame = New Global.System.Data.DataColumn("PwpIsAllowSame", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPwpIsAllowSame)
            Me.columnTax1 = New Global.System.Data.DataColumn("Tax1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTax1)
            Me.columnHoldPrintMulti = New Global.System.Data.DataColumn("HoldPrintMulti", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHoldPrintMulti)
            Me.columnHoldPrint = New Global.System.Data.DataColumn("HoldPrint", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHoldPrint)
            Me.columnTax = New Global.System.Data.DataColumn("Tax", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTax)
            Me.columnTaxType = New Global.System.Data.DataColumn("TaxType", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaxType)
            Me.columnIsPromptHold = New Global.System.Data.DataColumn("IsPromptHold", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsPromptHold)
            Me.columnTax1TakeAway = New Global.System.Data.DataColumn("Tax1TakeAway", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTax1TakeAway)
            Me.columnUserTime = New Global.System.Data.DataColumn("UserTime", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUserTime)
            Me.columnMemberTime = New Global.System.Data.DataColumn("MemberTime", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMemberTime)
            Me.columnTranTable = New Global.System.Data.DataColumn("TranTable", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTranTable)
            Me.columnItemIncludeTax = New Global.System.Data.DataColumn("ItemIncludeTax", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemIncludeTax)
            Me.columnDrawerCreditCard = New Global.System.Data.DataColumn("DrawerCreditCard", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDrawerCreditCard)
            Me.columnDrawerCashInOut = New Global.System.Data.DataColumn("DrawerCashInOut", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDrawerCashInOut)
            Me.columnDrawerCashCount = New Global.System.Data.DataColumn("DrawerCashCount", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDrawerCashCount)
            Me.columnDelHoldControl = New Global.System.Data.DataColumn("DelHoldControl", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDelHoldControl)
            Me.columnAlertPrice = New Global.System.Data.DataColumn("AlertPrice", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlertPrice)
            Me.columnKitchenWaitTime = New Global.System.Data.DataColumn("KitchenWaitTime", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKitchenWaitTime)
            Me.columnKitchenProgressTime = New Global.System.Data.DataColumn("KitchenProgressTime", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKitchenProgressTime)
            Me.columnKitchenWaitLstPrint = New Global.System.Data.DataColumn("KitchenWaitLstPrint", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKitchenWaitLstPrint)
            Me.columnKitchenPrgLstPrint = New Global.System.Data.DataColumn("KitchenPrgLstPrint", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKitchenPrgLstPrint)
            Me.columnKitchenWaitLstOrder = New Global.System.Data.DataColumn("KitchenWaitLstOrder", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKitchenWaitLstOrder)
            Me.columnValidateTable = New Global.System.Data.DataColumn("ValidateTable", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValidateTable)
            Me.columnUserToSm = New Global.System.Data.DataColumn("UserToSm", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUserToSm)
            Me.columnQtyHoldControl = New Global.System.Data.DataColumn("QtyHoldControl", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQtyHoldControl)
            Me.columnDisplayLogo = New Global.System.Data.DataColumn("DisplayLogo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDisplayLogo)
            Me.columnScrollText = New Global.System.Data.DataColumn("ScrollText", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnScrollText)
            Me.columnChgLastQtyControl = New Global.System.Data.DataColumn("ChgLastQtyControl", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChgLastQtyControl)
            Me.columnAddUserToSM = New Global.System.Data.DataColumn("AddUserToSM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAddUserToSM)
            Me.columnIsCrCardDualReceipt = New Global.System.Data.DataColumn("IsCrCardDualReceipt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsCrCardDualReceipt)
            Me.columnIsCtrlReserveTblBef = New Global.System.Data.DataColumn("IsCtrlReserveTblBef", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsCtrlReserveTblBef)
            Me.columnIsCtrlReserveTblAft = New Global.System.Data.DataColumn("IsCtrlReserveTblAft", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsCtrlReserveTblAft)
            Me.columnTimeReserveBef = New Global.System.Data.DataColumn("TimeReserveBef", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTimeReserveBef)
            Me.columnTimeReserveAft = New Global.System.Data.DataColumn("TimeReserveAft", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTimeReserveAft)
            Me.columnKitchenSendItemAfterPay = New Global.System.Data.DataColumn("KitchenSendItemAfterPay", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKitchenSendItemAfterPay)
            Me.columnMemPurQtyPerDay = New Global.System.Data.DataColumn("MemPurQtyPerDay", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMemPurQtyPerDay)
            Me.columnIsMemPurQtyPerDay = New Global.System.Data.DataColumn("IsMemPurQtyPerDay", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsMemPurQtyPerDay)
            Me.columnIsAllowMemConTrx = New Global.System.Data.DataColumn("IsAllowMemConTrx", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsAllowMemConTrx)
            Me.columnIsAllowAuditTrack = New Global.System.Data.DataColumn("IsAllowAuditTrack", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsAllowAuditTrack)
            Me.columnStockDisAllowZero = New Global.System.Data.DataColumn("StockDisAllowZero", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockDisAllowZero)
            Me.columniMemDiscNStkPromoType = New Global.System.Data.DataColumn("iMemDiscNStkPromoType", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columniMemDiscNStkPromoType)
            Me.columniMemDiscNPWPType = New Global.System.Data.DataColumn("iMemDiscNPWPType", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columniMemDiscNPWPType)
            Me.columnsMemDiscNQtyDiscType = New Global.System.Data.DataColumn("sMemDiscNQtyDiscType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsMemDiscNQtyDiscType)
            Me.columnsMemDiscNMixNMatchType = New Global.System.Data.DataColumn("sMemDiscNMixNMatchType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsMemDiscNMixNMatchType)
            Me.columnsMemDiscNBuy1Free1Type = New Global.System.Data.DataColumn("sMemDiscNBuy1Free1Type", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsMemDiscNBuy1Free1Type)
            Me.columniTnPVersion = New Global.System.Data.DataColumn("iTnPVersion", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columniTnPVersion)
            Me.columnIsNewInstall = New Global.System.Data.DataColumn("IsNewInstall", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsNewInstall)
            Me.columnIsKioskDisplayNotes = New Global.System.Data.DataColumn("IsKioskDisplayNotes", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsKioskDisplayNotes)
            Me.columnKioskRefreshTime = New Global.System.Data.DataColumn("KioskRefreshTime", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKioskRefreshTime)
            Me.columnIsVisibleButton = New Global.System.Data.DataColumn("IsVisibleButton", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsVisibleButton)
            Me.columniRefreshRetrieve = New Global.System.Data.DataColumn("iRefreshRetrieve", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columniRefreshRetrieve)
            Me.columnsMsgMemDiscExMinPrice = New Global.System.Data.DataColumn("sMsgMemDiscExMinPrice", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsMsgMemDiscExMinPrice)
            Me.columnsUseMinPriceForMemDisc = New Global.System.Data.DataColumn("sUseMinPriceForMemDisc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsUseMinPriceForMemDisc)
            Me.columnsCheckUserCredit = New Global.System.Data.DataColumn("sCheckUserCredit", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsCheckUserCredit)
            Me.columniTypeCheckUserCredit = New Global.System.Data.DataColumn("iTypeCheckUserCredit", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columniTypeCheckUserCredit)
            Me.columnsCheckUserCreditOnHold = New Global.System.Data.DataColumn("sCheckUserCreditOnHold", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsCheckUserCreditOnHold)
            Me.columnDepositType = New Global.System.Data.DataColumn("DepositType", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDepositType)
            Me.columnsSMItemPrompt = New Global.System.Data.DataColumn("sSMItemPrompt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsSMItemPrompt)
            Me.columnsSMTrxType = New Global.System.Data.DataColumn("sSMTrxType", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsSMTrxType)
            Me.columnsEnableMultiVoucher = New Global.System.Data.DataColumn("sEnableMultiVoucher", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsEnableMultiVoucher)
            Me.columnsAlertMemDateIsDue = New Global.System.Data.DataColumn("sAlertMemDateIsDue", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsAlertMemDateIsDue)
            Me.columnIsPax = New Global.System.Data.DataColumn("IsPax", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsPax)
            Me.columnIsSalesPerson = New Global.System.Data.DataColumn("IsSalesPerson", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsSalesPerson)
            Me.columnIsGoSalesAfterSelectTable = New Global.System.Data.DataColumn("IsGoSalesAfterSelectTable", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsGoSalesAfterSelectTable)
            Me.columnsOnGST = New Global.System.Data.DataColumn("sOnGST", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsOnGST)
            Me.columndGSTPercent = New Global.System.Data.DataColumn("dGSTPercent", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndGSTPercent)
            Me.columnsCheckHoldSale = New Global.System.Data.DataColumn("sCheckHoldSale", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsCheckHoldSale)
            Me.columnsCheckClockOut = New Global.System.Data.DataColumn("sCheckClockOut", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsCheckClockOut)
            Me.columnsTrackNum = New Global.System.Data.DataColumn("sTrackNum", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsTrackNum)
            Me.columnsTrackStart = New Global.System.Data.DataColumn("sTrackStart", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsTrackStart)
            Me.columnsTrackEnd = New Global.System.Data.DataColumn("sTrackEnd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsTrackEnd)
            Me.columnsTrackColumn = New Global.System.Data.DataColumn("sTrackColumn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsTrackColumn)
            Me.columnsFieldSeparator = New Global.System.Data.DataColumn("sFieldSeparator", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsFieldSeparator)
            Me.columnsOnlyAllowSwipe = New Global.System.Data.DataColumn("sOnlyAllowSwipe", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsOnlyAllowSwipe)
            Me.columnIsAllowRefundBill = New Global.System.Data.DataColumn("IsAllowRefundBill", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsAllowRefundBill)
            Me.columnIsAllowZeroPayment = New Global.System.Data.DataColumn("IsAllowZeroPayment", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsAllowZeroPayment)
            Me.columnIsAllowOutOfStockOrder = New Global.System.Data.DataColumn("IsAllowOutOfStockOrder", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsAllowOutOfStockOrder)
            Me.columnIsMaskCardNum = New Global.System.Data.DataColumn("IsMaskCardNum", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsMaskCardNum)
            Me.columnsMTrackNum = New Global.System.Data.DataColumn("sMTrackNum", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsMTrackNum)
            Me.columnsMTrackStart = New Global.System.Data.DataColumn("sMTrackStart", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsMTrackStart)
            Me.columnsMTrackEnd = New Global.System.Data.DataColumn("sMTrackEnd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsMTrackEnd)
            Me.columnsMTrackColumn = New Global.System.Data.DataColumn("sMTrackColumn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsMTrackColumn)
            Me.columnsMFieldSeparator = New Global.System.Data.DataColumn("sMFieldSeparator", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsMFieldSeparator)
            Me.columnsUseDefaultDiscount = New Global.System.Data.DataColumn("sUseDefaultDiscount", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsUseDefaultDiscount)
            Me.columnIsForceDiscountReason = New Global.System.Data.DataColumn("IsForceDiscountReason", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsForceDiscountReason)
            Me.columnBusinessCutOffDate = New Global.System.Data.DataColumn("BusinessCutOffDate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBusinessCutOffDate)
            Me.columnBusinessCutOffTime = New Global.System.Data.DataColumn("BusinessCutOffTime", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBusinessCutOffTime)
            Me.columnCompulsoryCancelItemReason = New Global.System.Data.DataColumn("CompulsoryCancelItemReason", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompulsoryCancelItemReason)
            Me.columnIsDivertPrinter = New Global.System.Data.DataColumn("IsDivertPrinter", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsDivertPrinter)
            Me.columncardNumChar = New Global.System.Data.DataColumn("cardNumChar", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncardNumChar)
            Me.columncardNameChar = New Global.System.Data.DataColumn("cardNameChar", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncardNameChar)
            Me.columncardStartchar = New Global.System.Data.DataColumn("cardStartchar", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncardStartchar)
            Me.columncardEndChar = New Global.System.Data.DataColumn("cardEndChar", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncardEndChar)
            Me.columnsManualReadFr = New Global.System.Data.DataColumn("sManualReadFr", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsManualReadFr)
            Me.columnsManualReadTo = New Global.System.Data.DataColumn("sManualReadTo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsManualReadTo)
            Me.columnsMManualReadFr = New Global.System.Data.DataColumn("sMManualReadFr", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsMManualReadFr)
            Me.columnsMManualReadTo = New Global.System.Data.DataColumn("sMManualReadTo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsMManualReadTo)
            Me.columnIsEnableCCTV = New Global.System.Data.DataColumn("IsEnableCCTV", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsEnableCCTV)
            Me.columnCCTVIntegrationMethod = New Global.System.Data.DataColumn("CCTVIntegrationMethod", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCCTVIntegrationMethod)
            Me.columnCCTVMonitorFileName = New Global.System.Data.DataColumn("CCTVMonitorFileName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCCTVMonitorFileName)
            Me.columnCCTVPrinterName = New Global.System.Data.DataColumn("CCTVPrinterName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCCTVPrinterName)
            Me.columnLoginBackgroundPicPath = New Global.System.Data.DataColumn("LoginBackgroundPicPath", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLoginBackgroundPicPath)
            Me.columnInCardMechantId = New Global.System.Data.DataColumn("InCardMechantId", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInCardMechantId)
            Me.columnIsBillDisc = New Global.System.Data.DataColumn("IsBillDisc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsBillDisc)
            Me.columnInCardTransactionUrl = New Global.System.Data.DataColumn("InCardTransactionUrl", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInCardTransactionUrl)
            Me.columnIncardRegistrationUrl = New Global.System.Data.DataColumn("IncardRegistrationUrl", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIncardRegistrationUrl)
            Me.columnInCardTransactionUrlTest = New Global.System.Data.DataColumn("InCardTransactionUrlTest", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInCardTransactionUrlTest)
            Me.columnIncardRegistrationUrlTest = New Global.System.Data.DataColumn("IncardRegistrationUrlTest", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIncardRegistrationUrlTest)
            Me.columnInCardMode = New Global.System.Data.DataColumn("InCardMode", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInCardMode)
            Me.columnBillDiscExclItemDisc = New Global.System.Data.DataColumn("BillDiscExclItemDisc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBillDiscExclItemDisc)
            Me.columnIsAllowTradeIn = New Global.System.Data.DataColumn("IsAllowTradeIn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsAllowTradeIn)
            Me.columnInCardTransactionUrlOther = New Global.System.Data.DataColumn("InCardTransactionUrlOther", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInCardTransactionUrlOther)
            Me.columnIsGSTEnable = New Global.System.Data.DataColumn("IsGSTEnable", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsGSTEnable)
            Me.columnGSTEffectiveDate = New Global.System.Data.DataColumn("GSTEffectiveDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGSTEffectiveDate)
            Me.columnIsTax1CompoundTax = New Global.System.Data.DataColumn("IsTax1CompoundTax", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsTax1CompoundTax)
            Me.columnIsKeepIncompleteSales = New Global.System.Data.DataColumn("IsKeepIncompleteSales", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsKeepIncompleteSales)
            Me.columnInCardPointExcRedeem = New Global.System.Data.DataColumn("InCardPointExcRedeem", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInCardPointExcRedeem)
            Me.columnsBlockMemDateIsDue = New Global.System.Data.DataColumn("sBlockMemDateIsDue", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsBlockMemDateIsDue)
            Me.columnDefaultTaxCode = New Global.System.Data.DataColumn("DefaultTaxCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDefaultTaxCode)
            Me.columnIsUseDefaultTaxCode = New Global.System.Data.DataColumn("IsUseDefaultTaxCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsUseDefaultTaxCode)
            Me.columnIsEnableCreditSales = New Global.System.Data.DataColumn("IsEnableCreditSales", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsEnableCreditSales)
            Me.columnMifareSiteCode = New Global.System.Data.DataColumn("MifareSiteCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMifareSiteCode)
            Me.columnIsNotAllowDecimalQty = New Global.System.Data.DataColumn("IsNotAllowDecimalQty", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsNotAllowDecimalQty)
            Me.columnSolvaDexHostName = New Global.System.Data.DataColumn("SolvaDexHostName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSolvaDexHostName)
            Me.columnSolvaDexLicenseID = New Global.System.Data.DataColumn("SolvaDexLicenseID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSolvaDexLicenseID)
            Me.columnSolvaDexIdentity = New Global.System.Data.DataColumn("SolvaDexIdentity", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSolvaDexIdentity)
            Me.columnSolvaDexUserID = New Global.System.Data.DataColumn("SolvaDexUserID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSolvaDexUserID)
            Me.columnSolvaDexIsAutoRefresh = New Global.System.Data.DataColumn("SolvaDexIsAutoRefresh", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSolvaDexIsAutoRefresh)
            Me.columnSolvaDexPassword = New Global.System.Data.DataColumn("SolvaDexPassword", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSolvaDexPassword)
            Me.columnSolvaDexAutoRefreshTimeFormat = New Global.System.Data.DataColumn("SolvaDexAutoRefreshTimeFormat", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSolvaDexAutoRefreshTimeFormat)
            Me.columnSolvaDexAutoRefreshIn = New Global.System.Data.DataColumn("SolvaDexAutoRefreshIn", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSolvaDexAutoRefreshIn)
            Me.columnSolvaDexTerminal = New Global.System.Data.DataColumn("SolvaDexTerminal", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSolvaDexTerminal)
            Me.columnSolvaDexApiURL = New Global.System.Data.DataColumn("SolvaDexApiURL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSolvaDexApiURL)
            Me.columnDrawerCashInOutOnNew = New Global.System.Data.DataColumn("DrawerCashInOutOnNew", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDrawerCashInOutOnNew)
            Me.columnIsEnableSVT = New Global.System.Data.DataColumn("IsEnableSVT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsEnableSVT)
            Me.columnSVTEffectiveFromDate = New Global.System.Data.DataColumn("SVTEffectiveFromDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSVTEffectiveFromDate)
            Me.columnSVTEffectiveToDate = New Global.System.Data.DataColumn("SVTEffectiveToDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSVTEffectiveToDate)
            Me.columnIsEnableSLT = New Global.System.Data.DataColumn("IsEnableSLT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsEnableSLT)
            Me.columnSLTEffectiveFromDate = New Global.System.Data.DataColumn("SLTEffectiveFromDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSLTEffectiveFromDate)
            Me.columnSLTEffectiveToDate = New Global.System.Data.DataColumn("SLTEffectiveToDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSLTEffectiveToDate)
            Me.columnGSTEffectiveToDate = New Global.System.Data.DataColumn("GSTEffectiveToDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGSTEffectiveToDate)
            Me.columnSSTManualActivation = New Global.System.Data.DataColumn("SSTManualActivation", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSSTManualActivation)
            Me.columnIsUseOfflineStockBalance = New Global.System.Data.DataColumn("IsUseOfflineStockBalance", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsUseOfflineStockBalance)
            Me.columnIsPriceSSTExclusive = New Global.System.Data.DataColumn("IsPriceSSTExclusive", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsPriceSSTExclusive)
            Me.columnMenuFontSize = New Global.System.Data.DataColumn("MenuFontSize", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMenuFontSize)
            Me.columnWeighingIsLinked = New Global.System.Data.DataColumn("WeighingIsLinked", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWeighingIsLinked)
            Me.columnWeighingComPortName = New Global.System.Data.DataColumn("WeighingComPortName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWeighingComPortName)
            Me.columnWeighingDigitPositionFrom = New Global.System.Data.DataColumn("WeighingDigitPositionFrom", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWeighingDigitPositionFrom)
            Me.columnWeighingDigitPositionTo = New Global.System.Data.DataColumn("WeighingDigitPositionTo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWeighingDigitPositionTo)
            Me.columnIsPOSServer = New Global.System.Data.DataColumn("IsPOSServer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsPOSServer)
            Me.columnInCardServer = New Global.System.Data.DataColumn("InCardServer", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInCardServer)
            Me.columnInCardServerTLS = New Global.System.Data.DataColumn("InCardServerTLS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInCardServerTLS)
            Me.columnInCardAPIEndPointUrl = New Global.System.Data.DataColumn("InCardAPIEndPointUrl", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInCardAPIEndPointUrl)
            Me.columnAcStockIDShipping = New Global.System.Data.DataColumn("AcStockIDShipping", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcStockIDShipping)
            Me.columnAcStockUOMIDShipping = New Global.System.Data.DataColumn("AcStockUOMIDShipping", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcStockUOMIDShipping)
            Me.columnIsEnableSolvaDexDeliveryApp = New Global.System.Data.DataColumn("IsEnableSolvaDexDeliveryApp", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsEnableSolvaDexDeliveryApp)
            Me.columnIsWeighingMethod2 = New Global.System.Data.DataColumn("IsWeighingMethod2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsWeighingMethod2)
            Me.columnWeightM2PrefixFrom = New Global.System.Data.DataColumn("WeightM2PrefixFrom", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWeightM2PrefixFrom)
            Me.columnWeightM2PrefixTo = New Global.System.Data.DataColumn("WeightM2PrefixTo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWeightM2PrefixTo)
            Me.columnWeightM2BarcodeFrom = New Global.System.Data.DataColumn("WeightM2BarcodeFrom", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWeightM2BarcodeFrom)
            Me.columnWeightM2BarcodeTo = New Global.System.Data.DataColumn("WeightM2BarcodeTo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWeightM2BarcodeTo)
            Me.columnWeightM2AmtFrom = New Global.System.Data.DataColumn("WeightM2AmtFrom", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWeightM2AmtFrom)
            Me.columnWeightM2AmtTo = New Global.System.Data.DataColumn("WeightM2AmtTo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWeightM2AmtTo)
            Me.columnWeightM2QtyFrom = New Global.System.Data.DataColumn("WeightM2QtyFrom", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWeightM2QtyFrom)
            Me.columnWeightM2QtyTo = New Global.System.Data.DataColumn("WeightM2QtyTo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWeightM2QtyTo)
            Me.columnWeightM2AmtDecimal = New Global.System.Data.DataColumn("WeightM2AmtDecimal", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWeightM2AmtDecimal)
            Me.columnWeightM2QtyDecimal = New Global.System.Data.DataColumn("WeightM2QtyDecimal", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWeightM2QtyDecimal)
            Me.columnWeightM2PrefixQtyWithDecimal = New Global.System.Data.DataColumn("WeightM2PrefixQtyWithDecimal", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWeightM2PrefixQtyWithDecimal)
            Me.columnWeightM2PrefixQtyWithoutDecimal = New Global.System.Data.DataColumn("WeightM2PrefixQtyWithoutDecimal", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWeightM2PrefixQtyWithoutDecimal)
            Me.columnLogoPicPath = New Global.System.Data.DataColumn("LogoPicPath", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLogoPicPath)
            Me.columnIncardRequestTime = New Global.System.Data.DataColumn("IncardRequestTime", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIncardRequestTime)
            Me.columnSolvaDexOrderIsEnableSoundNotification = New Global.System.Data.DataColumn("SolvaDexOrderIsEnableSoundNotification", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSolvaDexOrderIsEnableSoundNotification)
            Me.columnSolvaDexOrderSoundNotificationFilePath = New Global.System.Data.DataColumn("SolvaDexOrderSoundNotificationFilePath", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSolvaDexOrderSoundNotificationFilePath)
            Me.columnHomeDeliveryAutoRefreshIn = New Global.System.Data.DataColumn("HomeDeliveryAutoRefreshIn", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHomeDeliveryAutoRefreshIn)
            Me.columnHomeDeliveryIsAutoRefresh = New Global.System.Data.DataColumn("HomeDeliveryIsAutoRefresh", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHomeDeliveryIsAutoRefresh)
            Me.columnHomeDeliveryAutoRefreshTimeFormat = New Global.System.Data.DataColumn("HomeDeliveryAutoRefreshTimeFormat", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHomeDeliveryAutoRefreshTimeFormat)
            Me.columnSystemTheme = New Global.System.Data.DataColumn("SystemTheme", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSystemTheme)
            Me.columnIsSubmitNonMemSales = New Global.System.Data.DataColumn("IsSubmitNonMemSales", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsSubmitNonMemSales)
            Me.columnIsEnableINCardAPILog = New Global.System.Data.DataColumn("IsEnableINCardAPILog", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsEnableINCardAPILog)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnDownHost}, true))
            Me.columnDownCounter.MaxLength = 50
            Me.columnDownHost.AllowDBNull = false
            Me.columnDownHost.Unique = true
            Me.columnDownHost.MaxLength = 50
            Me.columnDownDbName.MaxLength = 50
            Me.columnDownUserName.MaxLength = 50
            Me.columnDownPassword.MaxLength = 50
            Me.columnUpCounter.MaxLength = 50
            Me.columnUpHost.MaxLength = 50
            Me.columnUpDbName.MaxLength = 50
            Me.columnUpUserName.MaxLength = 50
            Me.columnUpPassword.MaxLength = 50
            Me.columnKioskPassExit.MaxLength = 20
            Me.columnKioskPassMain.MaxLength = 20
            Me.columnIsPayPrintMulti.DefaultValue = CType("N",String)
            Me.columnIsPayPrintMulti.MaxLength = 1
            Me.columnIsTable.MaxLength = 1
            Me.columnIsRoundCent.MaxLength = 1
            Me.columnIsWeighing.MaxLength = 1
            Me.columnWeightPrefixAmt.MaxLength = 10
            Me.columnWeightPrefixQty.MaxLength = 10
            Me.columnPwpIsAllowDiff.MaxLength = 1
            Me.columnPwpIsAllowSame.MaxLength = 1
            Me.columnHoldPrintMulti.MaxLength = 1
            Me.columnIsPromptHold.MaxLength = 1
            Me.columnTax1TakeAway.MaxLength = 1
            Me.columnTranTable.MaxLength = 1
            Me.columnItemIncludeTax.MaxLength = 1
            Me.columnDrawerCreditCard.DefaultValue = CType("Y",String)
            Me.columnDrawerCreditCard.MaxLength = 1
            Me.columnDrawerCashInOut.DefaultValue = CType("Y",String)
            Me.columnDrawerCashInOut.MaxLength = 1
            Me.columnDrawerCashCount.DefaultValue = CType("Y",String)
            Me.columnDrawerCashCount.MaxLength = 1
            Me.columnDelHoldControl.DefaultValue = CType("N",String)
            Me.columnDelHoldControl.MaxLength = 1
            Me.columnAlertPrice.DefaultValue = CType("Y",String)
            Me.columnAlertPrice.MaxLength = 1
            Me.columnKitchenWaitLstPrint.MaxLength = 1
            Me.columnKitchenPrgLstPrint.MaxLength = 1
            Me.columnKitchenWaitLstOrder.MaxLength = 1
            Me.columnValidateTable.DefaultValue = CType("Y",String)
            Me.columnValidateTable.MaxLength = 1
            Me.columnUserToSm.DefaultValue = CType(0,Integer)
            Me.columnQtyHoldControl.DefaultValue = CType("N",String)
            Me.columnQtyHoldControl.MaxLength = 1
            Me.columnDisplayLogo.MaxLength = 200
            Me.columnScrollText.MaxLength = 1073741823
            Me.columnChgLastQtyControl.DefaultValue = CType("",String)
            Me.columnChgLastQtyControl.MaxLength = 1
            Me.columnAddUserToSM.MaxLength = 1
            Me.columnIsCrCardDualReceipt.MaxLength = 1
            Me.columnIsCtrlReserveTblBef.MaxLength = 1
            Me.columnIsCtrlReserveTblAft.MaxLength = 1
            Me.columnKitchenSendItemAfterPay.MaxLength = 1
            Me.columnIsMemPurQtyPerDay.MaxLength = 1
            Me.columnIsAllowMemConTrx.MaxLength = 1
            Me.columnIsAllowAuditTrack.MaxLength = 1
            Me.columnStockDisAllowZero.MaxLength = 1
            Me.columnsMemDiscNQtyDiscType.MaxLength = 1
            Me.columnsMemDiscNMixNMatchType.MaxLength = 1
            Me.columnsMemDiscNBuy1Free1Type.MaxLength = 1
            Me.columnIsNewInstall.MaxLength = 1
            Me.columnIsKioskDisplayNotes.MaxLength = 1
            Me.columnIsVisibleButton.MaxLength = 1
            Me.columnsMsgMemDiscExMinPrice.MaxLength = 1
            Me.columnsUseMinPriceForMemDisc.MaxLength = 1
            Me.columnsCheckUserCredit.MaxLength = 1
            Me.columnsCheckUserCreditOnHold.MaxLength = 1
            Me.columnsSMItemPrompt.MaxLength = 1
            Me.columnsEnableMultiVoucher.MaxLength = 1
            Me.columnsAlertMemDateIsDue.MaxLength = 1
            Me.columnIsPax.MaxLength = 1
            Me.columnIsSalesPerson.MaxLength = 1
            Me.columnIsGoSalesAfterSelectTable.MaxLength = 1
            Me.columnsOnGST.MaxLength = 1
            Me.columnsCheckHoldSale.MaxLength = 1
            Me.columnsCheckClockOut.MaxLength = 1
            Me.columnsTrackNum.MaxLength = 1
            Me.columnsTrackStart.MaxLength = 1
            Me.columnsTrackEnd.MaxLength = 1
            Me.columnsTrackColumn.MaxLength = 1
            Me.columnsFieldSeparator.MaxLength = 1
            Me.columnsOnlyAllowSwipe.MaxLength = 1
            Me.columnIsAllowRefundBill.MaxLength = 1
            Me.columnIsAllowZeroPayment.MaxLength = 1
            Me.columnIsAllowOutOfStockOrder.MaxLength = 1
            Me.columnIsMaskCardNum.MaxLength = 1
            Me.columnsMTrackNum.MaxLength = 1
            Me.columnsMTrackStart.MaxLength = 1
            Me.columnsMTrackEnd.MaxLength = 1
            Me.columnsMTrackColumn.MaxLength = 1
            Me.columnsMFieldSeparator.MaxLength = 1
            Me.columnsUseDefaultDiscount.MaxLength = 1
            Me.columnIsForceDiscountReason.MaxLength = 1
            Me.columnBusinessCutOffDate.MaxLength = 11
            Me.columnBusinessCutOffTime.MaxLength = 10
            Me.columnCompulsoryCancelItemReason.MaxLength = 1
            Me.columnIsDivertPrinter.MaxLength = 1
            Me.columncardNumChar.MaxLength = 1
            Me.columncardNameChar.MaxLength = 1
            Me.columncardStartchar.MaxLength = 1
            Me.columncardEndChar.MaxLength = 1
            Me.columnIsEnableCCTV.MaxLength = 1
            Me.columnCCTVIntegrationMethod.MaxLength = 10
            Me.columnCCTVMonitorFileName.MaxLength = 200
            Me.columnCCTVPrinterName.MaxLength = 50
            Me.columnLoginBackgroundPicPath.MaxLength = 200
            Me.columnInCardMechantId.MaxLength = 20
            Me.columnIsBillDisc.MaxLength = 1
            Me.columnInCardTransactionUrl.MaxLength = 100
            Me.columnIncardRegistrationUrl.MaxLength = 100
            Me.columnInCardTransactionUrlTest.MaxLength = 100
            Me.columnIncardRegistrationUrlTest.MaxLength = 100
            Me.columnBillDiscExclItemDisc.MaxLength = 1
            Me.columnIsAllowTradeIn.MaxLength = 1
            Me.columnInCardTransactionUrlOther.MaxLength = 100
            Me.columnIsGSTEnable.MaxLength = 1
            Me.columnIsTax1CompoundTax.MaxLength = 1
            Me.columnIsKeepIncompleteSales.MaxLength = 1
            Me.columnInCardPointExcRedeem.MaxLength = 1
            Me.columnsBlockMemDateIsDue.DefaultValue = CType("Y",String)
            Me.columnsBlockMemDateIsDue.MaxLength = 1
            Me.columnDefaultTaxCode.MaxLength = 10
            Me.columnIsUseDefaultTaxCode.MaxLength = 1
            Me.columnIsEnableCreditSales.MaxLength = 1
            Me.columnMifareSiteCode.MaxLength = 10
            Me.columnIsNotAllowDecimalQty.DefaultValue = CType("N",String)
            Me.columnIsNotAllowDecimalQty.MaxLength = 1
            Me.columnSolvaDexHostName.MaxLength = 100
            Me.columnSolvaDexLicenseID.MaxLength = 100
            Me.columnSolvaDexIdentity.MaxLength = 100
            Me.columnSolvaDexUserID.MaxLength = 100
            Me.columnSolvaDexIsAutoRefresh.MaxLength = 1
            Me.columnSolvaDexPassword.MaxLength = 100
            Me.columnSolvaDexAutoRefreshTimeFormat.MaxLength = 7
            Me.columnSolvaDexTerminal.MaxLength = 50
            Me.columnSolvaDexApiURL.MaxLength = 300
            Me.columnDrawerCashInOutOnNew.DefaultValue = CType("N",String)
            Me.columnDrawerCashInOutOnNew.MaxLength = 1
            Me.columnIsEnableSVT.DefaultValue = CType("N",String)
            Me.columnIsEnableSVT.MaxLength = 1
            Me.columnIsEnableSLT.DefaultValue = CType("N",String)
            Me.columnIsEnableSLT.MaxLength = 1
            Me.columnSSTManualActivation.MaxLength = 1
            Me.columnIsUseOfflineStockBalance.DefaultValue = CType("N",String)
            Me.columnIsUseOfflineStockBalance.MaxLength = 1
            Me.columnIsPriceSSTExclusive.DefaultValue = CType("Y",String)
            Me.columnIsPriceSSTExclusive.MaxLength = 1
            Me.columnMenuFontSize.DefaultValue = CType(8,Integer)
            Me.columnWeighingIsLinked.AllowDBNull = false
            Me.columnWeighingIsLinked.MaxLength = 1
            Me.columnWeighingComPortName.AllowDBNull = false
            Me.columnWeighingComPortName.MaxLength = 5
            Me.columnWeighingDigitPositionFrom.AllowDBNull = false
            Me.columnWeighingDigitPositionTo.AllowDBNull = false
            Me.columnInCardServerTLS.MaxLength = 10
            Me.columnInCardAPIEndPointUrl.MaxLength = 100
            Me.columnAcStockIDShipping.MaxLength = 20
            Me.columnAcStockUOMIDShipping.MaxLength = 20
            Me.columnIsEnableSolvaDexDeliveryApp.AllowDBNull = false
            Me.columnIsEnableSolvaDexDeliveryApp.MaxLength = 1
            Me.columnIsWeighingMethod2.MaxLength = 1
            Me.columnWeightM2PrefixQtyWithDecimal.MaxLength = 10
            Me.columnWeightM2PrefixQtyWithoutDecimal.MaxLength = 10
            Me.columnLogoPicPath.MaxLength = 500
            Me.columnIncardRequestTime.MaxLength = 10
            Me.columnSolvaDexOrderIsEnableSoundNotification.MaxLength = 1
            Me.columnSolvaDexOrderSoundNotificationFilePath.MaxLength = 200
            Me.columnHomeDeliveryIsAutoRefresh.MaxLength = 1
            Me.columnHomeDeliveryAutoRefreshTimeFormat.MaxLength = 10
            Me.columnSystemTheme.MaxLength = 20
            Me.columnIsSubmitNonMemSales.MaxLength = 1
            Me.columnIsEnableINCardAPILog.MaxLength = 1
        End Sub
        
    End Class
    
End Class
