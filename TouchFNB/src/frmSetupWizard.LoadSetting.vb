' Copies stored settings into the setup wizard's controls. The data comes from four places: the
' current rows of AcDefAccBindingSource and SysSettingBindingSource, the AcCardGroup and
' AcGHLCardType tables, the DefaultSetting values, and the SysTerminalSetting row selected by
' txtTerminal.Text. Before the call, both binding sources must have a current row and txtTerminal
' must hold the terminal code. Most fields use the convention that "Y" checks a box and any other
' value, including a null column, clears it, while numeric codes pick radio buttons or combo
' indexes. The whole load sits in one Try, so the first bad value stops it and reports through
' CatchError, and controls after that point keep their earlier contents.
Imports System.Data.SqlClient
Imports System.IO
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Grid

Partial Public Class frmSetupWizard
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Copies the default account settings, the shop-wide system settings and this terminal's
    ''' settings into the wizard's controls. It reads each field from its bound row or from
    ''' SysTerminalSetting, and only the GalsaRo credit-sales rule writes back to a row.
    ''' </summary>
    Private Sub LoadSetting()
        ' A single handler covers the whole load, so any failure ends it part-way; the settings
        ' loaded before the failure stay in their controls and nothing is rolled back.
        Try
            Dim drSetupCash As DataRow
            ' If the binding source has no current item, the cast yields Nothing and reading Row
            ' throws, which sends control straight to the error report.
            drSetupCash = CType(AcDefAccBindingSource.Current, DataRowView).Row

            ' Only the exact text "Y" checks the box. "N", a lowercase "y", or a null column
            ' (which ToString turns into an empty string) all leave it cleared.
            If drSetupCash("PointExcludeDiscount").ToString() = "Y" Then
                chkPointExcludeDiscount.Checked = True
            Else
                chkPointExcludeDiscount.Checked = False
            End If

            If drSetupCash("AllowPoint").ToString() = "Y" Then
                chkAllowPoint.Checked = True
            Else
                chkAllowPoint.Checked = False
            End If


            Dim stSQL As String = String.Empty
            Dim daCard As SqlDataAdapter
            Dim dsCard As DataSet
            ' Only the Code column is fetched, because the combo needs nothing else: it lists the
            ' codes and uses the same column as its value. A new DataSet is filled on each call.
            stSQL = "Select Code from AcCardGroup"
            daCard = New SqlDataAdapter(stSQL, frmLogin.ConnectionString)
            dsCard = New DataSet
            daCard.Fill(dsCard, "CardGroup")
            With cboDefaultCardGroup
                .DataSource = dsCard.Tables("CardGroup")
                .ValueMember = "Code"
                ' Index 0 is selected first so the combo has a selection even when the stored code
                ' is blank or missing. If AcCardGroup returns no rows, this assignment throws and
                ' loading stops.
                .SelectedIndex = 0
            End With
            ' The stored default card group then replaces the provisional first entry. CType to
            ' String needs a real value, so a null DefaultCardGroup ends the load.
            cboDefaultCardGroup.Text = CType(drSetupCash("DefaultCardGroup"), String)

            Dim drSysSetting As DataRow
            ' The system-setting row is the one SysSettingBindingSource currently points at. All
            ' shop-wide fields below are read from it, and the credit-sales rule further down
            ' writes into it.
            drSysSetting = CType(SysSettingBindingSource.Current, DataRowView).Row

            ' The theme name goes in through SelectedText rather than Text, so the combo's Text is
            ' not assigned directly here.
            cboPOSTheme.SelectedText = drSysSetting("SystemTheme").ToString

            If drSysSetting("IsSubmitNonMemSales").ToString() = "Y" Then
                chkIsSubmitNonMemSales.Checked = True
            Else
                chkIsSubmitNonMemSales.Checked = False
            End If

            If drSysSetting("IsRoundCent").ToString() = "Y" Then
                chkRoundCent.Checked = True
            Else
                chkRoundCent.Checked = False
            End If

            If drSysSetting("IsPayPrintMulti").ToString() = "Y" Then
                chkPrintPayMulti.Checked = True
            Else
                chkPrintPayMulti.Checked = False
            End If

            If drSysSetting("IsTable").ToString() = "Y" Then
                chkTable.Checked = True
            Else
                chkTable.Checked = False
            End If

            If drSysSetting("IsPax").ToString() = "Y" Then
                chkPax.Checked = True
            Else
                chkPax.Checked = False
            End If

            If drSysSetting("IsGoSalesAfterSelectTable").ToString() = "Y" Then
                chkGoSalesAfterSelectTable.Checked = True
            Else
                chkGoSalesAfterSelectTable.Checked = False
            End If

            If drSysSetting("IsSalesPerson").ToString() = "Y" Then
                chkSalesPerson.Checked = True
            Else
                chkSalesPerson.Checked = False
            End If

            If drSysSetting("IsAllowRefundBill").ToString() = "Y" Then
                chkAllowRefundBill.Checked = True
            Else
                chkAllowRefundBill.Checked = False
            End If

            If drSysSetting("IsAllowZeroPayment").ToString() = "Y" Then
                chkAllowZeroPayment.Checked = True
            Else
                chkAllowZeroPayment.Checked = False
            End If

            If drSysSetting("IsAllowOutOfStockOrder").ToString() = "Y" Then
                chkAllowOutOfStockOrder.Checked = True
            Else
                chkAllowOutOfStockOrder.Checked = False
            End If

            If drSysSetting("sUseDefaultDiscount").ToString() = "Y" Then
                chkDiscountScreen.Checked = True
            Else
                chkDiscountScreen.Checked = False
            End If

            If drSysSetting("IsForceDiscountReason").ToString() = "Y" Then
                chkDiscountReason.Checked = True
            Else
                chkDiscountReason.Checked = False
            End If

            If drSysSetting("CompulsoryCancelItemReason").ToString() = "Y" Then
                chkCancelItemReason.Checked = True
            Else
                chkCancelItemReason.Checked = False
            End If

            ' HoldPrint is a three-way code: 0 selects rbHoldDonPrint, 1 selects rbHoldAll, 2
            ' selects rbHoldNew. Any other value selects none of them, so the radio group keeps
            ' whatever state it already had.
            If drSysSetting("HoldPrint").ToString() = "0" Then
                rbHoldDonPrint.Checked = True
            ElseIf drSysSetting("HoldPrint").ToString() = "1" Then
                rbHoldAll.Checked = True
            ElseIf drSysSetting("HoldPrint").ToString() = "2" Then
                rbHoldNew.Checked = True
            End If

            If drSysSetting("IsDivertPrinter").ToString() = "Y" Then
                IsDivertPrinter.Checked = True
            Else
                IsDivertPrinter.Checked = False
            End If

            If drSysSetting("HoldPrintMulti").ToString() = "Y" Then
                chkPrintHoldMulti.Checked = True
            Else
                chkPrintHoldMulti.Checked = False
            End If

            ' Only TaxType "1" selects rbGoverItemTax. Every other value, including an empty one,
            ' falls to rbGoverBillTax, so exactly one of the pair is always set.
            If drSysSetting("TaxType").ToString() = "1" Then
                rbGoverItemTax.Checked = True
            Else
                rbGoverBillTax.Checked = True
            End If

            If drSysSetting("Tax1TakeAway").ToString() = "Y" Then
                chkTax1TakeAway.Checked = True
            Else
                chkTax1TakeAway.Checked = False
            End If

            If drSysSetting("IsPromptHold").ToString() = "Y" Then
                chkPromptHold.Checked = True
            Else
                chkPromptHold.Checked = False
            End If

            If drSysSetting("TranTable").ToString() = "Y" Then
                chkTranTable.Checked = True
            Else
                chkTranTable.Checked = False
            End If

            If drSysSetting("IsWeighing").ToString() = "Y" Then
                chkIsWeighing.Checked = True
            Else
                chkIsWeighing.Checked = False
            End If

            If drSysSetting("IsWeighingMethod2").ToString() = "Y" Then
                chkIsWeighingMethod2.Checked = True
            Else
                chkIsWeighingMethod2.Checked = False
            End If

            If drSysSetting("WeighingIsLinked").ToString() = "Y" Then
                chkWeighingLink.Checked = True
            Else
                chkWeighingLink.Checked = False
            End If

            If drSysSetting("PwpIsAllowDiff").ToString() = "Y" Then
                chkPwpAllowDifferent.Checked = True
            Else
                chkPwpAllowDifferent.Checked = False
            End If

            If drSysSetting("PwpIsAllowSame").ToString() = "Y" Then
                chkPwpSameItem.Checked = True
            Else
                chkPwpSameItem.Checked = False
            End If

            If drSysSetting("ItemIncludeTax").ToString() = "Y" Then
                chkItemIncludeTax.Checked = True
            Else
                chkItemIncludeTax.Checked = False
            End If

            If drSysSetting("DrawerCreditCard").ToString() = "Y" Then
                chkDrawerCreditCard.Checked = True
            Else
                chkDrawerCreditCard.Checked = False
            End If

            If drSysSetting("DrawerCashInOut").ToString() = "Y" Then
                chkDrawerCashInout.Checked = True
            Else
                chkDrawerCashInout.Checked = False
            End If

            If drSysSetting("DrawerCashInOutOnNew").ToString() = "Y" Then
                chkCashInOutOnNew.Checked = True
            Else
                chkCashInOutOnNew.Checked = False
            End If

            If drSysSetting("DrawerCashCount").ToString() = "Y" Then
                chkDrawerCashCount.Checked = True
            Else
                chkDrawerCashCount.Checked = False
            End If

            If drSysSetting("DelHoldControl").ToString() = "Y" Then
                chkDelHoldControl.Checked = True
            Else
                chkDelHoldControl.Checked = False
            End If

            If drSysSetting("AlertPrice").ToString() = "Y" Then
                chkAlertPrice.Checked = True
            Else
                chkAlertPrice.Checked = False
            End If

            If drSysSetting("StockDisAllowZero") = "Y" Then
                chkDisAllowStkZero.Checked = True
            Else
                chkDisAllowStkZero.Checked = False
            End If

            If drSysSetting("ValidateTable").ToString() = "Y" Then
                chkValidateTable.Checked = True
            Else
                chkValidateTable.Checked = False
            End If

            ' The kitchen wait and progress times are copied as raw text into the combos. No check
            ' is made that they match an item in the list.
            Me.cboKitchenWaitTime.Text = drSysSetting("KitchenWaitTime")
            Me.cboKitchenPrgTime.Text = drSysSetting("KitchenProgressTime")

            If drSysSetting("KitchenWaitLstPrint").ToString() = "Y" Then
                chkWaitPrint.Checked = True
            Else
                chkWaitPrint.Checked = False
            End If

            If drSysSetting("KitchenPrgLstPrint").ToString() = "Y" Then
                chkPrgPrint.Checked = True
            Else
                chkPrgPrint.Checked = False
            End If

            If drSysSetting("KitchenSendItemAfterPay").ToString() = "Y" Then
                chkSendItem.Checked = True
            Else
                chkSendItem.Checked = False
            End If

            If drSysSetting("KitchenWaitLstOrder").ToString() = "Y" Then
                chkWaitLstSort.Checked = True
            Else
                chkWaitLstSort.Checked = False
            End If

            ' AddUserToSM is a Y/N switch. UserToSM, loaded next, chooses between the master and
            ' detail options.
            If drSysSetting("AddUserToSM").ToString() = "Y" Then
                chkAddUserToSm.Checked = True
            Else
                chkAddUserToSm.Checked = False
            End If
            ' UserToSM "1" checks chkUserToSmMaster and "2" checks chkUserToSmDetail. Other values
            ' check neither, and nothing here clears the one not chosen.
            If drSysSetting("UserToSM").ToString() = "1" Then
                chkUserToSmMaster.Checked = True
            ElseIf drSysSetting("UserToSM").ToString() = "2" Then
                chkUserToSmDetail.Checked = True
            End If

            If drSysSetting("QtyHoldControl").ToString() = "Y" Then
                chkQtyHoldControl.Checked = True
            Else
                chkQtyHoldControl.Checked = False
            End If

            If drSysSetting("ChgLastQtyControl").ToString() = "Y" Then
                chkChgLstQty.Checked = True
            Else
                chkChgLstQty.Checked = False
            End If

            If drSysSetting("IsCtrlReserveTblBef").ToString() = "Y" Then
                chkB4Reserve.Checked = True
            Else
                chkB4Reserve.Checked = False
            End If

            If drSysSetting("IsCtrlReserveTblAft").ToString() = "Y" Then
                chkAfterReserve.Checked = True
            Else
                chkAfterReserve.Checked = False
            End If

            ' The reserve-time combos treat the text "0.30" as their first entry. Any other value
            ' is used directly as the index, so a stored 2 selects the third entry, and a value
            ' outside the list's range throws.
            If drSysSetting("TimeReserveBef").ToString() = "0.30" Then
                cboB4ReserverTime.SelectedIndex = 0
            Else
                cboB4ReserverTime.SelectedIndex = drSysSetting("TimeReserveBef")
            End If

            ' This uses the same mapping as the before-reserve time: "0.30" gives index 0,
            ' otherwise CInt of the stored value is the index, so 1 selects the second entry.
            If drSysSetting("TimeReserveAft").ToString() = "0.30" Then
                cboAfterReserveTime.SelectedIndex = 0
            Else
                cboAfterReserveTime.SelectedIndex = CInt(drSysSetting("TimeReserveAft"))
            End If

            ' New field frm BizManager
            If drSysSetting("IsMemPurQtyPerDay").ToString() = "Y" Then
                chkIsMemPurQty.Checked = True
            Else
                chkIsMemPurQty.Checked = False
            End If

            If drSysSetting("IsAllowMemConTrx").ToString() = "Y" Then
                ChkIsMemConTrx.Checked = True
            Else
                ChkIsMemConTrx.Checked = False
            End If

            ' iMemDiscNStkPromoType maps 0 to the first radio button and 1 to the second, and any
            ' other number (for example 5) to the third. A null value fails in CInt and stops
            ' loading.
            If CInt(drSysSetting("iMemDiscNStkPromoType")) = 0 Then
                rgMemDiscNStkPromo1.Checked = True
            ElseIf CInt(drSysSetting("iMemDiscNStkPromoType")) = 1 Then
                rgMemDiscNStkPromo2.Checked = True
            Else
                rgMemDiscNStkPromo3.Checked = True
            End If

            ' The member-discount versus PWP choice uses the same three-way split: 0, 1, and
            ' anything else.
            If CInt(drSysSetting("iMemDiscNPWPType")) = 0 Then
                rgMemDiscNPWP1.Checked = True
            ElseIf CInt(drSysSetting("iMemDiscNPWPType")) = 1 Then
                rgMemDiscNPWP2.Checked = True
            Else
                rgMemDiscNPWP3.Checked = True
            End If

            If drSysSetting("sMemDiscNQtyDiscType") = "Y" Then
                chkMemDiscNQtyDisc.Checked = True
            Else
                chkMemDiscNQtyDisc.Checked = False
            End If

            If drSysSetting("sMemDiscNMixNMatchType") = "Y" Then
                chkMemDiscNMixNMatch.Checked = True
            Else
                chkMemDiscNMixNMatch.Checked = False
            End If

            If drSysSetting("sMemDiscNBuy1Free1Type") = "Y" Then
                chkMemDiscNBuy1Free1.Checked = True
            Else
                chkMemDiscNBuy1Free1.Checked = False
            End If

            ' The purchase-quantity limit is shown as text whether or not IsMemPurQtyPerDay is on.
            CboMemPurQty.Text = drSysSetting("MemPurQtyPerDay").ToString

            If drSysSetting("IsAllowAuditTrack").ToString() = "Y" Then
                cboAuditTrack.Checked = True
            Else
                cboAuditTrack.Checked = False
            End If

            If drSysSetting("IsKioskDisplayNotes").ToString() = "Y" Then
                chkKioskDisNotes.Checked = True
            Else
                chkKioskDisNotes.Checked = False
            End If
            ' KioskRefreshTime is stored counting from 1 while the combo counts from 0, hence the
            ' minus one: a stored 3 selects index 2.
            cboKioskRefreshTime.SelectedIndex = CInt(drSysSetting("KioskRefreshTime")) - 1

            If drSysSetting("IsVisibleButton").ToString() = "Y" Then
                chkVisibleButton.Checked = True
            Else
                chkVisibleButton.Checked = False
            End If

            'Min Price Control
            If drSysSetting("sUseMinPriceForMemDisc").ToString() = "Y" Then
                chkUseMinPrice.Checked = True
            Else
                chkUseMinPrice.Checked = False
            End If
            If drSysSetting("sMsgMemDiscExMinPrice").ToString() = "Y" Then
                chkAlertMinPriceMsg.Checked = True
            Else
                chkAlertMinPriceMsg.Checked = False
            End If

            'Check User Credit
            If drSysSetting("sCheckUserCredit").ToString() = "Y" Then
                chkUserCreditCrtl.Checked = True
            Else
                chkUserCreditCrtl.Checked = False
            End If
            If CInt(drSysSetting("iTypeCheckUserCredit")) = 0 Then
                rgCreditLimitOnHold.Checked = True
            Else
                rgCreditLimitOnPayment.Checked = True
            End If
            If drSysSetting("sCheckUserCreditOnHold").ToString() = "Y" Then
                chkUserCreditCrtlOnHold.Checked = True
            Else
                chkUserCreditCrtlOnHold.Checked = False
            End If

            'DepositType
            If drSysSetting("DepositType").ToString() = "0" Then
                rgDepositType0.Checked = True
            ElseIf drSysSetting("DepositType").ToString() = "1" Then
                rgDepositType1.Checked = True
            End If

            'Member Service Management
            If CInt(drSysSetting("sSMTrxType")) = 0 Then
                chkSMTrxType.Checked = True
            Else
                chkSMTrxType.Checked = False
            End If

            If drSysSetting("sSMItemPrompt").ToString() = "Y" Then
                chkSMPromptForItem.Checked = True
            Else
                chkSMPromptForItem.Checked = False
            End If

            If drSysSetting("sAlertMemDateIsDue").ToString() = "Y" Then
                chkAlertMemExpDate.Checked = True
            Else
                chkAlertMemExpDate.Checked = False
            End If

            If drSysSetting("sBlockMemDateIsDue").ToString() = "Y" Then
                chkBlockMemExpDate.Checked = True
            Else
                chkBlockMemExpDate.Checked = False
            End If

            If drSysSetting("sCheckHoldSale").ToString() = "Y" Then
                chkHoldSale.Checked = True
            Else
                chkHoldSale.Checked = False
            End If

            ' The business cut-off time is copied as the stored value's text form, with no
            ' parsing.
            BusinessCutOffTime.Text = drSysSetting("BusinessCutOffTime")

            If drSysSetting("sCheckClockOut").ToString() = "Y" Then
                chkClockOut.Checked = True
            Else
                chkClockOut.Checked = False
            End If

            ' Two parallel groups of card-track settings are loaded: the unprefixed sTrack and
            ' sField columns fill the cboTrack and cboUser controls, and the sM-prefixed columns
            ' below fill the cboMember controls.
            cboTrackNum.Text = drSysSetting("sTrackNum")
            cboUserStartedWith.Text = drSysSetting("sTrackStart")
            cboUserEndWith.Text = drSysSetting("sTrackEnd")
            cboUserColumn.Text = drSysSetting("sTrackColumn")
            cboColumnSeparator.Text = drSysSetting("sFieldSeparator")
            ' A manual read position of "0" counts as not set. The text box is then left untouched
            ' instead of showing 0, and the same applies to the end position.
            If drSysSetting("sManualReadFr").ToString() <> "0" Then
                txtManualReadFr.Text = drSysSetting("sManualReadFr").ToString()
            End If
            If drSysSetting("sManualReadTo").ToString() <> "0" Then
                txtManualReadTo.Text = drSysSetting("sManualReadTo").ToString()
            End If

            ' The credit-card track markers (start, end, number and name characters) are copied
            ' straight into their combos.
            cboCreditCardStart.Text = drSysSetting("cardStartChar")
            cboCreditCardEnd.Text = drSysSetting("cardEndChar")
            cboCardNumChar.Text = drSysSetting("cardNumChar")
            cboCardNameChar.Text = drSysSetting("cardNameChar")

            cboMemberTrackNum.Text = drSysSetting("sMTrackNum")
            cboMemberStartWith.Text = drSysSetting("sMTrackStart")
            cboMemberEndWith.Text = drSysSetting("sMTrackEnd")
            cboMemberColumn.Text = drSysSetting("sMTrackColumn")
            cboMemberFieldSeparator.Text = drSysSetting("sMFieldSeparator")
            ' This is the member-card counterpart of the manual read range, again skipping the
            ' value "0".
            If drSysSetting("sMManualReadFr").ToString() <> "0" Then
                txtMManualReadFr.Text = drSysSetting("sMManualReadFr").ToString()
            End If
            If drSysSetting("sMManualReadTo").ToString() <> "0" Then
                txtMManualReadTo.Text = drSysSetting("sMManualReadTo").ToString()
            End If

            If drSysSetting("IsMaskCardNum").ToString() = "Y" Then
                chkMaskCardNum.Checked = True
            Else
                chkMaskCardNum.Checked = False
            End If

            If drSysSetting("sOnlyAllowSwipe") = "Y" Then
                chkSwipeOnly.Checked = True
            Else
                chkSwipeOnly.Checked = False
            End If

            ' The CCTV enable flag is independent of the method. The two method checks below are
            ' separate tests, so a method other than "File" or "Printer" leaves both radio buttons
            ' cleared.
            If drSysSetting("IsEnableCCTV").ToString() = "Y" Then
                chkCCTVFile.Checked = True
            Else
                chkCCTVFile.Checked = False
            End If
            If drSysSetting("CCTVIntegrationMethod").ToString() = "File" Then
                rbCCTVFile.Checked = True
            Else
                rbCCTVFile.Checked = False
            End If
            If drSysSetting("CCTVIntegrationMethod").ToString() = "Printer" Then
                rbCCTVPrinter.Checked = True
            Else
                rbCCTVPrinter.Checked = False
            End If
            ' A blank logo path leaves whatever is already in txtLogoPicPath.
            If Not drSysSetting("LogoPicPath").ToString() = "" Then
                txtLogoPicPath.Text = drSysSetting("LogoPicPath").ToString()
            End If

            ' InCardMode 0, 1 and 2 select production, testing and rbInCardLifeStyle. Other
            ' numbers select none, and a null value throws in CInt.
            If CInt(drSysSetting("InCardMode")) = 0 Then
                rbInCardProduction.Checked = True
            ElseIf CInt(drSysSetting("InCardMode")) = 1 Then
                rbInCardTesting.Checked = True
            ElseIf CInt(drSysSetting("InCardMode")) = 2 Then
                rbInCardLifeStyle.Checked = True
            End If

            ' Turning GST on also enables the two compound-tax options. The Else branch only
            ' checks rbDisableGST and does not disable them, so they keep their current Enabled
            ' state.
            If drSysSetting("IsGSTEnable") = "Y" Then
                rbEnableGST.Checked = True
                rbTax1CompoundTax.Enabled = True
                rbTax1NonCompoundTax.Enabled = True
            Else
                rbDisableGST.Checked = True
            End If

            ' The compound-tax choice is loaded whether or not GST is enabled, and exactly one of
            ' the two buttons ends up checked.
            If drSysSetting("IsTax1CompoundTax").ToString() = "Y" Then
                rbTax1CompoundTax.Checked = True
            Else
                rbTax1NonCompoundTax.Checked = True
            End If

            If drSysSetting("IsUseDefaultTaxCode").ToString() = "Y" Then
                chkIsUseDefaultTaxCode.Checked = True
            Else
                chkIsUseDefaultTaxCode.Checked = False
            End If


            ' Credit sales is offered only when GalsaRo is the back end. Otherwise the option is
            ' forced off, relabelled and disabled.
            If DefaultSetting.IsGalsaRoAsBackend = True Then
                '----Show Credit Sales (Invoice)----
                If drSysSetting("IsEnableCreditSales").ToString() = "Y" Then
                    chkIsEnableCreditSales.Checked = True
                Else
                    chkIsEnableCreditSales.Checked = False
                End If
            Else
                ' On a non-GalsaRo back end this writes "N" into the bound system-setting row
                ' itself, not just the checkbox. So anything that later saves
                ' SysSettingBindingSource stores credit sales as off, whatever the database held
                ' before.
                drSysSetting("IsEnableCreditSales") = "N"
                ' The relabelled text tells the user why the option is greyed out. Checked is
                ' cleared before Enabled is turned off, so the box shows off as well as locked.
                chkIsEnableCreditSales.Text = "Enabled Credit  Sales (Invoice) - Applicable for GalsaRo Only"
                chkIsEnableCreditSales.Checked = False
                chkIsEnableCreditSales.Enabled = False
            End If

            If drSysSetting("IsNotAllowDecimalQty").ToString() = "Y" Then
                chkNowAllowDecimalQty.Checked = True
            Else
                chkNowAllowDecimalQty.Checked = False
            End If

            If drSysSetting("SSTManualActivation") = "Y" Then
                chkManualSSTActivation.Checked = True
            Else
                chkManualSSTActivation.Checked = False
            End If

            If drSysSetting("IsEnableSLT") = "Y" Then
                chkSLTEnable.Checked = True
            Else
                chkSLTEnable.Checked = False
            End If

            If drSysSetting("IsEnableSVT") = "Y" Then
                chkSVTEnable.Checked = True
            Else
                chkSVTEnable.Checked = False
            End If

            If drSysSetting("IsUseOfflineStockBalance") = "Y" Then
                chkOfflineStockBalance.Checked = True
            Else
                chkOfflineStockBalance.Checked = False
            End If

            If drSysSetting("IsPriceSSTExclusive") = "Y" Then
                chkIsPriceSSTExclusive.Checked = True
            Else
                chkIsPriceSSTExclusive.Checked = False
            End If

            ' The menu font size is assigned straight from the column. A value the editor cannot
            ' accept would throw here and end loading.
            edtMenuFontSize.Value = drSysSetting("MenuFontSize")

            ' The POS-server fields come from DefaultSetting, not from either settings row, so
            ' they show the values currently in DefaultSetting.
            chkIsPOSServer.Checked = DefaultSetting.IsPOSServer
            txtPOSServerClientSocketID.Text = DefaultSetting.POSServer_ClientSocketID
            txtPOSServerDBInstance.Text = DefaultSetting.POSServer_POSDatabaseInstance
            txtPOSServerDBName.Text = DefaultSetting.POSServer_POSDatabaseName
            txtPOSServerDBUserName.Text = DefaultSetting.POSServer_POSDatabaseUserName
            txtPOSServerDBPassword.Text = DefaultSetting.POSServer_POSDatabasePassword

            ' InCardServer "1" or "2" picks the server radio button; any other value leaves both
            ' as they were.
            If drSysSetting("InCardServer").ToString() = "1" Then
                rbInCardServer1.Checked = True
            ElseIf drSysSetting("InCardServer").ToString() = "2" Then
                rbInCardServer2.Checked = True
            End If

            ' gbInCardMode is shown only when the first IN-Card server is selected. The test reads
            ' the radio button rather than the column, so an unmatched InCardServer value follows
            ' the button's earlier state.
            If rbInCardServer1.Checked = True Then
                gbInCardMode.Visible = True
            Else
                gbInCardMode.Visible = False
            End If

            Dim dtTerminalSetting As DataTable
            Dim drTerminalSetting As DataRow
            ' The terminal row is found by the text in txtTerminal, so that box must be filled
            ' before this method runs. Only the first matching row is used below.
            dtTerminalSetting = FuncLib.OpenSql("Select * from SysTerminalSetting Where Terminal =" & FuncLib.stQuotedStr(txtTerminal.Text))
            If dtTerminalSetting.Rows.Count = 0 Then
                ' A terminal without a row yet (the wizard's save adds it) reads as a new row: empty
                ' text, zero amounts, no dates and no cash limit.
                dtTerminalSetting.Rows.Add(dtTerminalSetting.NewRow())
                For Each dc As DataColumn In dtTerminalSetting.Columns
                    ' Because of VB's single-line If form, the second If belongs to the first
                    ' Else. Text columns become "", Date columns are skipped and stay null, and
                    ' every other type gets 0.
                    If dc.DataType Is GetType(String) Then dtTerminalSetting.Rows(0)(dc) = "" Else If dc.DataType IsNot GetType(Date) Then dtTerminalSetting.Rows(0)(dc) = 0
                Next
                ' The cash-limit column is set again after the loop so the comparison below has a
                ' numeric value to work with even if the column is text and the loop left it
                ' empty.
                dtTerminalSetting.Rows(0)("TerminalCashLimitAlert") = "0"
            End If
            ' The first row is taken whether it came from the database or was just built above.
            ' Every later terminal field reads from this row.
            drTerminalSetting = dtTerminalSetting.Rows(0)
            If dtTerminalSetting.Rows.Count > 0 Then
                If drTerminalSetting("isDescription1").ToString() = "Y" Then
                    chkDescription1.Checked = True
                Else
                    chkDescription1.Checked = False
                End If
                If drTerminalSetting("IsPayClose").ToString() = "Y" Then
                    chkPayClose.Checked = True
                Else
                    chkPayClose.Checked = False
                End If
            End If

#Region "Load Drawer"
            ' Only a positive cash limit is shown as stored; zero or a negative value displays as
            ' 0. For example, 200 shows 200 and -50 shows 0.
            txtCashLimitAlert.Text = If(drTerminalSetting("TerminalCashLimitAlert") > 0, drTerminalSetting("TerminalCashLimitAlert"), 0)
            txtOpeningAmt.Text = drTerminalSetting("OpeningAmt").ToString()
            If drTerminalSetting("IsLinkDrawer").ToString() = "Y" Then
                chkLinkDrawer.Checked = True
            Else
                chkLinkDrawer.Checked = False
            End If
            cboDrawerCommand.Text = drTerminalSetting("DrawerCommand").ToString()
            cboDrawerPort.Text = drTerminalSetting("DrawerPort").ToString()
#End Region

#Region "Load Customer Display"
            txtDisplay1.Text = drTerminalSetting("Display1").ToString()
            txtDisplay2.Text = drTerminalSetting("Display2").ToString()
            If drTerminalSetting("IsLinkDisplay").ToString() = "Y" Then
                chkLinkDisplay.Checked = True
            Else
                chkLinkDisplay.Checked = False
            End If
            txtClose1.Text = drTerminalSetting("DisplayClose1").ToString()
            txtClose2.Text = drTerminalSetting("DisplayClose2").ToString()
            cboDisplayport.Text = drTerminalSetting("DisplayPort").ToString()
            ' DisplayLine1 and DisplayLine2 are used directly as combo indexes, so a stored 1
            ' selects the second line option. A value beyond the list's range throws.
            cboDisplayLine1.SelectedIndex = drTerminalSetting("DisplayLine1")
            cboDisplayLine2.SelectedIndex = drTerminalSetting("DisplayLine2")
            '----New Display --------
            cboDisPoolManual.Checked = If(drTerminalSetting("sDisplayManualSetting").ToString = "Y", True, False)
            cboBaudRate.Text = drTerminalSetting("sDisplayBaudRate").ToString
            cboDataBit.Text = drTerminalSetting("sDisplayDataBit").ToString
            cboStopBit.Text = drTerminalSetting("sDisplayStopBit").ToString
            cboDisplayParity.Text = drTerminalSetting("sDisplayParity").ToString
            '----End New Display ----
#End Region

#Region "Load General"
            ' In basic retail mode the startup combo has three entries, mapped from the stored
            ' codes 0, 1 and 3. A stored 2 changes nothing. In the other mode the stored code is
            ' the index itself.
            If frmLogin.sBasicRetail Then
                ' The string is compared with a number, so VB converts it numerically. A
                ' non-numeric value throws and loading stops; "03" and "3" both match code 3.
                If drTerminalSetting("StartupScreen").ToString() = 0 Then
                    cboStartupScreen.SelectedIndex = 0
                ElseIf drTerminalSetting("StartupScreen").ToString() = 1 Then
                    cboStartupScreen.SelectedIndex = 1
                ElseIf drTerminalSetting("StartupScreen").ToString() = 3 Then
                    cboStartupScreen.SelectedIndex = 2
                End If
            Else
                cboStartupScreen.SelectedIndex = drTerminalSetting("StartupScreen").ToString()
            End If
            ' ReceiptPrinting 0, 1 and 2 select don't print, print after pay and print after scan.
            ' Other codes leave the radio buttons unchanged.
            If drTerminalSetting("ReceiptPrinting").ToString() = 0 Then
                rbDontPrint.Checked = True
            ElseIf drTerminalSetting("ReceiptPrinting").ToString() = 1 Then
                rbPrintAfterPay.Checked = True
            ElseIf drTerminalSetting("ReceiptPrinting").ToString() = 2 Then
                rbPrintAfterScan.Checked = True
            End If
            chkEnablePrintCut.Checked = If(drTerminalSetting("IsScanPrintCut").ToString = "Y", True, False)
            ' The paper-feed amount and the cut flag above apply to the print-after-scan path.
            edtPaperFeed.Text = drTerminalSetting("ScanPaperFeed").ToString
            If drTerminalSetting("ShutDownWin").ToString() = "Y" Then
                chkShutDown.Checked = True
            Else
                chkShutDown.Checked = False
            End If
            If drTerminalSetting("AutoLockUser").ToString() = "Y" Then
                chkAutoUser.Checked = True
            Else
                chkAutoUser.Checked = False
            End If
            cboCatPrinter.Text = drTerminalSetting("Printer").ToString()
            If drTerminalSetting("IsLinkScreenDisplay").ToString() = "Y" Then
                chkdisplayscreen.Checked = True
            Else
                chkdisplayscreen.Checked = False
            End If

            If drTerminalSetting("IsUseScreenDisplay2").ToString() = "Y" Then
                chkUseNewScreenDisplay.Checked = True
            Else
                chkUseNewScreenDisplay.Checked = False
            End If

            ' DisplayPosition "0" means left; any other value, including empty, means right.
            If drTerminalSetting("DisplayPosition").ToString() = "0" Then
                rbleft.Checked = True
            Else
                rbright.Checked = True
            End If

            If drTerminalSetting("GHLIsLink").ToString() = "Y" Then
                GHLCreditCardLink.Checked = True
            Else
                GHLCreditCardLink.Checked = False
            End If
            ' The GHL card terminal's serial port settings are copied as text, one column per
            ' combo.
            GHLComPort.Text = drTerminalSetting("GHLComPortName").ToString()
            GHLBaudRate.Text = drTerminalSetting("GHLComPortBaudRate").ToString()
            GHLDataBits.Text = drTerminalSetting("GHLComPortDataBits").ToString()
            GHLStopBits.Text = drTerminalSetting("GHLComPortStopBits").ToString()
            GHLParity.Text = drTerminalSetting("GHLComPortParity").ToString()
            GHLFlowControl.Text = drTerminalSetting("GHLComPortFlowControl").ToString()
            GHLBankCharges.Text = Convert.ToDouble(drTerminalSetting("GHLBankCharges")).ToString()
            GHLTransactionResponseTimeout.Text = Convert.ToDouble(drTerminalSetting("GHLTransactionResponseTimeOut")).ToString()
            GHLLinkToBank.Text = drTerminalSetting("GHLLinkToBank").ToString()

            Dim dtGHLCardType As New DataTable
            ' The column aliases become the grid's visible captions. Rows are ordered by card type
            ' ID and are not filtered by terminal.
            dtGHLCardType = FuncLib.OpenSql("Select GHLCardTypeID as [GHL Card Type ID], GHLCardTypeDesc as [GHL Card Type Desc], CardAccount as [Card Account] From AcGHLCardType Order By GHLCardTypeID ")
            gvGHLCardType.DataSource = dtGHLCardType

            If drTerminalSetting("TimeAttendLoginPwdType").ToString() = "Y" Then
                chkTALoginPwdType.Checked = True
            Else
                chkTALoginPwdType.Checked = False
            End If

            If drTerminalSetting("IsAdvTimeAttendType").ToString() = "Y" Then
                chkTAType.Checked = True
            Else
                chkTAType.Checked = False
            End If
            If drTerminalSetting("IsKioskVisibleQty").ToString() = "Y" Then
                chkEnqQty.Checked = True
            Else
                chkEnqQty.Checked = False
            End If

            If drTerminalSetting("IsEnableFingerPrintDevice").ToString() = "Y" Then
                chkFingerPrint.Checked = True
            Else
                chkFingerPrint.Checked = False
            End If

            If drTerminalSetting("sPromptMultiReceiptRep").ToString() = "Y" Then
                chkShowMultiReceiptFormat.Checked = True
            Else
                chkShowMultiReceiptFormat.Checked = False
            End If

            'Print (Duplicate / Triplicate) Slip After Payment
            rbPrintAfterScan_CheckedChanged(Nothing, Nothing)

            If drTerminalSetting("sIsUseFloorPlan").ToString() = "Y" Then
                chkUseFloorPlan.Checked = True
            Else
                chkUseFloorPlan.Checked = False
            End If

            If drTerminalSetting("sIsOpenDrawerAfterOpen").ToString() = "Y" Then
                chkOpenDrawerAfterOpen.Checked = True
            Else
                chkOpenDrawerAfterOpen.Checked = False
            End If

            If drTerminalSetting("sIsOpenDrawerAfterClose").ToString() = "Y" Then
                chkOpenDrawerAfterClose.Checked = True
            Else
                chkOpenDrawerAfterClose.Checked = False
            End If

            If drTerminalSetting("sIsPrintDailySummary").ToString() = "Y" Then
                chkDailySummary.Checked = True
            Else
                chkDailySummary.Checked = False
            End If

            If drTerminalSetting("sIsPrintDailycollection").ToString() = "Y" Then
                chkDailyCollection.Checked = True
            Else
                chkDailyCollection.Checked = False
            End If

            If drTerminalSetting("sIsPrintDailyDetail").ToString() = "Y" Then
                chkDailyDetail.Checked = True
            Else
                chkDailyDetail.Checked = False
            End If

            If drTerminalSetting("IsCloseCounterPrint").ToString() = "Y" Then
                chkPrintCloseCounterSlip.Checked = True
            Else
                chkPrintCloseCounterSlip.Checked = False
            End If

            ' The daily-detail sort keys are stored as combo indexes: 0 selects the first ordering
            ' option. An index beyond the list throws.
            cboOrderBy.SelectedIndex = CInt(drTerminalSetting("iDailyDetailOrderBy"))
            cboThenby.SelectedIndex = CInt(drTerminalSetting("iDailyDetailThenBy"))

            If drTerminalSetting("sIsPrintRefund").ToString() = "Y" Then
                chkPrintRefund.Checked = True
            Else
                chkPrintRefund.Checked = False
            End If

            If drTerminalSetting("sIsUseCashCount").ToString() = "Y" Then
                chkCashCount.Checked = True
            Else
                chkCashCount.Checked = False
            End If

            If drTerminalSetting("IsForceCashCount").ToString() = "Y" Then
                chkCompulsoryCashCount.Checked = True
            Else
                chkCompulsoryCashCount.Checked = False
            End If

            If drTerminalSetting("sIsPrintCashCount").ToString() = "Y" Then
                chkPrintCashCount.Checked = True
            Else
                chkPrintCashCount.Checked = False
            End If

            ' The counter opening amount is shown as the stored value converted to text, so its
            ' format follows the column's type.
            txtCounterOpenAmount.Text = CStr(drTerminalSetting("CounterOpenAmount"))

            If drTerminalSetting("sIsPrintEOD").ToString() = "Y" Then
                chkPrintEOD.Checked = True
            Else
                chkPrintEOD.Checked = False
            End If

            If drTerminalSetting("IsUseCashDrawerCommand").ToString() = "Y" Then
                chkUseCashDrawerCommand.Checked = True
            Else
                chkUseCashDrawerCommand.Checked = False
            End If

            ' The manual display setting's CheckedChanged handler is run by hand, after the serial
            ' fields are filled, so its dependent controls match the loaded checkbox.
            cboDisPoolManual_CheckedChanged(Nothing, Nothing)
#End Region

#Region "Load InCard"
            txtInCardTerminalId.Text = drTerminalSetting("InCardTerminalId").ToString()
            txtInCardSecureCode.Text = drTerminalSetting("InCardSecureCode").ToString()
            ' A non-empty secure code marks the terminal as registered. The IDs and mode choice
            ' are then locked, the code itself is hidden, the label shows Activated and
            ' registration is turned off. An empty code leaves all of these as they are.
            If drTerminalSetting("InCardSecureCode").ToString() <> "" Then
                txtInCardMerchantId.Enabled = False
                txtInCardTerminalId.Enabled = False
                txtInCardSecureCode.Visible = False
                lblInCardSecureCode.Visible = False
                rbInCardLifeStyle.Enabled = False
                rbInCardProduction.Enabled = False
                rbInCardTesting.Enabled = False
                lblInCardActivate.Text = "Activated"
                lblInCardActivate.ForeColor = Color.Green
                btnInCardRegister.Enabled = False
            End If
#End Region

#Region "Load Setting"
            'Load IN-Card Mifare Port
            cboMifareComPort.Text = drTerminalSetting("MifareComPortName")

            Dim PrinterDefault As Object

            Dim pd As Printing.PrintDocument = New Printing.PrintDocument()
            PrinterDefault = pd.PrinterSettings.PrinterName
            ' Every installed printer name is appended to cboPrinter. The following SelectedIndex
            ' = 0 needs at least one printer installed, or it throws.
            For Each PrinterDefault In Printing.PrinterSettings.InstalledPrinters
                cboPrinter.Items.Add(PrinterDefault)
            Next
            cboPrinter.SelectedIndex = 0

            ' The stored CCTV printer name then replaces the first-printer selection, and the file
            ' name goes to beFile.
            cboPrinter.Text = drSysSetting("CCTVPrinterName").ToString
            beFile.Text = drSysSetting("CCTVMonitorFileName").ToString

            If drSysSetting("IsBillDisc").ToString() = "Y" Then
                chkBillDiscount.Checked = True
            Else
                chkBillDiscount.Checked = False
            End If

            If drSysSetting("BillDiscExclItemDisc").ToString() = "Y" Then
                chkBillDiscExclItemDisc.Checked = True
            Else
                chkBillDiscExclItemDisc.Checked = False
            End If

            'TradeIn
            If drSysSetting("IsAllowTradeIn").ToString() = "Y" Then
                chkAllowTradeIn.Checked = True
            Else
                chkAllowTradeIn.Checked = False
            End If

            If drSysSetting("IsKeepIncompleteSales").ToString() = "Y" Then
                ChkInCompleteSales.Checked = True
            Else
                ChkInCompleteSales.Checked = False
            End If

            'Point exclude redeem
            If drSysSetting("InCardPointExcRedeem").ToString() = "Y" Then
                chkincardPointExcludeRedeem.Checked = True
            Else
                chkincardPointExcludeRedeem.Checked = False
            End If

            'In Card Request log
            If drSysSetting("IsEnableINCardAPILog").ToString() = "Y" Then
                chkEnableINCardAPIRequestLog.Checked = True
            Else
                chkEnableINCardAPIRequestLog.Checked = False
            End If

            ' The IN-Card request time is shown as the stored value's text.
            txtInCardRequestTime.Text = drSysSetting("IncardRequestTime").ToString()
            'Print Point Reddemption
            If drTerminalSetting("sIsPrintPointRedemption").ToString() = "Y" Then
                chkPrnPointRedemption.Checked = True
            Else
                chkPrnPointRedemption.Checked = False
            End If
            'Merchant Slip
            If drTerminalSetting("IsPrinteWalletSlip").ToString() = "Y" Then
                chkEwalletMerchantSlip.Checked = True
            Else
                chkEwalletMerchantSlip.Checked = False
            End If
            'Point
            cboPointMethod.SelectedIndex = frmMain.NewSmartInCard.FIncardPointMethod - 1
#End Region

#Region "Load EIS"
            ' The EIS link flag and its serial port settings are read from the terminal row in the
            ' same way as the GHL port.
            chkEISLink.Checked = If(drTerminalSetting("EISIsLink").ToString() = "Y", True, False)
            cboEISComport.Text = drTerminalSetting("EISComPortName").ToString()
            cboEISBaudRate.Text = drTerminalSetting("EISComPortBaudRate").ToString()
            cboEISDataBits.Text = drTerminalSetting("EISComPortDataBits").ToString()
            cboEISStopBits.Text = drTerminalSetting("EISComPortStopBits").ToString()
            cboEISParity.Text = drTerminalSetting("EISComPortParity").ToString()
#End Region

            'Credit Card Print Duplicate
            If drTerminalSetting("CreditCardPrintDuplicate").ToString() = "Y" Then
                chkCreditCardPrintDuplicate.Checked = True
            Else
                chkCreditCardPrintDuplicate.Checked = False
            End If

            'Fasspay
            cboFassPayComport.Text = drTerminalSetting("FasspayComport")
            If drTerminalSetting("IsPrintFassPaySlip").ToString() = "Y" Then
                chkPrintFassPayMpos.Checked = True
            Else
                chkPrintFassPayMpos.Checked = False
            End If

            'Touch N Go Offline 
            cboTouchNGoComport.Text = drTerminalSetting("TouchNGOPortName").ToString()
            txtTouchNGoAccessCode.Text = drTerminalSetting("TouchNGOAccessCode").ToString()
            txtTouchNGoTerminalID.Text = drTerminalSetting("TouchNGOTerminalID").ToString()

            ' These two timestamps go into form fields rather than controls. A null column,
            ' including the null left in a freshly built terminal row, is replaced by a fixed
            ' fallback timestamp.
            If Not IsDBNull(drTerminalSetting("RMSTouchNGOLastSAMMariesDate")) Then
                RMSTouchNGOLastSAMMariesDate = CDate(drTerminalSetting("RMSTouchNGOLastSAMMariesDate"))
            Else
                RMSTouchNGOLastSAMMariesDate = CDate("2001-01-01 12:00:00.000")
            End If
            If Not IsDBNull(drTerminalSetting("RMSTouchNGOLastTransactionDate")) Then
                RMSTouchNGOLastTransactionDate = CDate(drTerminalSetting("RMSTouchNGOLastTransactionDate"))
            Else
                RMSTouchNGOLastTransactionDate = CDate("2001-01-01 12:00:00.000")
            End If

            'Touch N Go RMS
            cboRMSTouchNGoComport.Text = drTerminalSetting("RMSTouchNGOPortName").ToString()
            If drTerminalSetting("IsPrinteWalletSlip").ToString() = "Y" Then
                chkEwalletMerchantSlip.Checked = True
            Else
                chkEwalletMerchantSlip.Checked = False
            End If

            'Weighing
            cboWeighingModel.Text = drTerminalSetting("WeighingMachineModel")

            'Report 
            If drTerminalSetting("IsPrintReportInDotMatrix").ToString() = "Y" Then
                chkPrintInDotMatrix.Checked = True
            Else
                chkPrintInDotMatrix.Checked = False
            End If

            cboRevenueCOMPort.Text = drTerminalSetting("RevenueTerminalComPort")

        Catch ex As Exception
            ' Errors are reported with code 50058 and the exception message and are not rethrown.
            ' The wizard stays open with whatever was loaded before the failure.
            CatchError(50058, "Error Loading Setting", ex.Message)
        End Try
    End Sub
End Class
