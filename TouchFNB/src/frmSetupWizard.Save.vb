Imports System.Data.SqlClient

Partial Public Class frmSetupWizard

    ''' <summary>
    ''' Writes the wizard back: the company profile, the shop-wide SysSetting and AcDefAcc rows and
    ''' this terminal's SysTerminalSetting row, each field where LoadSetting reads it.
    ''' </summary>
    Private Sub SaveRecord()
        ' The flag is cleared first so that, after this call, it is True only when the tax check
        ' below failed or an exception reached the catch block.
        bIsWarningInSaveRecord = False
        ' CheckSSTBeforeSave ends the company profile row's edit and shows its own message when a
        ' tax registration number is missing. Returning here comes before any column is set, so no
        ' table is touched.
        If Not CheckSSTBeforeSave() Then
            bIsWarningInSaveRecord = True
            Exit Sub
        End If
        Try
            ' Validate pushes the focused control's pending edit into its binding before any row
            ' is read. Without it, the last value typed could be missing from the bound rows.
            Me.Validate()
            SysCompanyProfileBindingSource.EndEdit()
            ' The shop-wide values go into whichever AcDefAcc and SysSetting rows the binding
            ' sources currently point at. Their tables are saved later through their table
            ' adapters.
            Dim drSetupCash As DataRow = CType(AcDefAccBindingSource.Current, DataRowView).Row
            Dim drSysSetting As DataRow = CType(SysSettingBindingSource.Current, DataRowView).Row
            Dim dtTerminalSetting As New DataTable
            ' The terminal row is loaded outside the data set into a new table, so its columns are
            ' exactly those that Select * returns. SaveTerminalSetting later writes every one of
            ' those columns.
            Using da As New SqlDataAdapter("Select * From SysTerminalSetting Where Terminal = @Terminal", frmLogin.ConnectionString)
                da.SelectCommand.Parameters.AddWithValue("@Terminal", txtTerminal.Text)
                da.Fill(dtTerminalSetting)
            End Using
            ' No matching row means this terminal is new. NewRow gives a detached row whose
            ' columns hold their defaults, DBNull unless a default is set, and it is inserted
            ' rather than updated. When several rows match, only the first is edited.
            Dim bIsNewTerminal As Boolean = dtTerminalSetting.Rows.Count = 0
            Dim drTerminalSetting As DataRow = If(bIsNewTerminal, dtTerminalSetting.NewRow(), dtTerminalSetting.Rows(0))

            ' Each check box is stored as "Y" or "N". SetSetting leaves out any column the row's
            ' table does not have, so such a setting is not saved.
            SetSetting(drSetupCash, "PointExcludeDiscount", If(chkPointExcludeDiscount.Checked, "Y", "N"))
            SetSetting(drSetupCash, "AllowPoint", If(chkAllowPoint.Checked, "Y", "N"))
            SetSetting(drSysSetting, "IsSubmitNonMemSales", If(chkIsSubmitNonMemSales.Checked, "Y", "N"))
            SetSetting(drSysSetting, "IsRoundCent", If(chkRoundCent.Checked, "Y", "N"))
            SetSetting(drSysSetting, "IsPayPrintMulti", If(chkPrintPayMulti.Checked, "Y", "N"))
            SetSetting(drSysSetting, "IsTable", If(chkTable.Checked, "Y", "N"))
            SetSetting(drSysSetting, "IsPax", If(chkPax.Checked, "Y", "N"))
            SetSetting(drSysSetting, "IsGoSalesAfterSelectTable", If(chkGoSalesAfterSelectTable.Checked, "Y", "N"))
            SetSetting(drSysSetting, "IsSalesPerson", If(chkSalesPerson.Checked, "Y", "N"))
            SetSetting(drSysSetting, "IsAllowRefundBill", If(chkAllowRefundBill.Checked, "Y", "N"))
            SetSetting(drSysSetting, "IsAllowZeroPayment", If(chkAllowZeroPayment.Checked, "Y", "N"))
            SetSetting(drSysSetting, "IsAllowOutOfStockOrder", If(chkAllowOutOfStockOrder.Checked, "Y", "N"))
            SetSetting(drSysSetting, "sUseDefaultDiscount", If(chkDiscountScreen.Checked, "Y", "N"))
            SetSetting(drSysSetting, "IsForceDiscountReason", If(chkDiscountReason.Checked, "Y", "N"))
            SetSetting(drSysSetting, "CompulsoryCancelItemReason", If(chkCancelItemReason.Checked, "Y", "N"))
            SetSetting(drSysSetting, "IsDivertPrinter", If(IsDivertPrinter.Checked, "Y", "N"))
            SetSetting(drSysSetting, "HoldPrintMulti", If(chkPrintHoldMulti.Checked, "Y", "N"))
            SetSetting(drSysSetting, "Tax1TakeAway", If(chkTax1TakeAway.Checked, "Y", "N"))
            SetSetting(drSysSetting, "IsPromptHold", If(chkPromptHold.Checked, "Y", "N"))
            SetSetting(drSysSetting, "TranTable", If(chkTranTable.Checked, "Y", "N"))
            SetSetting(drSysSetting, "IsWeighing", If(chkIsWeighing.Checked, "Y", "N"))
            SetSetting(drSysSetting, "IsWeighingMethod2", If(chkIsWeighingMethod2.Checked, "Y", "N"))
            SetSetting(drSysSetting, "WeighingIsLinked", If(chkWeighingLink.Checked, "Y", "N"))
            SetSetting(drSysSetting, "PwpIsAllowDiff", If(chkPwpAllowDifferent.Checked, "Y", "N"))
            SetSetting(drSysSetting, "PwpIsAllowSame", If(chkPwpSameItem.Checked, "Y", "N"))
            SetSetting(drSysSetting, "ItemIncludeTax", If(chkItemIncludeTax.Checked, "Y", "N"))
            SetSetting(drSysSetting, "DrawerCreditCard", If(chkDrawerCreditCard.Checked, "Y", "N"))
            SetSetting(drSysSetting, "DrawerCashInOut", If(chkDrawerCashInout.Checked, "Y", "N"))
            SetSetting(drSysSetting, "DrawerCashInOutOnNew", If(chkCashInOutOnNew.Checked, "Y", "N"))
            SetSetting(drSysSetting, "DrawerCashCount", If(chkDrawerCashCount.Checked, "Y", "N"))
            SetSetting(drSysSetting, "DelHoldControl", If(chkDelHoldControl.Checked, "Y", "N"))
            SetSetting(drSysSetting, "AlertPrice", If(chkAlertPrice.Checked, "Y", "N"))
            SetSetting(drSysSetting, "StockDisAllowZero", If(chkDisAllowStkZero.Checked, "Y", "N"))
            SetSetting(drSysSetting, "ValidateTable", If(chkValidateTable.Checked, "Y", "N"))
            SetSetting(drSysSetting, "KitchenWaitLstPrint", If(chkWaitPrint.Checked, "Y", "N"))
            SetSetting(drSysSetting, "KitchenPrgLstPrint", If(chkPrgPrint.Checked, "Y", "N"))
            SetSetting(drSysSetting, "KitchenSendItemAfterPay", If(chkSendItem.Checked, "Y", "N"))
            SetSetting(drSysSetting, "KitchenWaitLstOrder", If(chkWaitLstSort.Checked, "Y", "N"))
            SetSetting(drSysSetting, "AddUserToSM", If(chkAddUserToSm.Checked, "Y", "N"))
            SetSetting(drSysSetting, "QtyHoldControl", If(chkQtyHoldControl.Checked, "Y", "N"))
            SetSetting(drSysSetting, "ChgLastQtyControl", If(chkChgLstQty.Checked, "Y", "N"))
            SetSetting(drSysSetting, "IsCtrlReserveTblBef", If(chkB4Reserve.Checked, "Y", "N"))
            SetSetting(drSysSetting, "IsCtrlReserveTblAft", If(chkAfterReserve.Checked, "Y", "N"))
            SetSetting(drSysSetting, "IsMemPurQtyPerDay", If(chkIsMemPurQty.Checked, "Y", "N"))
            SetSetting(drSysSetting, "IsAllowMemConTrx", If(ChkIsMemConTrx.Checked, "Y", "N"))
            SetSetting(drSysSetting, "sMemDiscNQtyDiscType", If(chkMemDiscNQtyDisc.Checked, "Y", "N"))
            SetSetting(drSysSetting, "sMemDiscNMixNMatchType", If(chkMemDiscNMixNMatch.Checked, "Y", "N"))
            SetSetting(drSysSetting, "sMemDiscNBuy1Free1Type", If(chkMemDiscNBuy1Free1.Checked, "Y", "N"))
            SetSetting(drSysSetting, "IsAllowAuditTrack", If(cboAuditTrack.Checked, "Y", "N"))
            SetSetting(drSysSetting, "IsKioskDisplayNotes", If(chkKioskDisNotes.Checked, "Y", "N"))
            SetSetting(drSysSetting, "IsVisibleButton", If(chkVisibleButton.Checked, "Y", "N"))
            SetSetting(drSysSetting, "sUseMinPriceForMemDisc", If(chkUseMinPrice.Checked, "Y", "N"))
            SetSetting(drSysSetting, "sMsgMemDiscExMinPrice", If(chkAlertMinPriceMsg.Checked, "Y", "N"))
            SetSetting(drSysSetting, "sCheckUserCredit", If(chkUserCreditCrtl.Checked, "Y", "N"))
            SetSetting(drSysSetting, "sCheckUserCreditOnHold", If(chkUserCreditCrtlOnHold.Checked, "Y", "N"))
            SetSetting(drSysSetting, "sSMItemPrompt", If(chkSMPromptForItem.Checked, "Y", "N"))
            SetSetting(drSysSetting, "sAlertMemDateIsDue", If(chkAlertMemExpDate.Checked, "Y", "N"))
            SetSetting(drSysSetting, "sBlockMemDateIsDue", If(chkBlockMemExpDate.Checked, "Y", "N"))
            SetSetting(drSysSetting, "sCheckHoldSale", If(chkHoldSale.Checked, "Y", "N"))
            SetSetting(drSysSetting, "sCheckClockOut", If(chkClockOut.Checked, "Y", "N"))
            SetSetting(drSysSetting, "IsMaskCardNum", If(chkMaskCardNum.Checked, "Y", "N"))
            SetSetting(drSysSetting, "sOnlyAllowSwipe", If(chkSwipeOnly.Checked, "Y", "N"))
            SetSetting(drSysSetting, "IsEnableCCTV", If(chkCCTVFile.Checked, "Y", "N"))
            SetSetting(drSysSetting, "IsUseDefaultTaxCode", If(chkIsUseDefaultTaxCode.Checked, "Y", "N"))
            SetSetting(drSysSetting, "IsEnableCreditSales", If(chkIsEnableCreditSales.Checked, "Y", "N"))
            SetSetting(drSysSetting, "IsNotAllowDecimalQty", If(chkNowAllowDecimalQty.Checked, "Y", "N"))
            SetSetting(drSysSetting, "SSTManualActivation", If(chkManualSSTActivation.Checked, "Y", "N"))
            SetSetting(drSysSetting, "IsEnableSLT", If(chkSLTEnable.Checked, "Y", "N"))
            SetSetting(drSysSetting, "IsEnableSVT", If(chkSVTEnable.Checked, "Y", "N"))
            SetSetting(drSysSetting, "IsUseOfflineStockBalance", If(chkOfflineStockBalance.Checked, "Y", "N"))
            SetSetting(drSysSetting, "IsPriceSSTExclusive", If(chkIsPriceSSTExclusive.Checked, "Y", "N"))
            ' From here, terminal-level flags go into drTerminalSetting. That row is not bound to
            ' the form and is written only by SaveTerminalSetting.
            SetSetting(drTerminalSetting, "isDescription1", If(chkDescription1.Checked, "Y", "N"))
            SetSetting(drTerminalSetting, "IsPayClose", If(chkPayClose.Checked, "Y", "N"))
            SetSetting(drTerminalSetting, "IsLinkDrawer", If(chkLinkDrawer.Checked, "Y", "N"))
            SetSetting(drTerminalSetting, "IsLinkDisplay", If(chkLinkDisplay.Checked, "Y", "N"))
            SetSetting(drTerminalSetting, "ShutDownWin", If(chkShutDown.Checked, "Y", "N"))
            SetSetting(drTerminalSetting, "AutoLockUser", If(chkAutoUser.Checked, "Y", "N"))
            SetSetting(drTerminalSetting, "IsLinkScreenDisplay", If(chkdisplayscreen.Checked, "Y", "N"))
            SetSetting(drTerminalSetting, "IsUseScreenDisplay2", If(chkUseNewScreenDisplay.Checked, "Y", "N"))
            SetSetting(drTerminalSetting, "GHLIsLink", If(GHLCreditCardLink.Checked, "Y", "N"))
            SetSetting(drTerminalSetting, "TimeAttendLoginPwdType", If(chkTALoginPwdType.Checked, "Y", "N"))
            SetSetting(drTerminalSetting, "IsAdvTimeAttendType", If(chkTAType.Checked, "Y", "N"))
            SetSetting(drTerminalSetting, "IsKioskVisibleQty", If(chkEnqQty.Checked, "Y", "N"))
            SetSetting(drTerminalSetting, "IsEnableFingerPrintDevice", If(chkFingerPrint.Checked, "Y", "N"))
            SetSetting(drTerminalSetting, "sPromptMultiReceiptRep", If(chkShowMultiReceiptFormat.Checked, "Y", "N"))
            SetSetting(drTerminalSetting, "sIsUseFloorPlan", If(chkUseFloorPlan.Checked, "Y", "N"))
            SetSetting(drTerminalSetting, "sIsOpenDrawerAfterOpen", If(chkOpenDrawerAfterOpen.Checked, "Y", "N"))
            SetSetting(drTerminalSetting, "sIsOpenDrawerAfterClose", If(chkOpenDrawerAfterClose.Checked, "Y", "N"))
            SetSetting(drTerminalSetting, "sIsPrintDailySummary", If(chkDailySummary.Checked, "Y", "N"))
            SetSetting(drTerminalSetting, "sIsPrintDailycollection", If(chkDailyCollection.Checked, "Y", "N"))
            SetSetting(drTerminalSetting, "sIsPrintDailyDetail", If(chkDailyDetail.Checked, "Y", "N"))
            SetSetting(drTerminalSetting, "IsCloseCounterPrint", If(chkPrintCloseCounterSlip.Checked, "Y", "N"))
            SetSetting(drTerminalSetting, "sIsPrintRefund", If(chkPrintRefund.Checked, "Y", "N"))
            SetSetting(drTerminalSetting, "sIsUseCashCount", If(chkCashCount.Checked, "Y", "N"))
            SetSetting(drTerminalSetting, "IsForceCashCount", If(chkCompulsoryCashCount.Checked, "Y", "N"))
            SetSetting(drTerminalSetting, "sIsPrintCashCount", If(chkPrintCashCount.Checked, "Y", "N"))
            SetSetting(drTerminalSetting, "sIsPrintEOD", If(chkPrintEOD.Checked, "Y", "N"))
            SetSetting(drTerminalSetting, "IsUseCashDrawerCommand", If(chkUseCashDrawerCommand.Checked, "Y", "N"))
            ' Shop-wide and terminal settings are mixed in the order below. Each call goes by the
            ' row it is given, not by its place in the list.
            SetSetting(drSysSetting, "IsBillDisc", If(chkBillDiscount.Checked, "Y", "N"))
            SetSetting(drSysSetting, "BillDiscExclItemDisc", If(chkBillDiscExclItemDisc.Checked, "Y", "N"))
            SetSetting(drSysSetting, "IsAllowTradeIn", If(chkAllowTradeIn.Checked, "Y", "N"))
            SetSetting(drSysSetting, "IsKeepIncompleteSales", If(ChkInCompleteSales.Checked, "Y", "N"))
            SetSetting(drSysSetting, "InCardPointExcRedeem", If(chkincardPointExcludeRedeem.Checked, "Y", "N"))
            SetSetting(drSysSetting, "IsEnableINCardAPILog", If(chkEnableINCardAPIRequestLog.Checked, "Y", "N"))
            SetSetting(drTerminalSetting, "sIsPrintPointRedemption", If(chkPrnPointRedemption.Checked, "Y", "N"))
            SetSetting(drTerminalSetting, "IsPrinteWalletSlip", If(chkEwalletMerchantSlip.Checked, "Y", "N"))
            SetSetting(drTerminalSetting, "CreditCardPrintDuplicate", If(chkCreditCardPrintDuplicate.Checked, "Y", "N"))
            SetSetting(drTerminalSetting, "IsPrintFassPaySlip", If(chkPrintFassPayMpos.Checked, "Y", "N"))
            SetSetting(drTerminalSetting, "IsPrinteWalletSlip", If(chkEwalletMerchantSlip.Checked, "Y", "N"))
            SetSetting(drTerminalSetting, "IsPrintReportInDotMatrix", If(chkPrintInDotMatrix.Checked, "Y", "N"))
            ' Text values are passed as they stand. An empty text for a column that is not a
            ' string becomes DBNull in SetSetting, so a blank numeric box clears the column rather
            ' than failing.
            SetSetting(drSetupCash, "DefaultCardGroup", cboDefaultCardGroup.Text)
            SetSetting(drSysSetting, "KitchenWaitTime", cboKitchenWaitTime.Text)
            SetSetting(drSysSetting, "KitchenProgressTime", cboKitchenPrgTime.Text)
            ' SelectedIndex is saved as a number, not the shown text. A combo box with nothing
            ' selected gives -1, and that is stored.
            SetSetting(drSysSetting, "TimeReserveBef", cboB4ReserverTime.SelectedIndex)
            SetSetting(drSysSetting, "TimeReserveAft", cboAfterReserveTime.SelectedIndex)
            SetSetting(drSysSetting, "MemPurQtyPerDay", CboMemPurQty.Text)
            SetSetting(drSysSetting, "BusinessCutOffTime", BusinessCutOffTime.Text)
            SetSetting(drSysSetting, "sTrackNum", cboTrackNum.Text)
            SetSetting(drSysSetting, "sTrackStart", cboUserStartedWith.Text)
            SetSetting(drSysSetting, "sTrackEnd", cboUserEndWith.Text)
            SetSetting(drSysSetting, "sTrackColumn", cboUserColumn.Text)
            SetSetting(drSysSetting, "sFieldSeparator", cboColumnSeparator.Text)
            ' A blank read position is 0, which LoadSetting shows blank and the card reading takes as unset.
            SetSetting(drSysSetting, "sManualReadFr", CInt(Val(txtManualReadFr.Text)))
            ' Val reads only the leading number, so "7a" saves 7 and "abc" saves 0. CInt rounds
            ' halves to the even number, so "2.5" saves 2 and "3.5" saves 4.
            SetSetting(drSysSetting, "sManualReadTo", CInt(Val(txtManualReadTo.Text)))
            SetSetting(drSysSetting, "cardStartChar", cboCreditCardStart.Text)
            SetSetting(drSysSetting, "cardEndChar", cboCreditCardEnd.Text)
            SetSetting(drSysSetting, "cardNumChar", cboCardNumChar.Text)
            SetSetting(drSysSetting, "cardNameChar", cboCardNameChar.Text)
            SetSetting(drSysSetting, "sMTrackNum", cboMemberTrackNum.Text)
            SetSetting(drSysSetting, "sMTrackStart", cboMemberStartWith.Text)
            SetSetting(drSysSetting, "sMTrackEnd", cboMemberEndWith.Text)
            SetSetting(drSysSetting, "sMTrackColumn", cboMemberColumn.Text)
            SetSetting(drSysSetting, "sMFieldSeparator", cboMemberFieldSeparator.Text)
            SetSetting(drSysSetting, "sMManualReadFr", CInt(Val(txtMManualReadFr.Text)))
            SetSetting(drSysSetting, "sMManualReadTo", CInt(Val(txtMManualReadTo.Text)))
            SetSetting(drSysSetting, "LogoPicPath", txtLogoPicPath.Text)
            SetSetting(drSysSetting, "MenuFontSize", edtMenuFontSize.Value)
            ' If a text cannot be converted to its column's type, the assignment throws and the
            ' catch reports it. Every update comes after the last SetSetting call, so in that case
            ' no table is written.
            SetSetting(drTerminalSetting, "OpeningAmt", txtOpeningAmt.Text)
            SetSetting(drTerminalSetting, "DrawerCommand", cboDrawerCommand.Text)
            SetSetting(drTerminalSetting, "DrawerPort", cboDrawerPort.Text)
            SetSetting(drTerminalSetting, "Display1", txtDisplay1.Text)
            SetSetting(drTerminalSetting, "Display2", txtDisplay2.Text)
            SetSetting(drTerminalSetting, "DisplayClose1", txtClose1.Text)
            SetSetting(drTerminalSetting, "DisplayClose2", txtClose2.Text)
            SetSetting(drTerminalSetting, "DisplayPort", cboDisplayport.Text)
            SetSetting(drTerminalSetting, "DisplayLine1", cboDisplayLine1.SelectedIndex)
            SetSetting(drTerminalSetting, "DisplayLine2", cboDisplayLine2.SelectedIndex)
            SetSetting(drTerminalSetting, "sDisplayBaudRate", cboBaudRate.Text)
            SetSetting(drTerminalSetting, "sDisplayDataBit", cboDataBit.Text)
            SetSetting(drTerminalSetting, "sDisplayStopBit", cboStopBit.Text)
            SetSetting(drTerminalSetting, "sDisplayParity", cboDisplayParity.Text)
            SetSetting(drTerminalSetting, "StartupScreen", cboStartupScreen.SelectedIndex)
            SetSetting(drTerminalSetting, "ScanPaperFeed", edtPaperFeed.Text)
            SetSetting(drTerminalSetting, "Printer", cboCatPrinter.Text)
            SetSetting(drTerminalSetting, "GHLComPortName", GHLComPort.Text)
            SetSetting(drTerminalSetting, "GHLComPortBaudRate", GHLBaudRate.Text)
            SetSetting(drTerminalSetting, "GHLComPortDataBits", GHLDataBits.Text)
            SetSetting(drTerminalSetting, "GHLComPortStopBits", GHLStopBits.Text)
            SetSetting(drTerminalSetting, "GHLComPortParity", GHLParity.Text)
            SetSetting(drTerminalSetting, "GHLComPortFlowControl", GHLFlowControl.Text)
            SetSetting(drTerminalSetting, "GHLLinkToBank", GHLLinkToBank.Text)
            SetSetting(drTerminalSetting, "iDailyDetailOrderBy", cboOrderBy.SelectedIndex)
            SetSetting(drTerminalSetting, "iDailyDetailThenBy", cboThenby.SelectedIndex)
            SetSetting(drTerminalSetting, "CounterOpenAmount", txtCounterOpenAmount.Text)
            SetSetting(drTerminalSetting, "InCardTerminalId", txtInCardTerminalId.Text)
            SetSetting(drTerminalSetting, "InCardSecureCode", txtInCardSecureCode.Text)
            SetSetting(drTerminalSetting, "MifareComPortName", cboMifareComPort.Text)
            SetSetting(drSysSetting, "CCTVPrinterName", cboPrinter.Text)
            SetSetting(drSysSetting, "CCTVMonitorFileName", beFile.Text)
            SetSetting(drSysSetting, "IncardRequestTime", txtInCardRequestTime.Text)
            SetSetting(drTerminalSetting, "EISComPortName", cboEISComport.Text)
            SetSetting(drTerminalSetting, "EISComPortBaudRate", cboEISBaudRate.Text)
            SetSetting(drTerminalSetting, "EISComPortDataBits", cboEISDataBits.Text)
            SetSetting(drTerminalSetting, "EISComPortStopBits", cboEISStopBits.Text)
            SetSetting(drTerminalSetting, "EISComPortParity", cboEISParity.Text)
            SetSetting(drTerminalSetting, "FasspayComport", cboFassPayComport.Text)
            SetSetting(drTerminalSetting, "TouchNGOPortName", cboTouchNGoComport.Text)
            SetSetting(drTerminalSetting, "TouchNGOAccessCode", txtTouchNGoAccessCode.Text)
            SetSetting(drTerminalSetting, "TouchNGOTerminalID", txtTouchNGoTerminalID.Text)
            SetSetting(drTerminalSetting, "RMSTouchNGOPortName", cboRMSTouchNGoComport.Text)
            SetSetting(drTerminalSetting, "WeighingMachineModel", cboWeighingModel.Text)
            SetSetting(drTerminalSetting, "RevenueTerminalComPort", cboRevenueCOMPort.Text)
            SetSetting(drTerminalSetting, "sDisplayManualSetting", If(cboDisPoolManual.Checked, "Y", "N"))
            SetSetting(drTerminalSetting, "IsScanPrintCut", If(chkEnablePrintCut.Checked, "Y", "N"))

            ' SysCompanyProfileBindingSource was already ended before the rows were read. These
            ' two commit any pending edits on the other bound rows so that the adapters see them
            ' as modified.
            AcDefAccBindingSource.EndEdit()
            SysSettingBindingSource.EndEdit()
            ' Each adapter writes only the rows whose RowState is added, modified or deleted. The
            ' updates run one after another without a shared transaction. If a later one throws,
            ' the tables already written stay written and control jumps to the catch.
            SysCompanyProfileTableAdapter.Update(FNBDataSet.SysCompanyProfile)
            SysSettingTableAdapter.Update(FNBDataSet.SysSetting)
            AcDefAccTableAdapter.Update(FNBDataSet.AcDefAcc)
            ' The terminal row is written last, after the three shared tables have been saved.
            SaveTerminalSetting(drTerminalSetting, bIsNewTerminal)
            ' This is reached only when every write above has succeeded, because any exception
            ' skips straight to the catch.
            DefaultSetting.DefaultValue()
        Catch ex As Exception
            ' The flag is set before the error is reported, so a failed save ends the same way as
            ' a failed tax check.
            bIsWarningInSaveRecord = True
            CatchError(50019, "Error Saving Setting.", ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Puts a control's value in a setting column the table has; an empty text clears a column
    ''' that is not text.
    ''' </summary>
    Private Sub SetSetting(ByVal dr As DataRow, ByVal sColumn As String, ByVal oValue As Object)
        ' A column name the table does not have is ignored without an error. The same list of
        ' calls can therefore run against tables that lack some of the columns.
        If Not dr.Table.Columns.Contains(sColumn) Then Exit Sub
        ' Three cases are handled. Nothing always becomes DBNull. An empty string becomes DBNull
        ' only for a column that is not a string; for example, "" for an Int32 column gives
        ' DBNull, while "" for a text column stays "".
        If oValue Is Nothing OrElse (TypeOf oValue Is String AndAlso CStr(oValue) = "" AndAlso dr.Table.Columns(sColumn).DataType IsNot GetType(String)) Then
            dr(sColumn) = DBNull.Value
        Else
            ' Any other value is assigned as given, and DataRow converts it to the column type. A
            ' string that cannot be converted, such as "abc" for a decimal column, throws here.
            dr(sColumn) = oValue
        End If
    End Sub

    ''' <summary>
    ''' Builds the insert or update from the row's own columns, not from a fixed list. Columns the
    ''' wizard never sets are written back with the values that were loaded, or with DBNull for a
    ''' new terminal.
    ''' </summary>
    Private Sub SaveTerminalSetting(ByVal dr As DataRow, ByVal bIsNew As Boolean)
        Dim sColumns As New List(Of String)
        ' Terminal is left out of the column list, matched without regard to case. Its value comes
        ' from the @Terminal parameter, and the update uses it as the key in the Where clause.
        For Each col As DataColumn In dr.Table.Columns
            If Not col.ColumnName.Equals("Terminal", StringComparison.OrdinalIgnoreCase) Then sColumns.Add(col.ColumnName)
        Next
        Dim sSql As String
        If bIsNew Then
            ' For example, columns A and B give "Insert Into SysTerminalSetting (Terminal, [A],
            ' [B]) Values (@Terminal, @p0, @p1)". Parameters are named by position, so a column
            ' name that could not be a parameter name still works.
            sSql = "Insert Into SysTerminalSetting (Terminal" & String.Concat(sColumns.Select(Function(c) ", [" & c & "]")) & ") Values (@Terminal" & String.Concat(sColumns.Select(Function(c, i) ", @p" & i.ToString)) & ")"
        Else
            ' With the same columns A and B, this gives "Update SysTerminalSetting Set [A] = @p0,
            ' [B] = @p1 Where Terminal = @Terminal". Every row with that terminal name is updated.
            sSql = "Update SysTerminalSetting Set " & String.Join(", ", sColumns.Select(Function(c, i) "[" & c & "] = @p" & i.ToString)) & " Where Terminal = @Terminal"
        End If
        Using conn As New SqlConnection(frmLogin.ConnectionString)
            Dim cmd As New SqlCommand(sSql, conn)
            ' The terminal name is read from the same text box as the query in SaveRecord. The row
            ' written is therefore the one that was loaded, as long as the text has not changed in
            ' between.
            cmd.Parameters.AddWithValue("@Terminal", txtTerminal.Text)
            ' The index i pairs each @p parameter with the column in the same position in
            ' sColumns, matching the order used to build the SQL.
            For i As Integer = 0 To sColumns.Count - 1
                ' AddWithValue takes its type from each value. A DBNull value from the row is sent
                ' to the database as NULL.
                cmd.Parameters.AddWithValue("@p" & i.ToString, dr(sColumns(i)))
            Next
            ' The connection opens only once the command is complete. The Using block closes it on
            ' every path, and any exception rises to SaveRecord's catch.
            conn.Open()
            cmd.ExecuteNonQuery()
        End Using
    End Sub

End Class
