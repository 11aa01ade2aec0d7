Imports DevExpress.XtraEditors

''' <summary>
''' Routes a form to the styling routine for the chosen theme by matching the form's Name. The class
''' holds no state, only one shared method, so each call is independent of earlier ones.
''' </summary>
Public Class ThemeManager

    ''' <summary>
    ''' SelectedTheme must be exactly "Caring" or "Big". Any other value matches no branch and
    ''' leaves the form untouched without raising an error. That includes an empty string, and
    ''' Nothing, which VB string comparison treats as empty. frm is read only after a theme matches,
    ''' so a Nothing form throws NullReferenceException only when one of these two themes is
    ''' selected. A form whose Name appears in neither list is also left as it is.
    ''' </summary>
    Public Shared Sub ChangeTheme(ByVal SelectedTheme As String, ByVal frm As Form)
        ' Theme names are compared as whole strings, so a value like "Caring " with a trailing
        ' space falls through to no styling. Case handling follows the file's Option Compare
        ' setting.
        If SelectedTheme = "Caring" Then
            ' Dispatch is on the form's Name property, not its type. Renaming a form in the
            ' designer, or changing Name at run time, silently drops it out of theming unless the
            ' string here changes too. Each name appears once per theme, so branch order does not
            ' affect results. A duplicated name would only ever reach its first branch.
            If frm.Name = "frmLogin" Then
                ' Unlike every other branch, this routine is called without frm, so the instance
                ' passed in is not handed to it. Moving to a routine that takes the form means
                ' changing this call as well.
                CaringTheme.LoadThemefrmLogin()
            ElseIf frm.Name = "frmMain" Then
                ' frm is handed on as the same Form instance the caller holds, so whatever the
                ' routine changes shows on the live form. This method sets nothing on the form
                ' itself and returns no sign of which branch ran, so a caller cannot tell whether
                ' any styling happened.
                CaringTheme.LoadThemefrmMain(frm)
            ElseIf frm.Name = "frmActivateProductSelection" Then
                ' Each test is a whole-string equality, never a prefix or substring test. A form
                ' named "frmActivateProductSelectionNew" would fail this branch and every later
                ' one, and it would stay unstyled.
                CaringTheme.LoadThemefrmActivateProductSelection(frm)
            ElseIf frm.Name = "frmBackup" Then
                ' Only forms whose Name exactly equals one of the literals in this chain reach a
                ' CaringTheme routine. A form that sets its Name in code must set it before this
                ' method is called, or it is matched under its earlier Name.
                CaringTheme.LoadThemefrmBackup(frm)
            ElseIf frm.Name = "frmBankInRecon" Then
                ' "frmBankInRecon" and "frmBankInReconDetails" share a prefix, yet a form named
                ' "frmBankInReconDetails" fails this test and reaches only the next branch,
                ' because the comparison needs full equality.
                CaringTheme.LoadThemefrmBankInRecon(frm)
            ElseIf frm.Name = "frmBankInReconDetails" Then
                CaringTheme.LoadThemefrmBankInReconDetails(frm)
            ElseIf frm.Name = "frmBarcodeLabel" Then
                CaringTheme.LoadThemefrmBarcodeLabel(frm)
            ElseIf frm.Name = "frmCashCount" Then
                ' With "Caring" selected, the name is tested against each condition in turn until
                ' one is equal. A form not listed, such as one named "frmQty2", is therefore
                ' compared against every name in this chain before the method ends without effect.
                CaringTheme.LoadThemefrmCashCount(frm)
            ElseIf frm.Name = "frmChangePassword" Then
                CaringTheme.LoadThemefrmChangePassword(frm)
            ElseIf frm.Name = "frmCloseCounter" Then
                CaringTheme.LoadThemefrmCloseCounter(frm)
            ElseIf frm.Name = "frmCloseCounterOption" Then
                ' "frmCloseCounter" and "frmCloseCounterOption" are separate forms with separate
                ' routines. Styling one never touches the other, even though the names overlap.
                CaringTheme.LoadThemefrmCloseCounterOption(frm)
            ElseIf frm.Name = "frmCloseShift" Then
                CaringTheme.LoadThemefrmCloseShift(frm)
            ElseIf frm.Name = "frmConfirmDialog" Then
                ' The dialog-style names here and below ("frmConfirmDialog", "frmDialog",
                ' "frmErrorDialog", "frmTrxDialog", "frmTrxWarningDialog") each call their own
                ' routine. No branch catches a family of names, so a new dialog form needs its own
                ' entry.
                CaringTheme.LoadThemefrmConfirmDialog(frm)
            ElseIf frm.Name = "frmCshInOut" Then
                CaringTheme.LoadThemefrmCshInOut(frm)
            ElseIf frm.Name = "frmCustomerEnq2" Then
                ' Digits are part of the match. This branch fires only for exactly
                ' "frmCustomerEnq2", so a form named "frmCustomerEnq" or "frmCustomerEnq3" reaches
                ' no routine. The same holds for "frmDisplay2" and "frmKiosk2" below.
                CaringTheme.LoadThemefrmCustomerEnq2(frm)
            ElseIf frm.Name = "frmCustomerLookup" Then
                CaringTheme.LoadThemefrmCustomerLookup(frm)
            ElseIf frm.Name = "frmDialog" Then
                CaringTheme.LoadThemefrmDialog(frm)
            ElseIf frm.Name = "frmDiscount" Then
                CaringTheme.LoadThemefrmDiscount(frm)
            ElseIf frm.Name = "frmDisplay2" Then
                CaringTheme.LoadThemefrmDisplay2(frm)
            ElseIf frm.Name = "frmErrorDialog" Then
                CaringTheme.LoadThemefrmErrorDialog(frm)
            ElseIf frm.Name = "frmFullTaxInvoice" Then
                CaringTheme.LoadThemefrmFullTaxInvoice(frm)
            ElseIf frm.Name = "frmHoldSaleOption" Then
                CaringTheme.LoadThemefrmHoldSaleOption(frm)
            ElseIf frm.Name = "frmKiosk2" Then
                ' "frmKiosk2" and "frmKioskDetail" appear only in this chain. With "Big" selected,
                ' both keep their default look.
                CaringTheme.LoadThemefrmKiosk2(frm)
            ElseIf frm.Name = "frmKioskDetail" Then
                CaringTheme.LoadThemefrmKioskDetail(frm)
            ElseIf frm.Name = "frmLookup" Then
                CaringTheme.LoadThemefrmLookup(frm)
            ElseIf frm.Name = "frmMagentoProductBalanceBuffer" Then
                CaringTheme.LoadThemefrmMagentoProductBalanceBuffer(frm)
            ElseIf frm.Name = "frmMallMember" Then
                CaringTheme.LoadThemefrmMallMember(frm)
            ElseIf frm.Name = "frmOpenCounter" Then
                CaringTheme.LoadThemefrmOpenCounter(frm)
            ElseIf frm.Name = "frmOpenShift" Then
                CaringTheme.LoadThemefrmOpenShift(frm)
            ElseIf frm.Name = "frmOrderInfo" Then
                CaringTheme.LoadThemefrmOrderInfo(frm)
            ElseIf frm.Name = "frmPassword" Then
                CaringTheme.LoadThemefrmPassword(frm)
            ElseIf frm.Name = "frmPayment" Then
                ' "frmPayment" is one of the few forms styled under both themes. In the "Big"
                ' chain its branch sits near the end rather than in name order, so look down the
                ' whole list when checking whether a form is covered.
                CaringTheme.LoadThemefrmPayment(frm)
            ElseIf frm.Name = "frmPreviewReport" Then
                CaringTheme.LoadThemefrmPreviewReport(frm)
            ElseIf frm.Name = "frmPrice" Then
                CaringTheme.LoadThemefrmPrice(frm)
            ElseIf frm.Name = "frmPromotionAvailable" Then
                CaringTheme.LoadThemefrmPromotionAvailable(frm)
            ElseIf frm.Name = "frmPromotionAvailableDetail" Then
                ' "frmPromotionAvailable" and "frmPromotionAvailableDetail" pass different forms
                ' to different routines. Which one runs depends only on the exact Name.
                CaringTheme.LoadThemefrmPromotionAvailableDetail(frm)
            ElseIf frm.Name = "frmPromotionDetail" Then
                CaringTheme.LoadThemefrmPromotionDetail(frm)
            ElseIf frm.Name = "frmPromotionUpsell" Then
                CaringTheme.LoadThemefrmPromotionUpsell(frm)
            ElseIf frm.Name = "frmQty" Then
                ' Worked case: with SelectedTheme "Caring" and Name "frmQty", the chain stops here
                ' and calls the matching routine. With SelectedTheme "Big" and the same form, the
                ' inner chain has no "frmQty" entry, so nothing is called.
                CaringTheme.LoadThemefrmQty(frm)
            ElseIf frm.Name = "frmReferralLookup" Then
                CaringTheme.LoadThemefrmReferralLookup(frm)
            ElseIf frm.Name = "frmRefund" Then
                ' "frmRefund", "frmRefundReason" and "frmRefundReasonByItem" are three separate
                ' equality tests. Each form reaches only its own routine.
                CaringTheme.LoadThemefrmRefund(frm)
            ElseIf frm.Name = "frmRefundReason" Then
                CaringTheme.LoadThemefrmRefundReason(frm)
            ElseIf frm.Name = "frmRefundReasonByItem" Then
                CaringTheme.LoadThemefrmRefundReasonByItem(frm)
            ElseIf frm.Name = "frmReprintReceipt" Then
                CaringTheme.LoadThemefrmReprintReceipt(frm)
            ElseIf frm.Name = "frmRetrieve" Then
                CaringTheme.LoadThemefrmRetrieve(frm)
            ElseIf frm.Name = "frmRevenueManualApproval" Then
                CaringTheme.LoadThemefrmRevenueManualApproval(frm)
            ElseIf frm.Name = "frmRevenueTerminal" Then
                CaringTheme.LoadThemefrmRevenueTerminal(frm)
            ElseIf frm.Name = "frmSalesPersonLookup" Then
                CaringTheme.LoadThemefrmSalesPersonLookup(frm)
            ElseIf frm.Name = "frmstockLookup" Then
                ' This literal has a lowercase "s" after "frm". Under the default binary
                ' comparison, a form whose Name is "frmStockLookup" would not equal it and would
                ' fall through to no styling. The literal and the form's Name must agree letter
                ' for letter.
                CaringTheme.LoadThemefrmstockLookup(frm)
            ElseIf frm.Name = "frmSurvey" Then
                CaringTheme.LoadThemefrmSurvey(frm)
            ElseIf frm.Name = "frmSwapCard" Then
                CaringTheme.LoadThemefrmSwapCard(frm)
            ElseIf frm.Name = "frmTrxDialog" Then
                CaringTheme.LoadThemefrmTrxDialog(frm)
            ElseIf frm.Name = "frmTrxWarningDialog" Then
                CaringTheme.LoadThemefrmTrxWarningDialog(frm)
            ElseIf frm.Name = "frmUserLock" Then
                ' The entries above run mostly in alphabetical order and those below are grouped
                ' by feature. A name missing from the alphabetical run may still appear further
                ' down, so search the whole chain before adding a branch.
                CaringTheme.LoadThemefrmUserLock(frm)
            ElseIf frm.Name = "frmGHLPaySysECRPayment" Then
                ' From here to the end of this chain, most names also appear in the "Big" chain,
                ' each calling a routine with the same suffix on the other class. Renaming one of
                ' these forms means editing both chains.
                CaringTheme.LoadThemefrmGHLPaySysECRPayment(frm)
            ElseIf frm.Name = "frmInCardChangePassword" Then
                CaringTheme.LoadThemefrmInCardChangePassword(frm)
            ElseIf frm.Name = "frmInCardCheckBalance" Then
                CaringTheme.LoadThemefrmInCardCheckBalance(frm)
            ElseIf frm.Name = "frmInCardCRRedeem" Then
                CaringTheme.LoadThemefrmInCardCRRedeem(frm)
            ElseIf frm.Name = "frmIncardCustomer" Then
                ' The card names mix casing: "frmIncardCustomer", "frmIncardProcess" and
                ' "frmIncardStampRedeem" use a lowercase "c", while the rest use "InCard". Each
                ' literal must match its form's Name exactly, and the same spellings recur in the
                ' "Big" chain.
                CaringTheme.LoadThemefrmIncardCustomer(frm)
            ElseIf frm.Name = "frmInCardFullInfo" Then
                CaringTheme.LoadThemefrmInCardFullInfo(frm)
            ElseIf frm.Name = "frmInCardMemberSearch" Then
                CaringTheme.LoadThemefrmInCardMemberSearch(frm)
            ElseIf frm.Name = "frmInCardPassword" Then
                CaringTheme.LoadThemefrmInCardPassword(frm)
            ElseIf frm.Name = "frmInCardPointHistory" Then
                CaringTheme.LoadThemefrmInCardPointHistory(frm)
            ElseIf frm.Name = "frmIncardProcess" Then
                CaringTheme.LoadThemefrmIncardProcess(frm)
            ElseIf frm.Name = "frmInCardProcessConfirmation" Then
                ' "frmIncardProcess" and "frmInCardProcessConfirmation" differ in more than a
                ' suffix, including the casing of "card". A maintainer renaming either must keep
                ' the literal and the form's Name identical.
                CaringTheme.LoadThemefrmInCardProcessConfirmation(frm)
            ElseIf frm.Name = "frmInCardRedeem" Then
                CaringTheme.LoadThemefrmInCardRedeem(frm)
            ElseIf frm.Name = "frmInCardRegistration" Then
                CaringTheme.LoadThemefrmInCardRegistration(frm)
            ElseIf frm.Name = "frmIncardStampRedeem" Then
                CaringTheme.LoadThemefrmIncardStampRedeem(frm)
            ElseIf frm.Name = "frmInCardUpdateEmail" Then
                CaringTheme.LoadThemefrmInCardUpdateEmail(frm)
            ElseIf frm.Name = "frmInCardUploadSale" Then
                CaringTheme.LoadThemefrmInCardUploadSale(frm)
            ElseIf frm.Name = "frmInCardVerifyMember" Then
                CaringTheme.LoadThemefrmInCardVerifyMember(frm)
            ElseIf frm.Name = "frmInCardVoucherRedeem" Then
                CaringTheme.LoadThemefrmInCardVoucherRedeem(frm)
            ElseIf frm.Name = "frmInCardVoucherRedeemList" Then
                CaringTheme.LoadThemefrmInCardVoucherRedeemList(frm)
            ElseIf frm.Name = "frmInCardVoucherRedeemMultiple" Then
                ' The three voucher redeem names differ only by their ending. Each reaches only
                ' the routine written for it.
                CaringTheme.LoadThemefrmInCardVoucherRedeemMultiple(frm)
            ElseIf frm.Name = "frmHDSDeliveryOrderDetail" Then
                CaringTheme.LoadThemefrmHDSDeliveryOrderDetail(frm)
            ElseIf frm.Name = "frmHDSNewDeliveryOrder" Then
                CaringTheme.LoadThemefrmHDSNewDeliveryOrder(frm)
            ElseIf frm.Name = "frmHomeDeliveryServiceOrder" Then
                CaringTheme.LoadThemefrmHomeDeliveryServiceOrder(frm)
            ElseIf frm.Name = "frmPopUpHomeDeliveryServiceSelection" Then
                ' The delivery pop-up and order screens from here to the upload entry also have
                ' branches under "Big", so styling for them changes with the selected theme.
                CaringTheme.LoadThemefrmPopUpHomeDeliveryServiceSelection(frm)
            ElseIf frm.Name = "frmPopUpAddressInfo" Then
                CaringTheme.LoadThemefrmPopUpAddressInfo(frm)
            ElseIf frm.Name = "frmPopupLalamoveInsertDeliveryFee" Then
                CaringTheme.LoadThemefrmPopupLalamoveInsertDeliveryFee(frm)
            ElseIf frm.Name = "frmPopupLalamoveTimerSetting" Then
                CaringTheme.LoadThemefrmPopupLalamoveTimerSetting(frm)
            ElseIf frm.Name = "frmPopUpOrderSelectionForDelivery" Then
                CaringTheme.LoadThemefrmPopUpOrderSelectionForDelivery(frm)
            ElseIf frm.Name = "frmLalamoveDeliveryOrder" Then
                CaringTheme.LoadThemefrmLalamoveDeliveryOrder(frm)
            ElseIf frm.Name = "frmLalamoveDeliveryOrderDetail" Then
                CaringTheme.LoadThemefrmLalamoveDeliveryOrderDetail(frm)
            ElseIf frm.Name = "frmLalamoveNewDeliveryOrder" Then
                CaringTheme.LoadThemefrmLalamoveNewDeliveryOrder(frm)
            ElseIf frm.Name = "frmSmartXilnexUploadSale" Then
                CaringTheme.LoadThemefrmSmartXilnexUploadSale(frm)
            ElseIf frm.Name = "frmRMSCashInput" Then
                CaringTheme.LoadThemefrmRMSCashInput(frm)
            ElseIf frm.Name = "frmSmartRMSList" Then
                ' The two list and process screens here are separate branches. A form used for
                ' both purposes under one Name would reach only the routine for that Name.
                CaringTheme.LoadThemefrmSmartRMSList(frm)
            ElseIf frm.Name = "frmSmartRMSProcess" Then
                CaringTheme.LoadThemefrmSmartRMSProcess(frm)
            ElseIf frm.Name = "frmMagentoOnlineExchangeScan" Then
                CaringTheme.LoadThemefrmMagentoOnlineExchangeScan(frm)
            ElseIf frm.Name = "frmMagentoOnlineOrder" Then
                CaringTheme.LoadThemefrmMagentoOnlineOrder(frm)
            ElseIf frm.Name = "frmRazerPay" Then
                ' The payment-link screens in this group are also listed under "Big". With either
                ' theme selected, a Name matching one of them reaches exactly one routine.
                CaringTheme.LoadThemefrmRazerPay(frm)
            ElseIf frm.Name = "frmRazerPayProcess" Then
                CaringTheme.LoadThemefrmRazerPayProcess(frm)
            ElseIf frm.Name = "frmRazerDirectPaymentLink" Then
                CaringTheme.LoadThemefrmRazerDirectPaymentLink(frm)
            ElseIf frm.Name = "frmRazerEditPaymentLinkPopup" Then
                CaringTheme.LoadThemefrmRazerEditPaymentLinkPopup(frm)
            ElseIf frm.Name = "frmRazerMoreFunctionPopup" Then
                CaringTheme.LoadThemefrmRazerMoreFunctionPopup(frm)
            ElseIf frm.Name = "frmPrintPrescription" Then
                ' The prescription forms are listed only here. With "Big" selected they match
                ' nothing and keep their default look.
                CaringTheme.LoadThemefrmPrintPrescription(frm)
            ElseIf frm.Name = "frmPrescriptionSelectStock" Then
                CaringTheme.LoadThemefrmPrescriptionSelectStock(frm)
            ElseIf frm.Name = "frmGrabMartOrder" Then
                ' The grocery-order screens in this group appear in both chains with the same four
                ' names.
                CaringTheme.LoadThemefrmGrabMartOrder(frm)
            ElseIf frm.Name = "frmGrabMartEditOrder" Then
                CaringTheme.LoadThemefrmGrabMartEditOrder(frm)
            ElseIf frm.Name = "frmGrabMartCancelOrderReason" Then
                CaringTheme.LoadThemefrmGrabMartCancelOrderReason(frm)
            ElseIf frm.Name = "frmGrabMartTemporaryPauseStore" Then
                ' Apart from the last entry, this is the final branch of the "Caring" chain. A
                ' Name not matched by now leaves the method with the form unchanged.
                CaringTheme.LoadThemefrmGrabMartTemporaryPauseStore(frm)
            ElseIf frm.Name = "frmStockRemarkTemplate" Then
                ' To theme a new form under "Caring", add a branch here and a matching routine on
                ' CaringTheme. Without the branch, this method never calls that routine.
                CaringTheme.LoadThemefrmStockRemarkTemplate(frm)
            End If
        ElseIf SelectedTheme = "Big" Then
            ' "Big" covers a smaller set: login, main, payment, and the card, delivery,
            ' online-order and other screens listed below. Every other form, including those
            ' styled under "Caring", keeps its default look when "Big" is selected.
            If frm.Name = "frmLogin" Then
                ' This is the same form-less call as the "Caring" login branch, so frm is not
                ' passed here either.
                BigTheme.LoadThemefrmLogin()
            ElseIf frm.Name = "frmMain" Then
                ' With "Big" selected, "frmMain" is styled by BigTheme instead of CaringTheme. No
                ' routine on the other class runs for the same call, since SelectedTheme picks one
                ' chain before any Name is read.
                BigTheme.LoadThemefrmMain(frm)
            ElseIf frm.Name = "frmInCardChangePassword" Then
                ' Each card form from here down also has a "Caring" branch calling the routine
                ' with the same suffix on CaringTheme. A single call runs at most one of the two.
                BigTheme.LoadThemefrmInCardChangePassword(frm)
            ElseIf frm.Name = "frmInCardCheckBalance" Then
                BigTheme.LoadThemefrmInCardCheckBalance(frm)
            ElseIf frm.Name = "frmInCardCRRedeem" Then
                BigTheme.LoadThemefrmInCardCRRedeem(frm)
            ElseIf frm.Name = "frmIncardCustomer" Then
                ' The lowercase "c" in "frmIncardCustomer" matches the spelling used in the
                ' "Caring" chain. Both literals have to change together if the form's Name does.
                BigTheme.LoadThemefrmIncardCustomer(frm)
            ElseIf frm.Name = "frmInCardFullInfo" Then
                BigTheme.LoadThemefrmInCardFullInfo(frm)
            ElseIf frm.Name = "frmInCardMemberSearch" Then
                BigTheme.LoadThemefrmInCardMemberSearch(frm)
            ElseIf frm.Name = "frmInCardPassword" Then
                BigTheme.LoadThemefrmInCardPassword(frm)
            ElseIf frm.Name = "frmInCardPointHistory" Then
                BigTheme.LoadThemefrmInCardPointHistory(frm)
            ElseIf frm.Name = "frmIncardProcess" Then
                ' As in the "Caring" chain, "frmIncardProcess" uses a lowercase "c" while
                ' "frmInCardProcessConfirmation" below does not.
                BigTheme.LoadThemefrmIncardProcess(frm)
            ElseIf frm.Name = "frmInCardProcessConfirmation" Then
                BigTheme.LoadThemefrmInCardProcessConfirmation(frm)
            ElseIf frm.Name = "frmInCardRedeem" Then
                BigTheme.LoadThemefrmInCardRedeem(frm)
            ElseIf frm.Name = "frmInCardRegistration" Then
                BigTheme.LoadThemefrmInCardRegistration(frm)
            ElseIf frm.Name = "frmIncardStampRedeem" Then
                BigTheme.LoadThemefrmIncardStampRedeem(frm)
            ElseIf frm.Name = "frmInCardUpdateEmail" Then
                BigTheme.LoadThemefrmInCardUpdateEmail(frm)
            ElseIf frm.Name = "frmInCardUploadSale" Then
                BigTheme.LoadThemefrmInCardUploadSale(frm)
            ElseIf frm.Name = "frmInCardVerifyMember" Then
                BigTheme.LoadThemefrmInCardVerifyMember(frm)
            ElseIf frm.Name = "frmInCardVoucherRedeem" Then
                BigTheme.LoadThemefrmInCardVoucherRedeem(frm)
            ElseIf frm.Name = "frmInCardVoucherRedeemList" Then
                BigTheme.LoadThemefrmInCardVoucherRedeemList(frm)
            ElseIf frm.Name = "frmInCardVoucherRedeemMultiple" Then
                ' The card block ends here. The delivery screens that follow come in the same
                ' sequence as under "Caring", which helps when comparing the two chains.
                BigTheme.LoadThemefrmInCardVoucherRedeemMultiple(frm)
            ElseIf frm.Name = "frmHDSDeliveryOrderDetail" Then
                BigTheme.LoadThemefrmHDSDeliveryOrderDetail(frm)
            ElseIf frm.Name = "frmHDSNewDeliveryOrder" Then
                BigTheme.LoadThemefrmHDSNewDeliveryOrder(frm)
            ElseIf frm.Name = "frmHomeDeliveryServiceOrder" Then
                ' "frmHomeDeliveryServiceOrder" is matched in full. The shorter "HDS" names around
                ' it are separate forms with their own branches.
                BigTheme.LoadThemefrmHomeDeliveryServiceOrder(frm)
            ElseIf frm.Name = "frmPopUpHomeDeliveryServiceSelection" Then
                BigTheme.LoadThemefrmPopUpHomeDeliveryServiceSelection(frm)
            ElseIf frm.Name = "frmPopUpAddressInfo" Then
                BigTheme.LoadThemefrmPopUpAddressInfo(frm)
            ElseIf frm.Name = "frmPopupLalamoveInsertDeliveryFee" Then
                BigTheme.LoadThemefrmPopupLalamoveInsertDeliveryFee(frm)
            ElseIf frm.Name = "frmPopupLalamoveTimerSetting" Then
                BigTheme.LoadThemefrmPopupLalamoveTimerSetting(frm)
            ElseIf frm.Name = "frmPopUpOrderSelectionForDelivery" Then
                BigTheme.LoadThemefrmPopUpOrderSelectionForDelivery(frm)
            ElseIf frm.Name = "frmLalamoveDeliveryOrder" Then
                BigTheme.LoadThemefrmLalamoveDeliveryOrder(frm)
            ElseIf frm.Name = "frmLalamoveDeliveryOrderDetail" Then
                BigTheme.LoadThemefrmLalamoveDeliveryOrderDetail(frm)
            ElseIf frm.Name = "frmLalamoveNewDeliveryOrder" Then
                BigTheme.LoadThemefrmLalamoveNewDeliveryOrder(frm)
            ElseIf frm.Name = "frmSmartXilnexUploadSale" Then
                ' Both upload screens are styled under "Big": the card upload above and this one.
                ' Each passes frm like the other branches.
                BigTheme.LoadThemefrmSmartXilnexUploadSale(frm)
            ElseIf frm.Name = "frmRMSCashInput" Then
                BigTheme.LoadThemefrmRMSCashInput(frm)
            ElseIf frm.Name = "frmSmartRMSList" Then
                ' These two list and process screens follow the same pattern as under "Caring",
                ' one routine per exact Name.
                BigTheme.LoadThemefrmSmartRMSList(frm)
            ElseIf frm.Name = "frmSmartRMSProcess" Then
                BigTheme.LoadThemefrmSmartRMSProcess(frm)
            ElseIf frm.Name = "frmMagentoOnlineExchangeScan" Then
                BigTheme.LoadThemefrmMagentoOnlineExchangeScan(frm)
            ElseIf frm.Name = "frmMagentoOnlineOrder" Then
                BigTheme.LoadThemefrmMagentoOnlineOrder(frm)
            ElseIf frm.Name = "frmRazerPay" Then
                BigTheme.LoadThemefrmRazerPay(frm)
            ElseIf frm.Name = "frmRazerPayProcess" Then
                BigTheme.LoadThemefrmRazerPayProcess(frm)
            ElseIf frm.Name = "frmRazerDirectPaymentLink" Then
                BigTheme.LoadThemefrmRazerDirectPaymentLink(frm)
            ElseIf frm.Name = "frmRazerEditPaymentLinkPopup" Then
                BigTheme.LoadThemefrmRazerEditPaymentLinkPopup(frm)
            ElseIf frm.Name = "frmRazerMoreFunctionPopup" Then
                BigTheme.LoadThemefrmRazerMoreFunctionPopup(frm)
            ElseIf frm.Name = "frmPayment" Then
                ' "frmPayment" sits here, after the payment-link screens, unlike its place among
                ' the alphabetical entries under "Caring". The match still depends only on the
                ' exact Name.
                BigTheme.LoadThemefrmPayment(frm)
            ElseIf frm.Name = "frmGrabMartOrder" Then
                BigTheme.LoadThemefrmGrabMartOrder(frm)
            ElseIf frm.Name = "frmGrabMartEditOrder" Then
                BigTheme.LoadThemefrmGrabMartEditOrder(frm)
            ElseIf frm.Name = "frmGrabMartCancelOrderReason" Then
                ' As with the "Caring" chain, a form reaching the end of this chain unmatched is
                ' left untouched, and the caller receives no indication of it.
                BigTheme.LoadThemefrmGrabMartCancelOrderReason(frm)
            ElseIf frm.Name = "frmGrabMartTemporaryPauseStore" Then
                ' A form added to "Big" needs its own branch here even if it already has one under
                ' "Caring". The two lists are kept separately and neither falls back to the other.
                BigTheme.LoadThemefrmGrabMartTemporaryPauseStore(frm)
            End If
        End If
    End Sub

End Class
