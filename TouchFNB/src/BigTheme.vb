' Applies a theme's images, colors and one behavior flag to specific forms, with one shared method
' per form type that takes the form instance and writes straight to its controls. Each method sets
' properties on existing controls, so it must run after the form's controls are created. All the
' card-member forms get the same logo image from one shared field. frmLogin is reached through its
' default instance rather than a parameter. Many methods have empty bodies, so those forms keep
' their designer appearance under this theme.
Imports DevExpress.XtraBars.Ribbon.Gallery

Public Class BigTheme

    ''' <summary>
    ''' Loaded once when the class is first used. The same Image object is then assigned to every
    ''' card form's picture box, so those forms share one instance.
    ''' </summary>
    Private Shared IncardMainLogo As Image = My.Resources.BPOS_Incard_Logo

#Region "Main Form Load"

    ''' <summary>
    ''' Takes no parameter and writes to frmLogin's VB default instance. A frmLogin created with New
    ''' is not affected by this call.
    ''' </summary>
    Public Shared Sub LoadThemefrmLogin()
        frmLogin.PictureBox2.Image = My.Resources.BPOS_Logo_Color
    End Sub

    ''' <summary>
    ''' Besides the logo and the button's image and text, this assigns two public image members on
    ''' the form itself. The scan-barcode image reuses the same resource as the main logo.
    ''' </summary>
    Public Shared Sub LoadThemefrmMain(ByVal frm As frmMain)
        frm.PictureBox1.Image = My.Resources.Big_logo
        frm.btnIncardCustomer.Image = My.Resources.BPOS_Incard_Button_Icon_Larger
        frm.btnIncardCustomer.Text = "Incard"
        frm.MainScreenPromotionAvailableLogo = My.Resources.BPOS_PromotionAvailable_Full
        frm.MainScreenScanBarcodeItemImage = My.Resources.Big_logo
    End Sub

#End Region


#Region "Payment Form"

    ''' <summary>
    ''' FromArgb with three arguments gives opaque colors. Example: (255, 66, 78) is a solid red,
    ''' and the (248, 229, 238) panel is a pale tint. The checked back color equals the normal back
    ''' color, so the deposit option looks the same whether or not it is checked.
    ''' </summary>
    Public Shared Sub LoadThemefrmPayment(ByVal frm As frmPayment)
        frm.pnlPaymentTypeDeposit.BackColor = Color.FromArgb(248, 229, 238)
        ' Only takes effect when the control's appearance is flat or button-like. Setting it still
        ' does no harm otherwise.
        frm.rdDeposit.FlatAppearance.CheckedBackColor = Color.FromArgb(255, 66, 78)
        frm.rdDeposit.BackColor = Color.FromArgb(255, 66, 78)
        frm.rdDeposit.ForeColor = Color.White
    End Sub


#End Region

#Region "Incard Load"

    ''' <summary>
    ''' Every method in this region assigns IncardMainLogo to a picture box's BackgroundImage, not
    ''' its Image. The target box is PictureBox1 on some forms and PictureBox2 on others, so a new
    ''' form's method must name the box that the form's designer actually uses.
    ''' </summary>
    Public Shared Sub LoadThemefrmInCardChangePassword(ByVal frm As frmInCardChangePassword)
        frm.PictureBox1.BackgroundImage = IncardMainLogo
    End Sub

    Public Shared Sub LoadThemefrmInCardCheckBalance(ByVal frm As frmInCardCheckBalance)
        frm.PictureBox2.BackgroundImage = IncardMainLogo
    End Sub

    Public Shared Sub LoadThemefrmInCardCRRedeem(ByVal frm As frmInCardCRRedeem)
        frm.PictureBox1.BackgroundImage = IncardMainLogo
    End Sub

    Public Shared Sub LoadThemefrmIncardCustomer(ByVal frm As frmIncardCustomer)
        frm.PictureBox1.BackgroundImage = IncardMainLogo
    End Sub


    Public Shared Sub LoadThemefrmInCardFullInfo(ByVal frm As frmInCardFullInfo)
        frm.PictureBox1.BackgroundImage = IncardMainLogo
    End Sub

    Public Shared Sub LoadThemefrmInCardMemberSearch(ByVal frm As frmInCardMemberSearch)
        frm.PictureBox1.BackgroundImage = IncardMainLogo
    End Sub


    Public Shared Sub LoadThemefrmInCardPassword(ByVal frm As frmInCardPassword)
        frm.PictureBox1.BackgroundImage = IncardMainLogo
    End Sub

    Public Shared Sub LoadThemefrmInCardPointHistory(ByVal frm As frmInCardPointHistory)
        frm.PictureBox2.BackgroundImage = IncardMainLogo
    End Sub

    Public Shared Sub LoadThemefrmIncardProcess(ByVal frm As frmIncardProcess)
        frm.PictureBox1.BackgroundImage = IncardMainLogo
    End Sub

    Public Shared Sub LoadThemefrmInCardProcessConfirmation(ByVal frm As frmInCardProcessConfirmation)
        frm.PictureBox2.BackgroundImage = IncardMainLogo
    End Sub

    Public Shared Sub LoadThemefrmInCardRedeem(ByVal frm As frmInCardRedeem)
        frm.PictureBox1.BackgroundImage = IncardMainLogo
    End Sub

    ''' <summary>
    ''' Besides the logo, this sets isCompulsoryID to True, which is a behavior setting rather than
    ''' appearance. It overwrites any earlier value, and the form can overwrite it again if the form
    ''' sets the flag after this call.
    ''' </summary>
    Public Shared Sub LoadThemefrmInCardRegistration(ByVal frm As frmInCardRegistration)
        frm.PictureBox1.BackgroundImage = IncardMainLogo
        frm.isCompulsoryID = True
    End Sub

    Public Shared Sub LoadThemefrmIncardStampRedeem(ByVal frm As frmIncardStampRedeem)
        frm.PictureBox2.BackgroundImage = IncardMainLogo
    End Sub

    Public Shared Sub LoadThemefrmInCardUpdateEmail(ByVal frm As frmInCardUpdateEmail)
        frm.PictureBox2.BackgroundImage = IncardMainLogo
    End Sub

    Public Shared Sub LoadThemefrmInCardUploadSale(ByVal frm As frmInCardUploadSale)
        frm.PictureBox2.BackgroundImage = IncardMainLogo
    End Sub

    Public Shared Sub LoadThemefrmInCardVerifyMember(ByVal frm As frmInCardVerifyMember)
        frm.PictureBox1.BackgroundImage = IncardMainLogo
    End Sub

    Public Shared Sub LoadThemefrmInCardVoucherRedeem(ByVal frm As frmInCardVoucherRedeem)
        frm.PictureBox2.BackgroundImage = IncardMainLogo
    End Sub

    Public Shared Sub LoadThemefrmInCardVoucherRedeemList(ByVal frm As frmInCardVoucherRedeemList)
        frm.PictureBox2.BackgroundImage = IncardMainLogo
    End Sub

    Public Shared Sub LoadThemefrmInCardVoucherRedeemMultiple(ByVal frm As frmInCardVoucherRedeemMultiple)
        frm.PictureBox1.BackgroundImage = IncardMainLogo
    End Sub

#End Region

#Region "Home Delivery Service Order"

    ''' <summary>
    ''' Empty: the form keeps its designer look. The method still lets the form call a theme hook of
    ''' the same shape as the others.
    ''' </summary>
    Public Shared Sub LoadThemefrmHDSDeliveryOrderDetail(ByVal frm As frmHDSDeliveryOrderDetail)

    End Sub

    Public Shared Sub LoadThemefrmHDSNewDeliveryOrder(ByVal frm As frmHDSNewDeliveryOrder)

    End Sub

#End Region

#Region "Home Delivery Service Order"

    ''' <summary>
    ''' Same as above: nothing is changed on this form.
    ''' </summary>
    Public Shared Sub LoadThemefrmHomeDeliveryServiceOrder(ByVal frm As frmHomeDeliveryServiceOrder)

    End Sub

#End Region


#Region "Home Delivery Service Order"

    Public Shared Sub LoadThemefrmPopUpHomeDeliveryServiceSelection(ByVal frm As frmPopUpHomeDeliveryServiceSelection)

    End Sub

#End Region

#Region "PopUpAddressInfo"
    Public Shared Sub LoadThemefrmPopUpAddressInfo(ByVal frm As frmPopUpAddressInfo)

    End Sub
#End Region

#Region "Popup Lalamove Insert Delivery Fee"

    ''' <summary>
    ''' Empty body; the delivery-fee popup keeps its designer colors and images.
    ''' </summary>
    Public Shared Sub LoadThemefrmPopupLalamoveInsertDeliveryFee(ByVal frm As frmPopupLalamoveInsertDeliveryFee)

    End Sub

#End Region

#Region "Popup Lalamove - Delivery Order -  Timer Setting"

    Public Shared Sub LoadThemefrmPopupLalamoveTimerSetting(ByVal frm As frmPopupLalamoveTimerSetting)

    End Sub

#End Region

#Region "Pop Up Service Order Main Form"

    Public Shared Sub LoadThemefrmPopUpOrderSelectionForDelivery(ByVal frm As frmPopUpOrderSelectionForDelivery)

    End Sub

#End Region

#Region "Service Delivery - Lalamove"

    ''' <summary>
    ''' Each of these three delivery methods has an empty body and leaves its form untouched.
    ''' </summary>
    Public Shared Sub LoadThemefrmLalamoveDeliveryOrder(ByVal frm As frmLalamoveDeliveryOrder)

    End Sub

    Public Shared Sub LoadThemefrmLalamoveDeliveryOrderDetail(ByVal frm As frmLalamoveDeliveryOrderDetail)

    End Sub

    Public Shared Sub LoadThemefrmLalamoveNewDeliveryOrder(ByVal frm As frmLalamoveNewDeliveryOrder)

    End Sub

#End Region

#Region "Race Condition Fixed Form"
    ''' <summary>
    ''' Each of the four methods in this region is empty. The forms they take get no theme changes.
    ''' </summary>
    Public Shared Sub LoadThemefrmSmartXilnexUploadSale(ByVal frm As frmSmartXilnexUploadSale)

    End Sub

    Public Shared Sub LoadThemefrmRMSCashInput(ByVal frm As frmRMSCashInput)

    End Sub

    Public Shared Sub LoadThemefrmSmartRMSList(ByVal frm As frmSmartRMSList)

    End Sub

    Public Shared Sub LoadThemefrmSmartRMSProcess(ByVal frm As frmSmartRMSProcess)

    End Sub
#End Region


#Region "Magento Online Exchange Scan"
    ''' <summary>
    ''' Empty; no controls are touched.
    ''' </summary>
    Public Shared Sub LoadThemefrmMagentoOnlineExchangeScan(ByVal frm As frmMagentoOnlineExchangeScan)

    End Sub
#End Region

#Region "Frontend Online Order"
    Public Shared Sub LoadThemefrmMagentoOnlineOrder(ByVal frm As frmMagentoOnlineOrder)

    End Sub
#End Region

#Region "GrabMart Backend Order"
    ''' <summary>
    ''' Each of the four order and store methods in the following regions is empty.
    ''' </summary>
    Public Shared Sub LoadThemefrmGrabMartOrder(ByVal frm As frmGrabMartOrder)

    End Sub
#End Region

#Region "GrabMart Edit Order"
    Public Shared Sub LoadThemefrmGrabMartEditOrder(ByVal frm As frmGrabMartEditOrder)

    End Sub
#End Region

#Region "GrabMart Cancel Order Reason"
    Public Shared Sub LoadThemefrmGrabMartCancelOrderReason(ByVal frm As frmGrabMartCancelOrderReason)

    End Sub
#End Region

#Region "GrabMart Temporary Pause Store"
    Public Shared Sub LoadThemefrmGrabMartTemporaryPauseStore(ByVal frm As frmGrabMartTemporaryPauseStore)

    End Sub
#End Region

#Region "RazerPay Frontend"
    ''' <summary>
    ''' Both payment front-end methods are empty.
    ''' </summary>
    Public Shared Sub LoadThemefrmRazerPay(ByVal frm As frmRazerPay)

    End Sub

    Public Shared Sub LoadThemefrmRazerPayProcess(ByVal frm As frmRazerPayProcess)

    End Sub
#End Region

#Region "RazerPay Backend"

    ''' <summary>
    ''' Each of the three back-end payment methods is empty. To theme one of these forms, add
    ''' control assignments here like the ones in the card-member region.
    ''' </summary>
    Public Shared Sub LoadThemefrmRazerDirectPaymentLink(ByVal frm As frmRazerDirectPaymentLink)

    End Sub

    Public Shared Sub LoadThemefrmRazerEditPaymentLinkPopup(ByVal frm As frmRazerEditPaymentLinkPopup)

    End Sub

    Public Shared Sub LoadThemefrmRazerMoreFunctionPopup(ByVal frm As frmRazerMoreFunctionPopup)

    End Sub

#End Region


End Class
