''' <summary>
''' Shared helpers that paint one client's colours, logos and button styling onto forms that already
''' exist. Each method only writes properties of controls the form already holds, so it must run
''' after the form's InitializeComponent. A Nothing form argument fails with NullReferenceException
''' on the first line, because nothing here checks it. Any code that runs afterwards and sets the
''' same properties wins, so a form that restyles itself in its own Load or Shown code overrides the
''' theme.
''' </summary>
Public Class CaringTheme
    'Caring
    Shared IncardMainLogo As Image = My.Resources.Resources.Regular_member_C_48x48

    ''' <summary>
    ''' Unlike the other methods, this one takes no form argument and writes through the frmLogin
    ''' default instance. A login form created with New and shown on its own is not touched by this
    ''' call.
    ''' </summary>
    Public Shared Sub LoadThemefrmLogin()
        'Caring

        frmLogin.PictureBox2.Image = My.Resources.Resources.CPOSLogo_colour
        ' The open-counter panel, Panel1 and ToolStrip3 below all take the TopMainPanel role, so
        ' the login screen's header areas change together when that role's colour changes. Because
        ' frmLogin here is the default instance, reading it creates that instance if it does not
        ' exist yet or has been disposed, and the theme then lands on that new form.
        frmLogin.plOpenCounter.BackColor = GetThemeColor(Coloring.TopMainPanel)
        ' On the login screen btnOK keeps a background image. The keypad buttons on the sales and
        ' shift screens have theirs cleared in favour of a flat colour.
        frmLogin.btnOK.BackgroundImage = My.Resources.Resources.A5Greenbox112x180
        '---
        frmLogin.Panel1.BackColor = GetThemeColor(Coloring.TopMainPanel)

        '---
        frmLogin.ToolStrip3.BackColor = GetThemeColor(Coloring.TopMainPanel)

    End Sub

    ''' <summary>
    ''' Main sales screen. It sets panel colours, role-coloured buttons, separator lines and logos,
    ''' plus several MainScreen properties that the form holds for its own use.
    ''' </summary>
    Public Shared Sub LoadThemefrmMain(ByVal frm As frmMain)
        'Caring

        frm.Panel1.BackColor = GetThemeColor(Coloring.TopMainPanel)

        'Right Pannel
        frm.plGridSubtotal.BackColor = GetThemeColor(Coloring.PanelType1)
        ' The two right-hand panels share PanelType1 with the calculator, category and
        ' product-selection panels set below, so the working area of the sales screen reads as one
        ' surface. Only the containers given PanelType3 further down stand apart from it.
        frm.pnlPayInfoRight.BackColor = GetThemeColor(Coloring.PanelType1)

        'calculator Panel
        frm.pnlPayInfoLeft.BackColor = GetThemeColor(Coloring.PanelType1)

        'Category Button Pannel
        frm.plMainButton.BackColor = GetThemeColor(Coloring.PanelType1)

        'Calculator
        frm.pnlPayInfo.BackColor = GetThemeColor(Coloring.PanelType1)

        'Controls in Product Selection
        frm.plMainScan.BackColor = GetThemeColor(Coloring.PanelType1)
        ' These repeat plMainScan's PanelType1. A child control that has its own BackColor from
        ' the designer does not follow its parent's colour, so each visible container in the
        ' product area needs its own line here to match the theme.
        frm.pnlProductContainer.BackColor = GetThemeColor(Coloring.PanelType1)
        frm.TablePanel2.BackColor = GetThemeColor(Coloring.PanelType1)
        '----------------

        frm.plMainButton.BackColor = GetThemeColor(Coloring.PanelType1)

        '----------------


        'E-Journal Main
        frm.FlowLayoutPanel1.BackColor = GetThemeColor(Coloring.PanelType2)


        'Right pannel
        frm.pnlPayInfoRightContainer.BackColor = GetThemeColor(Coloring.PanelType3)
        ' These join pnlPayInfoRightContainer on PanelType3. Elsewhere this theme gives PanelType3
        ' to text boxes and combo boxes, so on the sales screen these containers share the
        ' input-field colour rather than the panel colour.
        frm.plleftBottom.BackColor = GetThemeColor(Coloring.PanelType3)
        frm.pnlScanItemNAmount.BackColor = GetThemeColor(Coloring.PanelType3)

        ' main captin pannel
        frm.btnPayment.Appearance.BackColor = GetThemeColor(Coloring.ActionButton)


        ' These four lines form one block. On DevExpress buttons the Appearance colour is only
        ' drawn while UseBackColor is set. The designer BackgroundImage is cleared so it cannot
        ' cover that colour, and the paint style is put back to Default. The same block repeats
        ' for every keypad button on this and the other keypad screens. Keep all four lines
        ' together when adding a button, because leaving out the image line leaves the old image
        ' over the colour.
        frm.btnOK.Appearance.BackColor = GetThemeColor(Coloring.ActionButton)
        frm.btnOK.Appearance.Options.UseBackColor = True
        frm.btnOK.BackgroundImage = Nothing
        frm.btnOK.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Default

        ' Buttons keep to the same role colours across screens: ActionButton for the step that
        ' confirms or goes ahead, CancelButton for cancel and delete, NormalButton for keypad and
        ' neutral buttons.
        frm.btnDelAll.Appearance.BackColor = GetThemeColor(Coloring.CancelButton)

        ' btnOrderInfo, like btnDelAll and btnPayment above, gets only the Appearance colour line
        ' and none of the UseBackColor, image and paint-style lines. Whether its colour is drawn
        ' therefore depends on how the designer left those three settings on each of these
        ' buttons.
        frm.btnOrderInfo.Appearance.BackColor = GetThemeColor(Coloring.NormalButton)

        ' Backspace and Clear are the keypad's neutral keys, so they take NormalButton, while
        ' btnOK on the same keypad takes ActionButton. Both get the full four-line block, which
        ' removes the designer image that would otherwise sit over the flat colour.
        frm.btnBackSpace.Appearance.BackColor = GetThemeColor(Coloring.NormalButton)
        frm.btnBackSpace.Appearance.Options.UseBackColor = True
        frm.btnBackSpace.BackgroundImage = Nothing
        frm.btnBackSpace.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Default


        frm.btnClear.Appearance.BackColor = GetThemeColor(Coloring.NormalButton)
        frm.btnClear.Appearance.Options.UseBackColor = True
        frm.btnClear.BackgroundImage = Nothing
        frm.btnClear.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Default

        ' LineColor sets the drawn line itself. All separators share the Separator role colour.
        frm.SeparatorControl3.LineColor = GetThemeColor(Coloring.Separator)
        ' Only SeparatorControl3, 4, 5 and 7 are recoloured by this method, and any other
        ' separator on frmMain keeps the LineColor it has. A separator added to the form needs its
        ' own line here to match.
        frm.SeparatorControl4.LineColor = GetThemeColor(Coloring.Separator)
        frm.SeparatorControl5.LineColor = GetThemeColor(Coloring.Separator)
        frm.SeparatorControl7.LineColor = GetThemeColor(Coloring.Separator)

        ' BackgroundImage, not Image, so the picture box's BackgroundImageLayout decides how the
        ' logo is sized.
        frm.PictureBox1.BackgroundImage = My.Resources.Resources.CPOSLogo_white

        ' The picture is read straight from the resource. It is the same resource that the shared
        ' IncardMainLogo field is built from, and the membership-card forms further down assign
        ' that field, so the sales screen's membership button shows the same picture as those
        ' forms.
        frm.btnIncardCustomer.Image = My.Resources.Resources.Regular_member_C_48x48

        ' The membership button's image and caption are both set here, so the caption under this
        ' theme is "Caring" whatever the designer text was.
        frm.btnIncardCustomer.Text = "Caring"


        ' These are properties of frmMain, not controls. This method only stores them, so they
        ' show on screen only where the form itself reads them.
        frm.MainScreenPromotionAvailableLogo = My.Resources.Resources.PromotionYes_48
        ' This and the two image properties around it are plain assignments, so anything frmMain
        ' read from them before this method ran is not updated. If the form builds its scan or
        ' category visuals from them only once, this method has to run before that build.
        frm.MainScreenScanBarcodeItemImage = My.Resources.Resources.CaringLogo

        frm.MainScreenHighlightedCategoryBackground = My.Resources.Resources.A5Greenbox115x48

        ' The multi-menu colour is stored as a Color on the form, like the MainScreen images
        ' above.
        frm.MainScreenMultiMenuButtonColour = GetThemeColor(Coloring.TopMainPanel)


    End Sub

    ''' <summary>
    ''' Only the form itself is coloured on this screen. It is assigned twice, and the later
    ''' PanelType1 value is the one it keeps. Child controls that never had their own BackColor set
    ''' take their background from the parent, so they show PanelType1 as well.
    ''' </summary>
    Public Shared Sub LoadThemefrmActivateProductSelection(ByVal frm As frmActivateProductSelection)
        frm.BackColor = GetThemeColor(Coloring.TopMainPanel)




        frm.BackColor = GetThemeColor(Coloring.PanelType1)
    End Sub

    ''' <summary>
    ''' The header takes TopMainPanel and the form PanelType1. Any control on the backup screen that
    ''' has no BackColor of its own shows the form's colour, so only controls with a designer colour
    ''' need a line of their own here.
    ''' </summary>
    Public Shared Sub LoadThemefrmBackup(ByVal frm As frmBackup)
        frm.pnlTop.BackColor = GetThemeColor(Coloring.TopMainPanel)
        frm.BackColor = GetThemeColor(Coloring.PanelType1)
    End Sub

    ''' <summary>
    ''' Panel1 is the header in TopMainPanel. The download, reconciliation-top and child panels
    ''' below share PanelType1, so the three content areas match one another and the header is the
    ''' only area that differs.
    ''' </summary>
    Public Shared Sub LoadThemefrmBankInRecon(ByVal frm As frmBankInRecon)
        frm.Panel1.BackColor = GetThemeColor(Coloring.TopMainPanel)


        ' This button takes the header colour, not one of the button role colours.
        frm.btnHideDownload.Appearance.BackColor = GetThemeColor(Coloring.TopMainPanel)

        frm.pnlDownloadRecords.BackColor = GetThemeColor(Coloring.PanelType1)
        frm.pnlReconMainTop.BackColor = GetThemeColor(Coloring.PanelType1)
        frm.pnlBankInReconChild.BackColor = GetThemeColor(Coloring.PanelType1)


        ' Both reconciliation buttons take ActionButton through the Appearance colour alone,
        ' without the UseBackColor and image lines of the keypad block. Whether the colour is
        ' drawn therefore depends on the designer settings of these two buttons.
        frm.btnNewReconcilation.Appearance.BackColor = GetThemeColor(Coloring.ActionButton)
        frm.btnCloseReconcilation.Appearance.BackColor = GetThemeColor(Coloring.ActionButton)
        ' Only this button gets white text. btnNewReconcilation keeps the form's own text colour.
        frm.btnCloseReconcilation.ForeColor = Color.White

    End Sub


    ''' <summary>
    ''' Panel1 gets the header colour and PanelControl1 the body colour. btnSave is the only button
    ''' recoloured, so every other button on the details screen keeps its designer colour.
    ''' </summary>
    Public Shared Sub LoadThemefrmBankInReconDetails(ByVal frm As frmBankInReconDetails)
        frm.Panel1.BackColor = GetThemeColor(Coloring.TopMainPanel)
        frm.PanelControl1.BackColor = GetThemeColor(Coloring.PanelType1)


        '----------------


        frm.btnSave.Appearance.BackColor = GetThemeColor(Coloring.ActionButton)
    End Sub

    ''' <summary>
    ''' The label screen has its header and three body panels themed but no buttons, so each button
    ''' there keeps whatever colour the designer gave it.
    ''' </summary>
    Public Shared Sub LoadThemefrmBarcodeLabel(ByVal frm As frmBarcodeLabel)
        frm.pnlTop.BackColor = GetThemeColor(Coloring.TopMainPanel)
        frm.PanelRight.BackColor = GetThemeColor(Coloring.PanelType1)
        frm.PanelLeft.BackColor = GetThemeColor(Coloring.PanelType1)
        frm.Panel2.BackColor = GetThemeColor(Coloring.PanelType1)

    End Sub

    ''' <summary>
    ''' Cash count screen. It sets panel colours, display text boxes with fixed black totals,
    ''' role-coloured buttons and the flat-colour keypad block.
    ''' </summary>
    Public Shared Sub LoadThemefrmCashCount(ByVal frm As frmCashCount)
        ' Panel4 is this screen's header and takes TopMainPanel. Every other panel this method
        ' touches is set to PanelType1, so the header is the only area on the cash count screen in
        ' the header colour.
        frm.Panel4.BackColor = GetThemeColor(Coloring.TopMainPanel)
        '----------------
        frm.pnlTabButtons.BackColor = GetThemeColor(Coloring.PanelType1)
        frm.Panel2.BackColor = GetThemeColor(Coloring.PanelType1)

        frm.plUserCountBottom.BackColor = GetThemeColor(Coloring.PanelType1)
        '--------
        frm.PanelControl1.BackColor = GetThemeColor(Coloring.PanelType1)
        ' These buttons get the same colour as the panels around them, not a button role colour.
        frm.btnCloseSide.Appearance.BackColor = GetThemeColor(Coloring.PanelType1)
        frm.btnOpen.Appearance.BackColor = GetThemeColor(Coloring.PanelType1)

        frm.pnlRIghtBar.BackColor = GetThemeColor(Coloring.PanelType1)

        frm.plSystemCount.BackColor = GetThemeColor(Coloring.PanelType1)

        ' These text boxes take the panel colour, not the input-field colour PanelType3 used for
        ' editable fields on other screens.
        frm.txtShiftNo.BackColor = GetThemeColor(Coloring.PanelType1)
        frm.txtTerminal.BackColor = GetThemeColor(Coloring.PanelType1)
        frm.txtCashier.BackColor = GetThemeColor(Coloring.PanelType1)
        frm.txtCountTotal.BackColor = GetThemeColor(Coloring.PanelType1)
        frm.txtCashTotal.BackColor = GetThemeColor(Coloring.PanelType1)

        ' Black text is set after the background change, so the totals stay readable on the
        ' PanelType1 colour whatever text colour the form had.
        frm.txtCountTotal.ForeColor = Color.Black
        frm.txtCashTotal.ForeColor = Color.Black
        '----------------


        '----------------


        '----------------

        frm.btnSave.Appearance.BackColor = GetThemeColor(Coloring.ActionButton)

        ' On this keypad btnOK gets the full block with ActionButton, while btnSave above and
        ' btnCancel below get only the Appearance colour. The keypad keys are the only buttons
        ' here whose designer images are removed.
        frm.btnOK.Appearance.BackColor = GetThemeColor(Coloring.ActionButton)
        frm.btnOK.Appearance.Options.UseBackColor = True
        frm.btnOK.BackgroundImage = Nothing
        frm.btnOK.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Default

        frm.btnCancel.Appearance.BackColor = GetThemeColor(Coloring.CancelButton)


        '-----------------

        frm.btnBackSpace.Appearance.BackColor = GetThemeColor(Coloring.NormalButton)
        ' Backspace and Clear carry NormalButton with the full block. Their BackgroundImage is
        ' cleared, so any icon they still show has to come from a property other than
        ' BackgroundImage.
        frm.btnBackSpace.Appearance.Options.UseBackColor = True
        frm.btnBackSpace.BackgroundImage = Nothing
        frm.btnBackSpace.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Default


        frm.btnClear.Appearance.BackColor = GetThemeColor(Coloring.NormalButton)
        frm.btnClear.Appearance.Options.UseBackColor = True
        frm.btnClear.BackgroundImage = Nothing
        frm.btnClear.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Default

    End Sub

    ''' <summary>
    ''' The form and PanelControl1 take TopMainPanel while PanelControl2 and Panel5 take PanelType1.
    ''' frmConfirmDialog, frmDialog, frmTrxDialog and frmTrxWarningDialog below are themed with
    ''' exactly these four lines, so keep all five methods in step when changing one.
    ''' </summary>
    Public Shared Sub LoadThemefrmChangePassword(ByVal frm As frmChangePassword)
        frm.BackColor = GetThemeColor(Coloring.TopMainPanel)
        frm.PanelControl1.BackColor = GetThemeColor(Coloring.TopMainPanel)
        frm.PanelControl2.BackColor = GetThemeColor(Coloring.PanelType1)
        frm.Panel5.BackColor = GetThemeColor(Coloring.PanelType1)

    End Sub

    ''' <summary>
    ''' The close-counter screen and frmCloseShift below receive identical settings: the Panel3
    ''' header, a PanelType1 form body, Panel2 in PanelType4 and btnYes in ActionButton. A change to
    ''' one of them should normally be mirrored in the other.
    ''' </summary>
    Public Shared Sub LoadThemefrmCloseCounter(ByVal frm As frmCloseCounter)
        frm.Panel3.BackColor = GetThemeColor(Coloring.TopMainPanel)
        frm.BackColor = GetThemeColor(Coloring.PanelType1)
        ' PanelType4 appears only on the close-counter, close-shift and payment screens.
        frm.Panel2.BackColor = GetThemeColor(Coloring.PanelType4)
        frm.btnYes.Appearance.BackColor = GetThemeColor(Coloring.ActionButton)

    End Sub

    ''' <summary>
    ''' Only the header and the form background are set here. Controls on this screen without a
    ''' BackColor of their own take PanelType1 from the form.
    ''' </summary>
    Public Shared Sub LoadThemefrmCloseCounterOption(ByVal frm As frmCloseCounterOption)
        frm.pnlTop.BackColor = GetThemeColor(Coloring.TopMainPanel)
        frm.BackColor = GetThemeColor(Coloring.PanelType1)
    End Sub

    Public Shared Sub LoadThemefrmCloseShift(ByVal frm As frmCloseShift)
        frm.Panel3.BackColor = GetThemeColor(Coloring.TopMainPanel)
        frm.BackColor = GetThemeColor(Coloring.PanelType1)
        frm.Panel2.BackColor = GetThemeColor(Coloring.PanelType4)
        frm.btnYes.Appearance.BackColor = GetThemeColor(Coloring.ActionButton)
    End Sub

    Public Shared Sub LoadThemefrmConfirmDialog(ByVal frm As frmConfirmDialog)
        frm.BackColor = GetThemeColor(Coloring.TopMainPanel)
        frm.PanelControl1.BackColor = GetThemeColor(Coloring.TopMainPanel)
        frm.PanelControl2.BackColor = GetThemeColor(Coloring.PanelType1)
        frm.Panel5.BackColor = GetThemeColor(Coloring.PanelType1)
    End Sub

    ''' <summary>
    ''' Panel2 is the cash in/out header. The four content panels below share PanelType1, and the
    ''' keypad, radio buttons and cancel button follow further down.
    ''' </summary>
    Public Shared Sub LoadThemefrmCshInOut(ByVal frm As frmCshInOut)
        frm.Panel2.BackColor = GetThemeColor(Coloring.TopMainPanel)


        frm.pnlBrowse.BackColor = GetThemeColor(Coloring.PanelType1)
        frm.PanelControl3.BackColor = GetThemeColor(Coloring.PanelType1)
        frm.pnlBottom.BackColor = GetThemeColor(Coloring.PanelType1)
        frm.PanelControl2.BackColor = GetThemeColor(Coloring.PanelType1)

        ' btnSave is coloured through the Appearance line alone, while btnOK further down gets the
        ' full keypad block. The two buttons share ActionButton but differ in whether their
        ' designer images are cleared.
        frm.btnSave.Appearance.BackColor = GetThemeColor(Coloring.ActionButton)

        frm.btnBackSpace.Appearance.BackColor = GetThemeColor(Coloring.NormalButton)
        frm.btnBackSpace.Appearance.Options.UseBackColor = True
        frm.btnBackSpace.BackgroundImage = Nothing
        frm.btnBackSpace.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Default


        frm.btnClear.Appearance.BackColor = GetThemeColor(Coloring.NormalButton)
        frm.btnClear.Appearance.Options.UseBackColor = True
        frm.btnClear.BackgroundImage = Nothing
        frm.btnClear.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Default

        frm.btnOK.Appearance.BackColor = GetThemeColor(Coloring.ActionButton)
        frm.btnOK.Appearance.Options.UseBackColor = True
        frm.btnOK.BackgroundImage = Nothing
        frm.btnOK.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Default

        ' FlatAppearance.CheckedBackColor is only visible when the radio button shows as a button
        ' with a Flat style. With any other style this line has no visible effect.
        frm.rbCashOut.FlatAppearance.CheckedBackColor = GetThemeColor(Coloring.ActionButton)
        frm.rbCashIn.FlatAppearance.CheckedBackColor = GetThemeColor(Coloring.ActionButton)

        ' btnCancel takes CancelButton through Appearance only, in the same way as the cancel
        ' buttons on the cash count and order-info screens.
        frm.btnCancel.Appearance.BackColor = GetThemeColor(Coloring.CancelButton)

    End Sub


    ''' <summary>
    ''' The search and type combo boxes take PanelType3, the colour this theme uses for editable
    ''' fields, against the PanelType1 panels around them.
    ''' </summary>
    Public Shared Sub LoadThemefrmCustomerEnq2(ByVal frm As frmCustomerEnq2)
        frm.pnlTop.BackColor = GetThemeColor(Coloring.TopMainPanel)
        frm.Panel1.BackColor = GetThemeColor(Coloring.PanelType1)
        frm.PanelControl1.BackColor = GetThemeColor(Coloring.PanelType1)
        frm.Panel3.BackColor = GetThemeColor(Coloring.PanelType1)
        frm.cboSearch.BackColor = GetThemeColor(Coloring.PanelType3)
        frm.cboType.BackColor = GetThemeColor(Coloring.PanelType3)
    End Sub

    ''' <summary>
    ''' Header, body and OK button follow the pattern shared with frmReferralLookup,
    ''' frmSalesPersonLookup and frmstockLookup: TopMainPanel, PanelType1 and ActionButton.
    ''' frmSalesPersonLookup adds a second PanelType1 body panel.
    ''' </summary>
    Public Shared Sub LoadThemefrmCustomerLookup(ByVal frm As frmCustomerLookup)
        frm.Panel1.BackColor = GetThemeColor(Coloring.TopMainPanel)
        frm.PanelControl1.BackColor = GetThemeColor(Coloring.PanelType1)
        frm.btnOK.Appearance.BackColor = GetThemeColor(Coloring.ActionButton)
    End Sub

    Public Shared Sub LoadThemefrmDialog(ByVal frm As frmDialog)
        frm.BackColor = GetThemeColor(Coloring.TopMainPanel)
        frm.PanelControl1.BackColor = GetThemeColor(Coloring.TopMainPanel)
        frm.PanelControl2.BackColor = GetThemeColor(Coloring.PanelType1)
        frm.Panel5.BackColor = GetThemeColor(Coloring.PanelType1)
    End Sub

    ''' <summary>
    ''' Here the form itself is PanelType1 and only PanelControl1 carries the header colour. That is
    ''' the reverse of the dialog screens, which colour the whole form TopMainPanel and the inner
    ''' panels PanelType1.
    ''' </summary>
    Public Shared Sub LoadThemefrmDiscount(ByVal frm As frmDiscount)
        frm.BackColor = GetThemeColor(Coloring.PanelType1)
        frm.PanelControl1.BackColor = GetThemeColor(Coloring.TopMainPanel)
        frm.PanelControl2.BackColor = GetThemeColor(Coloring.PanelType1)

        frm.cboType.BackColor = GetThemeColor(Coloring.PanelType3)

        ' Both choices fill with ActionButton when checked. As on frmCshInOut, the fill shows only
        ' while they are drawn as flat buttons.
        frm.rbThisItem.FlatAppearance.CheckedBackColor = GetThemeColor(Coloring.ActionButton)
        frm.rbAllItem.FlatAppearance.CheckedBackColor = GetThemeColor(Coloring.ActionButton)

        ' btnOK and the two neutral keys use the flat-colour block. This discount keypad therefore
        ' looks like the cash count and open-shift keypads rather than the image-based price and
        ' quantity keypads.
        frm.btnOK.Appearance.BackColor = GetThemeColor(Coloring.ActionButton)
        frm.btnOK.Appearance.Options.UseBackColor = True
        frm.btnOK.BackgroundImage = Nothing
        frm.btnOK.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Default

        frm.btnBackspace.Appearance.BackColor = GetThemeColor(Coloring.NormalButton)
        frm.btnBackspace.Appearance.Options.UseBackColor = True
        frm.btnBackspace.BackgroundImage = Nothing
        frm.btnBackspace.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Default

        frm.btnClear.Appearance.BackColor = GetThemeColor(Coloring.NormalButton)
        frm.btnClear.Appearance.Options.UseBackColor = True
        frm.btnClear.BackgroundImage = Nothing
        frm.btnClear.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Default

    End Sub

    ''' <summary>
    ''' In this file PanelType2 is given only to this Panel2, the sales screen's FlowLayoutPanel1,
    ''' frmRefund's PanelControl2, the two stamp-list panels and one button-listing panel further
    ''' down. Changing that role colour affects just those areas.
    ''' </summary>
    Public Shared Sub LoadThemefrmDisplay2(ByVal frm As frmDisplay2)
        frm.BackColor = GetThemeColor(Coloring.TopMainPanel)

        frm.Panel2.BackColor = GetThemeColor(Coloring.PanelType2)
    End Sub

    ''' <summary>
    ''' The error dialog differs from the other dialogs by using Panel3 where they use
    ''' PanelControl2. The same four lines with Panel3 recur on the process, confirmation,
    ''' exchange-scan and order-edit screens further down.
    ''' </summary>
    Public Shared Sub LoadThemefrmErrorDialog(ByVal frm As frmErrorDialog)
        frm.BackColor = GetThemeColor(Coloring.TopMainPanel)
        frm.PanelControl1.BackColor = GetThemeColor(Coloring.TopMainPanel)
        frm.Panel3.BackColor = GetThemeColor(Coloring.PanelType1)
        frm.Panel5.BackColor = GetThemeColor(Coloring.PanelType1)
    End Sub

    ''' <summary>
    ''' Save and Cancel keep the usual ActionButton and CancelButton split, but both are coloured
    ''' through BackColor rather than through an Appearance block.
    ''' </summary>
    Public Shared Sub LoadThemefrmFullTaxInvoice(ByVal frm As frmFullTaxInvoice)
        frm.PanelHeader.BackColor = GetThemeColor(Coloring.TopMainPanel)
        frm.Panel1.BackColor = GetThemeColor(Coloring.PanelType1)
        frm.btnSave.BackColor = GetThemeColor(Coloring.ActionButton)
        frm.btnCancel.BackColor = GetThemeColor(Coloring.CancelButton)
    End Sub

    Public Shared Sub LoadThemefrmHoldSaleOption(ByVal frm As frmHoldSaleOption)
        ' The whole form and PanelControl1 carry the header colour. PanelControl2 and Panel5 below
        ' take PanelType1, so the body stands out from the frame around it.
        frm.BackColor = GetThemeColor(Coloring.TopMainPanel)
        frm.PanelControl1.BackColor = GetThemeColor(Coloring.TopMainPanel)

        ' Both hold-sale buttons take the header colour, not ActionButton.
        frm.btnHoldSalesAsQuo.BackColor = GetThemeColor(Coloring.TopMainPanel)
        frm.btnHoldSales.BackColor = GetThemeColor(Coloring.TopMainPanel)


        frm.PanelControl2.BackColor = GetThemeColor(Coloring.PanelType1)
        frm.Panel5.BackColor = GetThemeColor(Coloring.PanelType1)
    End Sub

    ''' <summary>
    ''' Both Panel1 and PanelControl1 take TopMainPanel on this kiosk screen. Each of its four
    ''' buttons below takes ActionButton, so none of them uses NormalButton or CancelButton.
    ''' </summary>
    Public Shared Sub LoadThemefrmKiosk2(ByVal frm As frmKiosk2)
        frm.Panel1.BackColor = GetThemeColor(Coloring.TopMainPanel)
        frm.PanelControl1.BackColor = GetThemeColor(Coloring.TopMainPanel)
        frm.pnlEnquiryLeft.BackColor = GetThemeColor(Coloring.PanelType1)
        '------
        frm.btnIncardCheck.Appearance.BackColor = GetThemeColor(Coloring.ActionButton)
        frm.btnMemberCheck.Appearance.BackColor = GetThemeColor(Coloring.ActionButton)
        frm.btnCheckPrice.Appearance.BackColor = GetThemeColor(Coloring.ActionButton)
        frm.btnMemberPoint.Appearance.BackColor = GetThemeColor(Coloring.ActionButton)

    End Sub

    ''' <summary>
    ''' Only the header panel is themed on the kiosk detail screen. Everything else keeps its
    ''' designer colours.
    ''' </summary>
    Public Shared Sub LoadThemefrmKioskDetail(ByVal frm As frmKioskDetail)
        frm.Panel2.BackColor = GetThemeColor(Coloring.TopMainPanel)
    End Sub

    ''' <summary>
    ''' Panel3 is the header, and Panel2, Panel1 and the form itself all take PanelType1, so any
    ''' control that inherits its background from the form matches those panels.
    ''' </summary>
    Public Shared Sub LoadThemefrmLookup(ByVal frm As frmLookup)
        frm.Panel3.BackColor = GetThemeColor(Coloring.TopMainPanel)
        frm.Panel2.BackColor = GetThemeColor(Coloring.PanelType1)
        frm.Panel1.BackColor = GetThemeColor(Coloring.PanelType1)
        frm.BackColor = GetThemeColor(Coloring.PanelType1)

        frm.btnOk.Appearance.BackColor = GetThemeColor(Coloring.ActionButton)
    End Sub

    ''' <summary>
    ''' Only the header Panel6 and two body panels are themed. Buttons on this screen keep their
    ''' designer colours.
    ''' </summary>
    Public Shared Sub LoadThemefrmMagentoProductBalanceBuffer(ByVal frm As frmMagentoProductBalanceBuffer)
        frm.Panel6.BackColor = GetThemeColor(Coloring.TopMainPanel)
        frm.PanelControl1.BackColor = GetThemeColor(Coloring.PanelType1)
        frm.Panel5.BackColor = GetThemeColor(Coloring.PanelType1)
    End Sub

    ''' <summary>
    ''' No form-level colour is set, so the form background stays as designed while its header and
    ''' body panels are themed. btnYes is coloured through BackColor rather than Appearance.
    ''' </summary>
    Public Shared Sub LoadThemefrmMallMember(ByVal frm As frmMallMember)
        frm.PanelControl1.BackColor = GetThemeColor(Coloring.TopMainPanel)
        frm.PanelControl2.BackColor = GetThemeColor(Coloring.PanelType1)
        frm.Panel5.BackColor = GetThemeColor(Coloring.PanelType1)
        frm.btnYes.BackColor = GetThemeColor(Coloring.ActionButton)
    End Sub

    ''' <summary>
    ''' The open-counter keypad uses the flat-colour block for all three keys. It is the only keypad
    ''' in this file that then gives Backspace an icon through ImageOptions.
    ''' </summary>
    Public Shared Sub LoadThemefrmOpenCounter(ByVal frm As frmOpenCounter)
        frm.Panel1.BackColor = GetThemeColor(Coloring.TopMainPanel)
        frm.PanelControl1.BackColor = GetThemeColor(Coloring.PanelType1)

        frm.btnOK.Appearance.BackColor = GetThemeColor(Coloring.ActionButton)
        frm.btnOK.Appearance.Options.UseBackColor = True
        frm.btnOK.BackgroundImage = Nothing
        frm.btnOK.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Default

        frm.btnBackSpace.Appearance.BackColor = GetThemeColor(Coloring.NormalButton)
        frm.btnBackSpace.Appearance.Options.UseBackColor = True
        frm.btnBackSpace.BackgroundImage = Nothing
        frm.btnBackSpace.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Default

        ' The icon goes through ImageOptions.Image, which is separate from the BackgroundImage
        ' cleared above. The icon is therefore kept and drawn over the NormalButton colour.
        frm.btnBackSpace.ImageOptions.Image = My.Resources.Resources.Delete_white_60

        frm.btnClear.Appearance.BackColor = GetThemeColor(Coloring.NormalButton)
        frm.btnClear.Appearance.Options.UseBackColor = True
        frm.btnClear.BackgroundImage = Nothing
        frm.btnClear.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Default
    End Sub

    ''' <summary>
    ''' The open-shift keypad matches frmOpenCounter except that no Backspace icon is assigned, so
    ''' any icon it shows comes from the designer's ImageOptions setting.
    ''' </summary>
    Public Shared Sub LoadThemefrmOpenShift(ByVal frm As frmOpenShift)
        frm.Panel3.BackColor = GetThemeColor(Coloring.TopMainPanel)
        frm.PanelControl1.BackColor = GetThemeColor(Coloring.PanelType1)

        frm.btnOK.Appearance.BackColor = GetThemeColor(Coloring.ActionButton)
        frm.btnOK.Appearance.Options.UseBackColor = True
        frm.btnOK.BackgroundImage = Nothing
        frm.btnOK.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Default

        frm.btnBackSpace.Appearance.BackColor = GetThemeColor(Coloring.NormalButton)
        frm.btnBackSpace.Appearance.Options.UseBackColor = True
        frm.btnBackSpace.BackgroundImage = Nothing
        frm.btnBackSpace.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Default

        frm.btnClear.Appearance.BackColor = GetThemeColor(Coloring.NormalButton)
        frm.btnClear.Appearance.Options.UseBackColor = True
        frm.btnClear.BackgroundImage = Nothing
        frm.btnClear.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Default
    End Sub

    ''' <summary>
    ''' Save and Cancel follow the ActionButton and CancelButton split. Both go through Appearance
    ''' without the rest of the keypad block.
    ''' </summary>
    Public Shared Sub LoadThemefrmOrderInfo(ByVal frm As frmOrderInfo)
        frm.Panel2.BackColor = GetThemeColor(Coloring.TopMainPanel)
        frm.Panel1.BackColor = GetThemeColor(Coloring.PanelType1)

        frm.btnSave.Appearance.BackColor = GetThemeColor(Coloring.ActionButton)

        frm.btnCancel.Appearance.BackColor = GetThemeColor(Coloring.CancelButton)
    End Sub

    ''' <summary>
    ''' Password prompt. Its keypad uses background images and a centred "Enter" caption rather than
    ''' flat role colours.
    ''' </summary>
    Public Shared Sub LoadThemefrmPassword(ByVal frm As frmPassword)
        ' The whole password form takes the header colour. The text box gets PanelType3 with black
        ' text, so the entry stays readable whatever colour the form has.
        frm.BackColor = GetThemeColor(Coloring.TopMainPanel)

        frm.txtPassword.BackColor = GetThemeColor(Coloring.PanelType3)
        frm.txtPassword.ForeColor = Color.Black

        ' These keypad buttons are styled with background images instead of the flat-colour block
        ' used on other keypad screens.
        frm.btnOK.BackgroundImage = My.Resources.Resources.A5Greenbox112x180

        ' The icon is cleared and the text centred so that only the text sits over the background
        ' image.
        frm.btnOK.Image = Nothing
        frm.btnOK.TextAlign = ContentAlignment.MiddleCenter


        ' The caption is set here, so under this theme it reads "Enter" whatever the designer text
        ' was. The text colour is white over the background image.
        frm.btnOK.Text = "Enter"
        frm.btnOK.ForeColor = Color.White

        ' Backspace gets a background image rather than the NormalButton colour, matching the
        ' image-styled OK key. Its icon and caption are left as the designer set them, unlike
        ' btnOK.
        frm.btnBackSpace.BackgroundImage = My.Resources.Resources.graybox112x180
    End Sub

    ''' <summary>
    ''' Payment screen. Some buttons are coloured through BackColor and others through
    ''' Appearance.BackColor. Keep each line on the property it already uses, because the Appearance
    ''' form exists only on the DevExpress controls.
    ''' </summary>
    Public Shared Sub LoadThemefrmPayment(ByVal frm As frmPayment)
        ' Two areas carry the header colour, pnlLeftTop and pnlAutoClose. The group box and the
        ' remaining panels below share PanelType1.
        frm.pnlLeftTop.BackColor = GetThemeColor(Coloring.TopMainPanel)

        frm.pnlAutoClose.BackColor = GetThemeColor(Coloring.TopMainPanel)
        frm.Panel10.BackColor = GetThemeColor(Coloring.PanelType1)
        frm.gbCreditCard.BackColor = GetThemeColor(Coloring.PanelType1)
        frm.Panel13.BackColor = GetThemeColor(Coloring.PanelType1)
        frm.pnlInnerAutoClose.BackColor = GetThemeColor(Coloring.PanelType1)

        ' The amount and filter boxes take PanelType3, as editable fields do elsewhere in this
        ' theme.
        frm.txtPaymentAmount.BackColor = GetThemeColor(Coloring.PanelType3)
        frm.txtPaymentFilter.BackColor = GetThemeColor(Coloring.PanelType3)

        ' PanelControl3 and pnlPaymentTypeDeposit further down are this screen's PanelType4 areas,
        ' together with the deposit choice's checked fill.
        frm.PanelControl3.BackColor = GetThemeColor(Coloring.PanelType4)

        ' These buttons take their colour through BackColor, not through an Appearance block.
        frm.btnPaymentOK2.BackColor = GetThemeColor(Coloring.ActionButton)
        frm.btnAdd.BackColor = GetThemeColor(Coloring.ActionButton)


        ' btnEnter is the keypad's confirm key, so it gets ActionButton with the full flat-colour
        ' block, while btnPaymentOK2 and btnAdd above take only a BackColor.
        frm.btnEnter.Appearance.BackColor = GetThemeColor(Coloring.ActionButton)
        frm.btnEnter.Appearance.Options.UseBackColor = True
        frm.btnEnter.BackgroundImage = Nothing
        frm.btnEnter.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Default

        ' The cancel key takes CancelButton, and the deposit button takes NormalButton rather than
        ' an action colour, both through BackColor.
        frm.btnCancel2.BackColor = GetThemeColor(Coloring.CancelButton)
        frm.btnPayDeposit.BackColor = GetThemeColor(Coloring.NormalButton)

        '-----------------
        frm.btnBackSpace.Appearance.BackColor = GetThemeColor(Coloring.NormalButton)
        ' Backspace and Clear, called buttonClear on this screen, get the neutral keypad block. A
        ' block copied from another keypad method needs that name changed.
        frm.btnBackSpace.Appearance.Options.UseBackColor = True
        frm.btnBackSpace.BackgroundImage = Nothing
        frm.btnBackSpace.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Default


        frm.buttonClear.Appearance.BackColor = GetThemeColor(Coloring.NormalButton)
        frm.buttonClear.Appearance.Options.UseBackColor = True
        frm.buttonClear.BackgroundImage = Nothing
        frm.buttonClear.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Default


        frm.btnBackSpace.Appearance.BackColor = GetThemeColor(Coloring.NormalButton)
        frm.btnBackSpace.Appearance.Options.UseBackColor = True
        frm.btnBackSpace.BackgroundImage = Nothing

        frm.pnlPaymentTypeDeposit.BackColor = GetThemeColor(Coloring.PanelType4)


        ' The checked fill is the same colour given to pnlPaymentTypeDeposit just above. When
        ' checked, the button therefore matches that panel.
        frm.rdDeposit.FlatAppearance.CheckedBackColor = GetThemeColor(Coloring.PanelType4)
    End Sub

    ''' <summary>
    ''' The report preview themes its header, the two side panels, the bottom panel, both expanders,
    ''' the range combo boxes and every report choice that this method lists.
    ''' </summary>
    Public Shared Sub LoadThemefrmPreviewReport(ByVal frm As frmPreviewReport)
        'Caring

        frm.PanelControl1.BackColor = GetThemeColor(Coloring.TopMainPanel)

        frm.pnlLeft.BackColor = GetThemeColor(Coloring.PanelType1)

        'Expandable calendar back
        frm.ExpCalendar.BackColor = GetThemeColor(Coloring.PanelType1)

        'Expander Button Condition back
        frm.ExpCondition.BackColor = GetThemeColor(Coloring.PanelType1)

        frm.pnlRight.BackColor = GetThemeColor(Coloring.PanelType1)
        frm.pnlBottom.BackColor = GetThemeColor(Coloring.PanelType1)
        ' The range filters come in start and end pairs. Both combos of each pair take PanelType3,
        ' so a range reads as one input.
        frm.cboStaTerminal.BackColor = GetThemeColor(Coloring.PanelType3)
        frm.cboEndTerminal.BackColor = GetThemeColor(Coloring.PanelType3)

        frm.cboStaCashier.BackColor = GetThemeColor(Coloring.PanelType3)
        frm.cboEndCashier.BackColor = GetThemeColor(Coloring.PanelType3)

        frm.cboStaSalesPerson.BackColor = GetThemeColor(Coloring.PanelType3)
        frm.cboEndSalesPerson.BackColor = GetThemeColor(Coloring.PanelType3)

        frm.cboStaWaiter.BackColor = GetThemeColor(Coloring.PanelType3)
        frm.cboEndWaiter.BackColor = GetThemeColor(Coloring.PanelType3)
        frm.cboColumnOrder.BackColor = GetThemeColor(Coloring.PanelType3)
        frm.cboRowOrder.BackColor = GetThemeColor(Coloring.PanelType3)

        ' The report choices use PanelType1 for the checked fill, the same value given to pnlLeft
        ' and pnlRight here. A checked choice therefore shows no fill contrast against those
        ' panels.
        frm.rbDailySum.FlatAppearance.CheckedBackColor = GetThemeColor(Coloring.PanelType1)
        frm.rbCollectionSum.FlatAppearance.CheckedBackColor = GetThemeColor(Coloring.PanelType1)
        frm.rbDailyTotal.FlatAppearance.CheckedBackColor = GetThemeColor(Coloring.PanelType1)
        frm.rbSalesHourSum.FlatAppearance.CheckedBackColor = GetThemeColor(Coloring.PanelType1)
        frm.rbSalesOrderHourSum.FlatAppearance.CheckedBackColor = GetThemeColor(Coloring.PanelType1)
        frm.rbDepositCollection.FlatAppearance.CheckedBackColor = GetThemeColor(Coloring.PanelType1)
        frm.rbDailySummryOnlineSales.FlatAppearance.CheckedBackColor = GetThemeColor(Coloring.PanelType1)
        frm.rbDepositVoidSales.FlatAppearance.CheckedBackColor = GetThemeColor(Coloring.PanelType1)

        frm.rbDailyDetail.FlatAppearance.CheckedBackColor = GetThemeColor(Coloring.PanelType1)
        frm.rbCollectionDetail.FlatAppearance.CheckedBackColor = GetThemeColor(Coloring.PanelType1)

        frm.rbRefund.FlatAppearance.CheckedBackColor = GetThemeColor(Coloring.PanelType1)

        frm.rbTopAnalQty.FlatAppearance.CheckedBackColor = GetThemeColor(Coloring.PanelType1)
        frm.rbTopAnalSales.FlatAppearance.CheckedBackColor = GetThemeColor(Coloring.PanelType1)

        frm.rbSMMasterDailySales.FlatAppearance.CheckedBackColor = GetThemeColor(Coloring.PanelType1)
        frm.rbSMItemDailySales.FlatAppearance.CheckedBackColor = GetThemeColor(Coloring.PanelType1)
        frm.rbIncompleteSales.FlatAppearance.CheckedBackColor = GetThemeColor(Coloring.PanelType1)
        frm.rbOnlineSales.FlatAppearance.CheckedBackColor = GetThemeColor(Coloring.PanelType1)

        frm.rbAuditTrail.FlatAppearance.CheckedBackColor = GetThemeColor(Coloring.PanelType1)
        frm.rbAuditTrailTrack.FlatAppearance.CheckedBackColor = GetThemeColor(Coloring.PanelType1)

        frm.rbTimeAttend.FlatAppearance.CheckedBackColor = GetThemeColor(Coloring.PanelType1)
        frm.rbUserCredit.FlatAppearance.CheckedBackColor = GetThemeColor(Coloring.PanelType1)

        ' The rbCross choices repeat the same checked fill as the choices above.
        frm.rbCrossDailySum.FlatAppearance.CheckedBackColor = GetThemeColor(Coloring.PanelType1)
        frm.rbCrossCollectionSum.FlatAppearance.CheckedBackColor = GetThemeColor(Coloring.PanelType1)
        frm.rbCrossDailyTotal.FlatAppearance.CheckedBackColor = GetThemeColor(Coloring.PanelType1)
        frm.rbCrossDepositCollection.FlatAppearance.CheckedBackColor = GetThemeColor(Coloring.PanelType1)
        frm.rbCrossDailySummryOnlineSales.FlatAppearance.CheckedBackColor = GetThemeColor(Coloring.PanelType1)
        frm.rbCrossDepositVoidSales.FlatAppearance.CheckedBackColor = GetThemeColor(Coloring.PanelType1)
        frm.rbCrossSalesHourSum.FlatAppearance.CheckedBackColor = GetThemeColor(Coloring.PanelType1)
        frm.rbCrossSalesOrderHourSum.FlatAppearance.CheckedBackColor = GetThemeColor(Coloring.PanelType1)


        ' The rdb-prefixed choices get the same PanelType1 fill. A report choice added to the form
        ' keeps its designer checked fill until a line for it is added here.
        frm.rdbOnlineDailyCollection.FlatAppearance.CheckedBackColor = GetThemeColor(Coloring.PanelType1)
        frm.rdbOnlineDailyTotal.FlatAppearance.CheckedBackColor = GetThemeColor(Coloring.PanelType1)
        frm.rdbOnlineDepositCollection.FlatAppearance.CheckedBackColor = GetThemeColor(Coloring.PanelType1)

        frm.rdbOnlineCashierSession.FlatAppearance.CheckedBackColor = GetThemeColor(Coloring.PanelType1)
        frm.rdbOnlineOutGoing.FlatAppearance.CheckedBackColor = GetThemeColor(Coloring.PanelType1)

        frm.rdbOnlinePOSBill.FlatAppearance.CheckedBackColor = GetThemeColor(Coloring.PanelType1)

        frm.rdbOnlineVoucherCoupon.FlatAppearance.CheckedBackColor = GetThemeColor(Coloring.PanelType1)
        frm.rdbOnlineCreditCard.FlatAppearance.CheckedBackColor = GetThemeColor(Coloring.PanelType1)

        frm.rdbOnlineFullTaxInvoice.FlatAppearance.CheckedBackColor = GetThemeColor(Coloring.PanelType1)

        frm.rdbOnlineDropOut.FlatAppearance.CheckedBackColor = GetThemeColor(Coloring.PanelType1)
        frm.rdbOnlineExchangeRefund.FlatAppearance.CheckedBackColor = GetThemeColor(Coloring.PanelType1)


    End Sub

    ''' <summary>
    ''' The form and PanelControl1 take the header colour and plNumber takes PanelType1.
    ''' </summary>
    Public Shared Sub LoadThemefrmPrice(ByVal frm As frmPrice)
        frm.BackColor = GetThemeColor(Coloring.TopMainPanel)
        frm.PanelControl1.BackColor = GetThemeColor(Coloring.TopMainPanel)
        frm.plNumber.BackColor = GetThemeColor(Coloring.PanelType1)

        ' frmPrice, frmQty and frmRMSCashInput keep image-based keypad buttons. The other keypad
        ' screens clear the image and use flat role colours instead.
        frm.btnOK.BackgroundImage = My.Resources.Resources.A5Greenbox112x180

        ' No NormalButton or ActionButton colour is set on these two keys, so their look comes
        ' from the two images alone.
        frm.btnBackSpace.BackgroundImage = My.Resources.Resources.graybox112x180

    End Sub

    ''' <summary>
    ''' Only the header panel is set on this promotion screen, and the same holds for
    ''' frmPromotionDetail below.
    ''' </summary>
    Public Shared Sub LoadThemefrmPromotionAvailable(ByVal frm As frmPromotionAvailable)
        frm.Panel2.BackColor = GetThemeColor(Coloring.TopMainPanel)
    End Sub

    ''' <summary>
    ''' Three panels get the header colour and none gets PanelType1, so this detail screen has no
    ''' body-coloured area of its own.
    ''' </summary>
    Public Shared Sub LoadThemefrmPromotionAvailableDetail(ByVal frm As frmPromotionAvailableDetail)
        frm.Panel2.BackColor = GetThemeColor(Coloring.TopMainPanel)
        frm.Panel1.BackColor = GetThemeColor(Coloring.TopMainPanel)
        frm.Panel3.BackColor = GetThemeColor(Coloring.TopMainPanel)
    End Sub

    Public Shared Sub LoadThemefrmPromotionDetail(ByVal frm As frmPromotionDetail)
        frm.Panel2.BackColor = GetThemeColor(Coloring.TopMainPanel)
    End Sub

    Public Shared Sub LoadThemefrmPromotionUpsell(ByVal frm As frmPromotionUpsell)
        frm.Panel1.BackColor = GetThemeColor(Coloring.TopMainPanel)
        frm.pnlBase.BackColor = GetThemeColor(Coloring.PanelType1)
    End Sub

    ''' <summary>
    ''' This matches frmPrice, with plTradeIn added as a second PanelType1 area next to plNumber.
    ''' </summary>
    Public Shared Sub LoadThemefrmQty(ByVal frm As frmQty)
        frm.BackColor = GetThemeColor(Coloring.TopMainPanel)
        frm.PanelControl1.BackColor = GetThemeColor(Coloring.TopMainPanel)
        frm.plTradeIn.BackColor = GetThemeColor(Coloring.PanelType1)
        frm.plNumber.BackColor = GetThemeColor(Coloring.PanelType1)

        frm.btnOK.BackgroundImage = My.Resources.Resources.A5Greenbox112x180

        frm.btnBackSpace.BackgroundImage = My.Resources.Resources.graybox112x180
    End Sub

    Public Shared Sub LoadThemefrmReferralLookup(ByVal frm As frmReferralLookup)
        frm.Panel1.BackColor = GetThemeColor(Coloring.TopMainPanel)
        frm.PanelControl1.BackColor = GetThemeColor(Coloring.PanelType1)
        frm.btnOK.Appearance.BackColor = GetThemeColor(Coloring.ActionButton)
    End Sub

    ''' <summary>
    ''' Both tab pages are coloured here along with the panels. A tab page added to the form would
    ''' keep its designer colour until it gets its own line.
    ''' </summary>
    Public Shared Sub LoadThemefrmRefund(ByVal frm As frmRefund)
        frm.Panel1.BackColor = GetThemeColor(Coloring.TopMainPanel)
        frm.TablePanel1.BackColor = GetThemeColor(Coloring.PanelType1)
        frm.PanelControl5.BackColor = GetThemeColor(Coloring.PanelType1)
        frm.XtraTabPage1.BackColor = GetThemeColor(Coloring.PanelType1)
        frm.XtraTabPage2.BackColor = GetThemeColor(Coloring.PanelType1)
        frm.Panel5.BackColor = GetThemeColor(Coloring.PanelType1)
        frm.Panel4.BackColor = GetThemeColor(Coloring.PanelType1)
        frm.PanelControl4.BackColor = GetThemeColor(Coloring.PanelType1)
        ' PanelControl2 is the only PanelType2 area on the refund screen.
        frm.PanelControl2.BackColor = GetThemeColor(Coloring.PanelType2)

        frm.btnSave.Appearance.BackColor = GetThemeColor(Coloring.ActionButton)

        ' The refund and void choices fill with ActionButton when checked, unlike the report
        ' choices, which fill with PanelType1.
        frm.rbRefund.FlatAppearance.CheckedBackColor = GetThemeColor(Coloring.ActionButton)
        frm.rbVoid.FlatAppearance.CheckedBackColor = GetThemeColor(Coloring.ActionButton)
    End Sub

    ''' <summary>
    ''' Both refund-reason screens, this one and the by-item screen below, use PanelControl1 for the
    ''' header, PanelControl2 for the body and one ActionButton button.
    ''' </summary>
    Public Shared Sub LoadThemefrmRefundReason(ByVal frm As frmRefundReason)

        frm.PanelControl1.BackColor = GetThemeColor(Coloring.TopMainPanel)
        frm.PanelControl2.BackColor = GetThemeColor(Coloring.PanelType1)
        frm.btnApplyToAll.Appearance.BackColor = GetThemeColor(Coloring.ActionButton)
    End Sub

    Public Shared Sub LoadThemefrmRefundReasonByItem(ByVal frm As frmRefundReasonByItem)

        frm.PanelControl1.BackColor = GetThemeColor(Coloring.TopMainPanel)
        frm.PanelControl2.BackColor = GetThemeColor(Coloring.PanelType1)
        frm.btnUpdateItemRefundReason.Appearance.BackColor = GetThemeColor(Coloring.ActionButton)
    End Sub

    ''' <summary>
    ''' Two body panels plus three search inputs in PanelType3, with the search button matching
    ''' those inputs.
    ''' </summary>
    Public Shared Sub LoadThemefrmReprintReceipt(ByVal frm As frmReprintReceipt)
        frm.Panel1.BackColor = GetThemeColor(Coloring.TopMainPanel)
        frm.Panel2.BackColor = GetThemeColor(Coloring.PanelType1)
        frm.Panel4.BackColor = GetThemeColor(Coloring.PanelType1)
        frm.cboFilter.BackColor = GetThemeColor(Coloring.PanelType3)
        frm.cboSearchBy.BackColor = GetThemeColor(Coloring.PanelType3)
        frm.txtValue.BackColor = GetThemeColor(Coloring.PanelType3)
        ' The search button takes the input-field colour PanelType3, matching cboFilter and the
        ' other search fields, not ActionButton.
        frm.btnSearch.Appearance.BackColor = GetThemeColor(Coloring.PanelType3)
    End Sub

    ''' <summary>
    ''' The header plus five body panels in PanelType1: Panel2, Panel3, pnlRight, PanelControl1 and
    ''' PanelOption further down. The two combo boxes take the input colour.
    ''' </summary>
    Public Shared Sub LoadThemefrmRetrieve(ByVal frm As frmRetrieve)
        frm.PanelHeader.BackColor = GetThemeColor(Coloring.TopMainPanel)
        frm.Panel2.BackColor = GetThemeColor(Coloring.PanelType1)
        frm.Panel3.BackColor = GetThemeColor(Coloring.PanelType1)
        frm.pnlRight.BackColor = GetThemeColor(Coloring.PanelType1)
        frm.PanelControl1.BackColor = GetThemeColor(Coloring.PanelType1)
        ' Same as on frmCashCount: the side buttons take the panel colour, not a button role
        ' colour.
        frm.btnCloseSide.Appearance.BackColor = GetThemeColor(Coloring.PanelType1)
        frm.btnOpen.Appearance.BackColor = GetThemeColor(Coloring.PanelType1)
        frm.cboRecordType.BackColor = GetThemeColor(Coloring.PanelType3)
        frm.cboSearchBy.BackColor = GetThemeColor(Coloring.PanelType3)
        frm.PanelOption.BackColor = GetThemeColor(Coloring.PanelType1)

        ' btnPayment and btnDelete follow the action and cancel roles, with delete given
        ' CancelButton as on the sales screen.
        frm.btnPayment.Appearance.BackColor = GetThemeColor(Coloring.ActionButton)

        frm.btnDelete.Appearance.BackColor = GetThemeColor(Coloring.CancelButton)
    End Sub

    ''' <summary>
    ''' Both revenue screens, this one and the terminal screen below, colour Panel1 and Panel2 in
    ''' TopMainPanel and nothing else.
    ''' </summary>
    Public Shared Sub LoadThemefrmRevenueManualApproval(ByVal frm As frmRevenueManualApproval)
        frm.Panel1.BackColor = GetThemeColor(Coloring.TopMainPanel)
        frm.Panel2.BackColor = GetThemeColor(Coloring.TopMainPanel)
    End Sub

    Public Shared Sub LoadThemefrmRevenueTerminal(ByVal frm As frmRevenueTerminal)
        frm.Panel1.BackColor = GetThemeColor(Coloring.TopMainPanel)
        frm.Panel2.BackColor = GetThemeColor(Coloring.TopMainPanel)
    End Sub

    Public Shared Sub LoadThemefrmSalesPersonLookup(ByVal frm As frmSalesPersonLookup)
        frm.Panel1.BackColor = GetThemeColor(Coloring.TopMainPanel)
        frm.PanelControl1.BackColor = GetThemeColor(Coloring.PanelType1)
        frm.PanelControl2.BackColor = GetThemeColor(Coloring.PanelType1)
        frm.btnOK.Appearance.BackColor = GetThemeColor(Coloring.ActionButton)
    End Sub

    Public Shared Sub LoadThemefrmstockLookup(ByVal frm As frmstockLookup)
        frm.Panel6.BackColor = GetThemeColor(Coloring.TopMainPanel)
        frm.PanelControl1.BackColor = GetThemeColor(Coloring.PanelType1)
        frm.btnOK.Appearance.BackColor = GetThemeColor(Coloring.ActionButton)
    End Sub

    ''' <summary>
    ''' The base and answer-pool panels share PanelType1 and btnDone takes ActionButton.
    ''' </summary>
    Public Shared Sub LoadThemefrmSurvey(ByVal frm As frmSurvey)
        frm.Panel1.BackColor = GetThemeColor(Coloring.TopMainPanel)
        frm.pnlBase.BackColor = GetThemeColor(Coloring.PanelType1)
        frm.pnlAnswerPool.BackColor = GetThemeColor(Coloring.PanelType1)
        frm.btnDone.Appearance.BackColor = GetThemeColor(Coloring.ActionButton)
    End Sub

    ''' <summary>
    ''' Only btnCancel is coloured among the buttons, through BackColor. No button on the swap-card
    ''' screen is given ActionButton here.
    ''' </summary>
    Public Shared Sub LoadThemefrmSwapCard(ByVal frm As frmSwapCard)
        frm.PanelHeader.BackColor = GetThemeColor(Coloring.TopMainPanel)
        frm.BackColor = GetThemeColor(Coloring.PanelType1)
        frm.btnCancel.BackColor = GetThemeColor(Coloring.CancelButton)
    End Sub

    Public Shared Sub LoadThemefrmTrxDialog(ByVal frm As frmTrxDialog)
        frm.BackColor = GetThemeColor(Coloring.TopMainPanel)
        frm.PanelControl1.BackColor = GetThemeColor(Coloring.TopMainPanel)
        frm.PanelControl2.BackColor = GetThemeColor(Coloring.PanelType1)
        frm.Panel5.BackColor = GetThemeColor(Coloring.PanelType1)
    End Sub

    Public Shared Sub LoadThemefrmTrxWarningDialog(ByVal frm As frmTrxWarningDialog)
        frm.BackColor = GetThemeColor(Coloring.TopMainPanel)
        frm.PanelControl1.BackColor = GetThemeColor(Coloring.TopMainPanel)
        frm.PanelControl2.BackColor = GetThemeColor(Coloring.PanelType1)
        frm.Panel5.BackColor = GetThemeColor(Coloring.PanelType1)
    End Sub

    ''' <summary>
    ''' Lock screen, styled the same way as frmPassword.
    ''' </summary>
    Public Shared Sub LoadThemefrmUserLock(ByVal frm As frmUserLock)
        ' This method sets the same properties to the same values as frmPassword line for line, so
        ' a change to one of the two should be mirrored in the other.
        frm.BackColor = GetThemeColor(Coloring.TopMainPanel)

        frm.txtPassword.BackColor = GetThemeColor(Coloring.PanelType3)
        frm.txtPassword.ForeColor = Color.Black
        ' Same image-based keypad styling as frmPassword: background image, no icon, centred white
        ' "Enter" text.
        frm.btnOK.BackgroundImage = My.Resources.Resources.A5Greenbox112x180

        frm.btnOK.Image = Nothing
        frm.btnOK.TextAlign = ContentAlignment.MiddleCenter


        frm.btnOK.Text = "Enter"
        frm.btnOK.ForeColor = Color.White

        frm.btnBackSpace.BackgroundImage = My.Resources.Resources.graybox112x180
    End Sub

    ''' <summary>
    ''' Yes and No take ActionButton and CancelButton through BackColor.
    ''' </summary>
    Public Shared Sub LoadThemefrmVoidDeposit(ByVal frm As frmVoidDeposit)
        frm.Panel1.BackColor = GetThemeColor(Coloring.TopMainPanel)
        frm.Panel2.BackColor = GetThemeColor(Coloring.PanelType1)
        frm.btnYes.BackColor = GetThemeColor(Coloring.ActionButton)
        frm.btnNo.BackColor = GetThemeColor(Coloring.CancelButton)
    End Sub

    ''' <summary>
    ''' The warning dialog uses Panel1 and Panel2 for the body, unlike the PanelControl2 and Panel5
    ''' of the dialogs above.
    ''' </summary>
    Public Shared Sub LoadThemefrmWarningDialog(ByVal frm As frmWarningDialog)
        frm.BackColor = GetThemeColor(Coloring.TopMainPanel)
        frm.PanelControl1.BackColor = GetThemeColor(Coloring.TopMainPanel)
        frm.Panel1.BackColor = GetThemeColor(Coloring.PanelType1)
        frm.Panel2.BackColor = GetThemeColor(Coloring.PanelType1)
    End Sub

    ''' <summary>
    ''' There are three action buttons and one close button. Closing the window is given the
    ''' CancelButton role.
    ''' </summary>
    Public Shared Sub LoadThemefrmPrintPrescription(ByVal frm As frmPrintPrescription)
        frm.Panel1.BackColor = GetThemeColor(Coloring.TopMainPanel)
        frm.BackColor = GetThemeColor(Coloring.PanelType1)
        frm.btnPrint.Appearance.BackColor = GetThemeColor(Coloring.ActionButton)
        frm.btnDesign.Appearance.BackColor = GetThemeColor(Coloring.ActionButton)
        frm.btnPreview.Appearance.BackColor = GetThemeColor(Coloring.ActionButton)
        frm.btnCloseWindow.Appearance.BackColor = GetThemeColor(Coloring.CancelButton)
    End Sub

    ''' <summary>
    ''' The header Panel1 sits on a PanelType1 form, and Panel4 repeats the form colour.
    ''' </summary>
    Public Shared Sub LoadThemefrmPrescriptionSelectStock(ByVal frm As frmPrescriptionSelectStock)
        frm.Panel1.BackColor = GetThemeColor(Coloring.TopMainPanel)
        frm.BackColor = GetThemeColor(Coloring.PanelType1)

        frm.Panel4.BackColor = GetThemeColor(Coloring.PanelType1)
        frm.cboSearchBy.BackColor = GetThemeColor(Coloring.PanelType3)
        frm.txtValue.BackColor = GetThemeColor(Coloring.PanelType3)
        ' Search button coloured like the search fields it sits with, as on frmReprintReceipt.
        frm.btnSearch.Appearance.BackColor = GetThemeColor(Coloring.PanelType3)

        frm.btnAdd.Appearance.BackColor = GetThemeColor(Coloring.ActionButton)
        frm.btnPrintLabel.Appearance.BackColor = GetThemeColor(Coloring.ActionButton)
        frm.btnCancel.Appearance.BackColor = GetThemeColor(Coloring.CancelButton)
    End Sub

    Public Shared Sub LoadThemefrmStockRemarkTemplate(ByVal frm As frmStockRemarkTemplate)
        frm.Panel1.BackColor = GetThemeColor(Coloring.TopMainPanel)
        frm.BackColor = GetThemeColor(Coloring.PanelType1)
        frm.btnOK.Appearance.BackColor = GetThemeColor(Coloring.ActionButton)
    End Sub

    ''' <summary>
    ''' Only the header and the logo are themed on this password-change screen.
    ''' </summary>
    Public Shared Sub LoadThemefrmInCardChangePassword(ByVal frm As frmInCardChangePassword)
        frm.PanelControl1.BackColor = GetThemeColor(Coloring.TopMainPanel)
        ' Every membership-card form gets the shared IncardMainLogo instance, not a fresh resource
        ' read.
        frm.PictureBox1.BackgroundImage = IncardMainLogo
    End Sub

    ''' <summary>
    ''' The logo goes to PictureBox2 on this form. The membership forms use PictureBox1 on some
    ''' screens and PictureBox2 on others, so the field has to go to whichever box each form uses
    ''' for it.
    ''' </summary>
    Public Shared Sub LoadThemefrmInCardCheckBalance(ByVal frm As frmInCardCheckBalance)
        frm.pnlTop.BackColor = GetThemeColor(Coloring.TopMainPanel)
        frm.PanelControl3.BackColor = GetThemeColor(Coloring.PanelType1)
        frm.PanelControl2.BackColor = GetThemeColor(Coloring.PanelType1)
        frm.btnCheckBalance.Appearance.BackColor = GetThemeColor(Coloring.ActionButton)
        frm.PictureBox2.BackgroundImage = IncardMainLogo
    End Sub

    ''' <summary>
    ''' The redeem keypad uses the flat-colour block for OK, Backspace and Clear, and txtRedeem
    ''' takes PanelType3.
    ''' </summary>
    Public Shared Sub LoadThemefrmInCardCRRedeem(ByVal frm As frmInCardCRRedeem)
        frm.Panel1.BackColor = GetThemeColor(Coloring.TopMainPanel)
        frm.Panel4.BackColor = GetThemeColor(Coloring.PanelType1)
        frm.txtRedeem.BackColor = GetThemeColor(Coloring.PanelType3)

        frm.btnOK.Appearance.BackColor = GetThemeColor(Coloring.ActionButton)
        frm.btnOK.Appearance.Options.UseBackColor = True
        frm.btnOK.BackgroundImage = Nothing
        frm.btnOK.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Default

        frm.btnBackspace.Appearance.BackColor = GetThemeColor(Coloring.NormalButton)
        frm.btnBackspace.Appearance.Options.UseBackColor = True
        frm.btnBackspace.BackgroundImage = Nothing
        frm.btnBackspace.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Default


        frm.btnClear.Appearance.BackColor = GetThemeColor(Coloring.NormalButton)
        frm.btnClear.Appearance.Options.UseBackColor = True
        frm.btnClear.BackgroundImage = Nothing
        frm.btnClear.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Default
        ' The logo is assigned last, but it touches no control set above, so its place in the
        ' method does not matter.
        frm.PictureBox1.BackgroundImage = IncardMainLogo
    End Sub

    ''' <summary>
    ''' btnSearch2 takes ActionButton while txtCardNo takes PanelType3, and three body panels share
    ''' PanelType1.
    ''' </summary>
    Public Shared Sub LoadThemefrmIncardCustomer(ByVal frm As frmIncardCustomer)
        frm.Panel1.BackColor = GetThemeColor(Coloring.TopMainPanel)
        frm.pnlCenter.BackColor = GetThemeColor(Coloring.PanelType1)
        frm.PnlLeft.BackColor = GetThemeColor(Coloring.PanelType1)
        frm.pnlBottom.BackColor = GetThemeColor(Coloring.PanelType1)
        frm.txtCardNo.BackColor = GetThemeColor(Coloring.PanelType3)
        frm.btnSearch2.Appearance.BackColor = GetThemeColor(Coloring.ActionButton)
        frm.PictureBox1.BackgroundImage = IncardMainLogo
    End Sub

    ''' <summary>
    ''' Only the header, one panel and the logo are coloured. The rest of this method is the
    ''' compulsory last-name flag.
    ''' </summary>
    Public Shared Sub LoadThemefrmInCardFullInfo(ByVal frm As frmInCardFullInfo)
        frm.pnlTop.BackColor = GetThemeColor(Coloring.TopMainPanel)
        frm.PanelControl3.BackColor = GetThemeColor(Coloring.PanelType1)
        frm.PictureBox1.BackgroundImage = IncardMainLogo

        ' This changes behaviour, not appearance: under this theme the last name becomes
        ' compulsory on this form. The same flag is set in the themes for frmInCardRegistration
        ' and frmInCardUpdateEmail.
        frm.isCompulsoryLastName = True 'Caring
    End Sub

    Public Shared Sub LoadThemefrmInCardMemberSearch(ByVal frm As frmInCardMemberSearch)
        frm.Panel1.BackColor = GetThemeColor(Coloring.TopMainPanel)
        frm.Panel2.BackColor = GetThemeColor(Coloring.PanelType1)
        frm.btnOK.Appearance.BackColor = GetThemeColor(Coloring.ActionButton)

        frm.PictureBox1.BackgroundImage = IncardMainLogo
    End Sub

    ''' <summary>
    ''' btnRedeemOTP takes ActionButton next to the flat-colour keypad, so this screen has two
    ''' buttons in the action colour.
    ''' </summary>
    Public Shared Sub LoadThemefrmInCardPassword(ByVal frm As frmInCardPassword)
        frm.PanelControl1.BackColor = GetThemeColor(Coloring.TopMainPanel)
        frm.PanelControl2.BackColor = GetThemeColor(Coloring.PanelType1)
        frm.btnRedeemOTP.Appearance.BackColor = GetThemeColor(Coloring.ActionButton)

        frm.btnOK.Appearance.BackColor = GetThemeColor(Coloring.ActionButton)
        frm.btnOK.Appearance.Options.UseBackColor = True
        frm.btnOK.BackgroundImage = Nothing
        frm.btnOK.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Default

        frm.btnBackspace.Appearance.BackColor = GetThemeColor(Coloring.NormalButton)
        frm.btnBackspace.Appearance.Options.UseBackColor = True
        frm.btnBackspace.BackgroundImage = Nothing
        frm.btnBackspace.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Default


        frm.btnClear.Appearance.BackColor = GetThemeColor(Coloring.NormalButton)
        frm.btnClear.Appearance.Options.UseBackColor = True
        frm.btnClear.BackgroundImage = Nothing
        frm.btnClear.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Default
        frm.PictureBox1.BackgroundImage = IncardMainLogo
    End Sub

    ''' <summary>
    ''' The refresh button takes ActionButton through BackColor rather than Appearance.
    ''' </summary>
    Public Shared Sub LoadThemefrmInCardPointHistory(ByVal frm As frmInCardPointHistory)
        frm.Panel5.BackColor = GetThemeColor(Coloring.TopMainPanel)
        frm.PanelControl9.BackColor = GetThemeColor(Coloring.PanelType1)
        frm.PanelControl10.BackColor = GetThemeColor(Coloring.PanelType1)
        frm.btnRefresh.BackColor = GetThemeColor(Coloring.ActionButton)


        frm.PictureBox2.BackgroundImage = IncardMainLogo
    End Sub

    ''' <summary>
    ''' The same four-line dialog pattern as frmErrorDialog, with the logo on PictureBox1.
    ''' frmInCardProcessConfirmation below repeats it with the logo on PictureBox2.
    ''' </summary>
    Public Shared Sub LoadThemefrmIncardProcess(ByVal frm As frmIncardProcess)
        frm.BackColor = GetThemeColor(Coloring.TopMainPanel)
        frm.PanelControl1.BackColor = GetThemeColor(Coloring.TopMainPanel)
        frm.Panel3.BackColor = GetThemeColor(Coloring.PanelType1)
        frm.Panel5.BackColor = GetThemeColor(Coloring.PanelType1)
        frm.PictureBox1.BackgroundImage = IncardMainLogo
    End Sub

    Public Shared Sub LoadThemefrmInCardProcessConfirmation(ByVal frm As frmInCardProcessConfirmation)
        frm.BackColor = GetThemeColor(Coloring.TopMainPanel)
        frm.PanelControl1.BackColor = GetThemeColor(Coloring.TopMainPanel)
        frm.Panel3.BackColor = GetThemeColor(Coloring.PanelType1)
        frm.Panel5.BackColor = GetThemeColor(Coloring.PanelType1)
        frm.PictureBox2.BackgroundImage = IncardMainLogo
    End Sub

    ''' <summary>
    ''' The keypad block here is written for btnOk, with a lower-case k on this form, so a block
    ''' copied from another keypad method needs the name changed.
    ''' </summary>
    Public Shared Sub LoadThemefrmInCardRedeem(ByVal frm As frmInCardRedeem)
        frm.Panel1.BackColor = GetThemeColor(Coloring.TopMainPanel)
        frm.Panel3.BackColor = GetThemeColor(Coloring.PanelType1)
        frm.txtRedeem.BackColor = GetThemeColor(Coloring.PanelType3)

        frm.btnOk.Appearance.BackColor = GetThemeColor(Coloring.ActionButton)
        frm.btnOk.Appearance.Options.UseBackColor = True
        frm.btnOk.BackgroundImage = Nothing
        frm.btnOk.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Default

        frm.btnBackspace.Appearance.BackColor = GetThemeColor(Coloring.NormalButton)
        frm.btnBackspace.Appearance.Options.UseBackColor = True
        frm.btnBackspace.BackgroundImage = Nothing
        frm.btnBackspace.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Default


        frm.btnClear.Appearance.BackColor = GetThemeColor(Coloring.NormalButton)
        frm.btnClear.Appearance.Options.UseBackColor = True
        frm.btnClear.BackgroundImage = Nothing
        frm.btnClear.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Default

        frm.PictureBox1.BackgroundImage = IncardMainLogo
    End Sub

    ''' <summary>
    ''' Membership registration. Besides colours and the logo, it makes the last name compulsory.
    ''' </summary>
    Public Shared Sub LoadThemefrmInCardRegistration(ByVal frm As frmInCardRegistration)
        ' Four body panels take PanelType1 and btnRegisterNow takes ActionButton.
        ' frmInCardVerifyMember below gives a button of the same name the same colour.
        frm.pnlTop.BackColor = GetThemeColor(Coloring.TopMainPanel)
        frm.PanelControl3.BackColor = GetThemeColor(Coloring.PanelType1)
        frm.PanelControl4.BackColor = GetThemeColor(Coloring.PanelType1)
        frm.PanelControl5.BackColor = GetThemeColor(Coloring.PanelType1)

        frm.pnlBottom.BackColor = GetThemeColor(Coloring.PanelType1)

        frm.btnRegisterNow.Appearance.BackColor = GetThemeColor(Coloring.ActionButton)

        frm.PictureBox1.BackgroundImage = IncardMainLogo

        ' Same compulsory last-name flag as on frmInCardFullInfo.
        frm.isCompulsoryLastName = True 'Caring
    End Sub

    ''' <summary>
    ''' The stamp list and its item panel take PanelType2, unlike the PanelType1 bodies of the other
    ''' membership screens.
    ''' </summary>
    Public Shared Sub LoadThemefrmIncardStampRedeem(ByVal frm As frmIncardStampRedeem)
        frm.Panel5.BackColor = GetThemeColor(Coloring.TopMainPanel)
        frm.pnlStampList.BackColor = GetThemeColor(Coloring.PanelType2)
        frm.pnlStampListItem.BackColor = GetThemeColor(Coloring.PanelType2)
        frm.Panel4.BackColor = GetThemeColor(Coloring.PanelType1)

        frm.btnRedeemNow.Appearance.BackColor = GetThemeColor(Coloring.ActionButton)

        frm.PictureBox2.BackgroundImage = IncardMainLogo
    End Sub

    Public Shared Sub LoadThemefrmInCardUpdateEmail(ByVal frm As frmInCardUpdateEmail)
        frm.pnlTop.BackColor = GetThemeColor(Coloring.TopMainPanel)
        frm.PanelControl1.BackColor = GetThemeColor(Coloring.PanelType1)
        frm.Panel1.BackColor = GetThemeColor(Coloring.PanelType1)


        frm.PictureBox2.BackgroundImage = IncardMainLogo

        ' Same compulsory last-name flag as on frmInCardFullInfo and frmInCardRegistration.
        frm.isCompulsoryLastName = True 'Caring
    End Sub

    ''' <summary>
    ''' All three buttons take ActionButton through BackColor. The second upload-sale screen further
    ''' down repeats Panel5, Panel1 and PanelControl10 with a single button.
    ''' </summary>
    Public Shared Sub LoadThemefrmInCardUploadSale(ByVal frm As frmInCardUploadSale)
        frm.Panel5.BackColor = GetThemeColor(Coloring.TopMainPanel)
        frm.PanelControl9.BackColor = GetThemeColor(Coloring.PanelType1)
        frm.Panel1.BackColor = GetThemeColor(Coloring.PanelType1)
        frm.PanelControl10.BackColor = GetThemeColor(Coloring.PanelType1)
        frm.btnShowAllHistory.BackColor = GetThemeColor(Coloring.ActionButton)
        frm.btnReuploadErrorRecord.BackColor = GetThemeColor(Coloring.ActionButton)
        frm.btnOK.BackColor = GetThemeColor(Coloring.ActionButton)

        frm.PictureBox2.BackgroundImage = IncardMainLogo
    End Sub
    Public Shared Sub LoadThemefrmInCardVerifyMember(ByVal frm As frmInCardVerifyMember)
        frm.pnlTop.BackColor = GetThemeColor(Coloring.TopMainPanel)
        frm.Panel3.BackColor = GetThemeColor(Coloring.PanelType1)
        frm.pnlBottom.BackColor = GetThemeColor(Coloring.PanelType1)
        frm.btnRegisterNow.Appearance.BackColor = GetThemeColor(Coloring.ActionButton)


        frm.PictureBox1.BackgroundImage = IncardMainLogo
    End Sub

    ''' <summary>
    ''' btnRedeemNow and btnList both take ActionButton through BackColor, whereas
    ''' frmIncardStampRedeem colours its btnRedeemNow through Appearance.
    ''' </summary>
    Public Shared Sub LoadThemefrmInCardVoucherRedeem(ByVal frm As frmInCardVoucherRedeem)
        frm.pnlTop.BackColor = GetThemeColor(Coloring.TopMainPanel)
        frm.Panel2.BackColor = GetThemeColor(Coloring.PanelType1)
        frm.btnRedeemNow.BackColor = GetThemeColor(Coloring.ActionButton)

        frm.btnList.BackColor = GetThemeColor(Coloring.ActionButton)

        frm.PictureBox2.BackgroundImage = IncardMainLogo
    End Sub

    ''' <summary>
    ''' Only the header and btnApply are themed on this voucher list, so its body keeps the designer
    ''' colours.
    ''' </summary>
    Public Shared Sub LoadThemefrmInCardVoucherRedeemList(ByVal frm As frmInCardVoucherRedeemList)
        frm.Panel3.BackColor = GetThemeColor(Coloring.TopMainPanel)
        frm.btnApply.Appearance.BackColor = GetThemeColor(Coloring.ActionButton)

        frm.PictureBox2.BackgroundImage = IncardMainLogo
    End Sub

    ''' <summary>
    ''' btnVerify and btnOK share ActionButton through BackColor, and pnlInfo is the only body
    ''' panel.
    ''' </summary>
    Public Shared Sub LoadThemefrmInCardVoucherRedeemMultiple(ByVal frm As frmInCardVoucherRedeemMultiple)
        frm.Panel1.BackColor = GetThemeColor(Coloring.TopMainPanel)
        frm.pnlInfo.BackColor = GetThemeColor(Coloring.PanelType1)
        frm.btnVerify.BackColor = GetThemeColor(Coloring.ActionButton)
        frm.btnOK.BackColor = GetThemeColor(Coloring.ActionButton)
        frm.PictureBox1.BackgroundImage = IncardMainLogo
    End Sub

    ''' <summary>
    ''' The delivery detail, new-order and service-order screens share pnlTop as the header.
    ''' TableLayout_MainRoot and the bottom panels take PanelType1.
    ''' </summary>
    Public Shared Sub LoadThemefrmHDSDeliveryOrderDetail(ByVal frm As frmHDSDeliveryOrderDetail)
        frm.pnlTop.BackColor = GetThemeColor(Coloring.TopMainPanel)
        frm.TableLayout_MainRoot.BackColor = GetThemeColor(Coloring.PanelType1)
        frm.plBottom.BackColor = GetThemeColor(Coloring.PanelType1)
    End Sub

    ''' <summary>
    ''' ToolStripWait gets PanelType1, as on the two other delivery screens below that have one.
    ''' </summary>
    Public Shared Sub LoadThemefrmHDSNewDeliveryOrder(ByVal frm As frmHDSNewDeliveryOrder)
        frm.pnlTop.BackColor = GetThemeColor(Coloring.TopMainPanel)
        frm.TableLayout_MainRoot.BackColor = GetThemeColor(Coloring.PanelType1)
        frm.ToolStripWait.BackColor = GetThemeColor(Coloring.PanelType1)
    End Sub

    Public Shared Sub LoadThemefrmHomeDeliveryServiceOrder(ByVal frm As frmHomeDeliveryServiceOrder)
        frm.pnlTop.BackColor = GetThemeColor(Coloring.TopMainPanel)
        frm.plBottom.BackColor = GetThemeColor(Coloring.PanelType1)
    End Sub

    Public Shared Sub LoadThemefrmPopUpHomeDeliveryServiceSelection(ByVal frm As frmPopUpHomeDeliveryServiceSelection)
        frm.PanelControl2.BackColor = GetThemeColor(Coloring.TopMainPanel)
        frm.PanelControl1.BackColor = GetThemeColor(Coloring.PanelType1)
    End Sub

    ''' <summary>
    ''' Only the header and the confirm button are set, the button through BackColor.
    ''' </summary>
    Public Shared Sub LoadThemefrmPopUpAddressInfo(ByVal frm As frmPopUpAddressInfo)
        frm.pnlTop.BackColor = GetThemeColor(Coloring.TopMainPanel)
        frm.btn_Confirm.BackColor = GetThemeColor(Coloring.ActionButton)
    End Sub

    Public Shared Sub LoadThemefrmPopupLalamoveInsertDeliveryFee(ByVal frm As frmPopupLalamoveInsertDeliveryFee)
        frm.pnlTop.BackColor = GetThemeColor(Coloring.TopMainPanel)
        frm.btn_SaveRecord.Appearance.BackColor = GetThemeColor(Coloring.ActionButton)

        frm.btnCancel.Appearance.BackColor = GetThemeColor(Coloring.CancelButton)
    End Sub

    ''' <summary>
    ''' Save and Cancel split across ActionButton and CancelButton on a PanelType1 form.
    ''' </summary>
    Public Shared Sub LoadThemefrmPopupLalamoveTimerSetting(ByVal frm As frmPopupLalamoveTimerSetting)
        frm.pnlTop.BackColor = GetThemeColor(Coloring.TopMainPanel)
        frm.BackColor = GetThemeColor(Coloring.PanelType1)

        frm.btnSave.Appearance.BackColor = GetThemeColor(Coloring.ActionButton)
        frm.btnCancel.Appearance.BackColor = GetThemeColor(Coloring.CancelButton)
    End Sub

    Public Shared Sub LoadThemefrmPopUpOrderSelectionForDelivery(ByVal frm As frmPopUpOrderSelectionForDelivery)
        frm.pnlTop.BackColor = GetThemeColor(Coloring.TopMainPanel)
        frm.PanelControl1.BackColor = GetThemeColor(Coloring.PanelType1)

        frm.btn_ConfirmOrder.Appearance.BackColor = GetThemeColor(Coloring.ActionButton)
        frm.btnCancel.Appearance.BackColor = GetThemeColor(Coloring.CancelButton)
    End Sub

    ''' <summary>
    ''' Only the form background is set, to the header colour.
    ''' </summary>
    Public Shared Sub LoadThemefrmLalamoveDeliveryOrder(ByVal frm As frmLalamoveDeliveryOrder)
        frm.BackColor = GetThemeColor(Coloring.TopMainPanel)
    End Sub

    ''' <summary>
    ''' The form takes the header colour, then six areas take PanelType1: MainPanel, the three
    ''' detail panels, LC_Cost and ToolStripWait.
    ''' </summary>
    Public Shared Sub LoadThemefrmLalamoveDeliveryOrderDetail(ByVal frm As frmLalamoveDeliveryOrderDetail)
        frm.BackColor = GetThemeColor(Coloring.TopMainPanel)
        frm.MainPanel.BackColor = GetThemeColor(Coloring.PanelType1)
        frm.pnl_BottomDetail.BackColor = GetThemeColor(Coloring.PanelType1)
        frm.pnl_FillContent.BackColor = GetThemeColor(Coloring.PanelType1)
        frm.pnl_topDetail.BackColor = GetThemeColor(Coloring.PanelType1)
        frm.LC_Cost.BackColor = GetThemeColor(Coloring.PanelType1)
        frm.ToolStripWait.BackColor = GetThemeColor(Coloring.PanelType1)
    End Sub

    Public Shared Sub LoadThemefrmLalamoveNewDeliveryOrder(ByVal frm As frmLalamoveNewDeliveryOrder)
        frm.BackColor = GetThemeColor(Coloring.TopMainPanel)
        frm.TableLayout_MainRoot.BackColor = GetThemeColor(Coloring.PanelType1)
        frm.LayoutControl_UserForm.BackColor = GetThemeColor(Coloring.PanelType1)
        frm.ToolStripWait.BackColor = GetThemeColor(Coloring.PanelType1)
    End Sub

    Public Shared Sub LoadThemefrmSmartXilnexUploadSale(ByVal frm As frmSmartXilnexUploadSale)
        frm.Panel5.BackColor = GetThemeColor(Coloring.TopMainPanel)
        frm.Panel1.BackColor = GetThemeColor(Coloring.PanelType1)
        frm.PanelControl10.BackColor = GetThemeColor(Coloring.PanelType1)
        frm.btnOK.BackColor = GetThemeColor(Coloring.ActionButton)
    End Sub

    ''' <summary>
    ''' This is the third image-keypad screen alongside frmPrice and frmQty, and it is styled the
    ''' same way as frmPrice.
    ''' </summary>
    Public Shared Sub LoadThemefrmRMSCashInput(ByVal frm As frmRMSCashInput)
        frm.BackColor = GetThemeColor(Coloring.TopMainPanel)
        frm.PanelControl1.BackColor = GetThemeColor(Coloring.TopMainPanel)
        frm.plNumber.BackColor = GetThemeColor(Coloring.PanelType1)

        frm.btnOK.BackgroundImage = My.Resources.Resources.A5Greenbox112x180

        frm.btnBackSpace.BackgroundImage = My.Resources.Resources.graybox112x180
    End Sub

    ''' <summary>
    ''' This list screen uses three panel roles at once: PanelType2 for the first listing,
    ''' PanelType1 for the second listing and the balance panel, and PanelType3 for the third
    ''' listing.
    ''' </summary>
    Public Shared Sub LoadThemefrmSmartRMSList(ByVal frm As frmSmartRMSList)
        frm.pnlTop.BackColor = GetThemeColor(Coloring.TopMainPanel)
        frm.pnlButtonListing.BackColor = GetThemeColor(Coloring.PanelType2)
        frm.pnlButtonListing2.BackColor = GetThemeColor(Coloring.PanelType1)
        frm.pnlTNGChkBalance.BackColor = GetThemeColor(Coloring.PanelType1)
        frm.pnlButtonListing3.BackColor = GetThemeColor(Coloring.PanelType3)

        frm.btnChkBalance.Appearance.BackColor = GetThemeColor(Coloring.ActionButton)
        frm.btnVerify.Appearance.BackColor = GetThemeColor(Coloring.ActionButton)
        frm.btnPayment.Appearance.BackColor = GetThemeColor(Coloring.ActionButton)
    End Sub

    Public Shared Sub LoadThemefrmSmartRMSProcess(ByVal frm As frmSmartRMSProcess)
        frm.PanelControl1.BackColor = GetThemeColor(Coloring.TopMainPanel)
        frm.Panel3.BackColor = GetThemeColor(Coloring.PanelType1)
        frm.Panel5.BackColor = GetThemeColor(Coloring.PanelType1)
    End Sub

    Public Shared Sub LoadThemefrmMagentoOnlineExchangeScan(ByVal frm As frmMagentoOnlineExchangeScan)
        frm.BackColor = GetThemeColor(Coloring.TopMainPanel)
        frm.PanelControl1.BackColor = GetThemeColor(Coloring.TopMainPanel)
        frm.Panel3.BackColor = GetThemeColor(Coloring.PanelType1)
        frm.Panel5.BackColor = GetThemeColor(Coloring.PanelType1)
    End Sub

    ''' <summary>
    ''' Online-order screen. btnFunctions takes the CancelButton colour while btnRefreshData takes
    ''' ActionButton.
    ''' </summary>
    Public Shared Sub LoadThemefrmMagentoOnlineOrder(ByVal frm As frmMagentoOnlineOrder) 'Caring
        frm.pnlTop.BackColor = GetThemeColor(Coloring.TopMainPanel)
        frm.Panel1.BackColor = GetThemeColor(Coloring.PanelType1)
        frm.pnlBottom.BackColor = GetThemeColor(Coloring.PanelType1)
        frm.tileBarMainS2S.BackColor = GetThemeColor(Coloring.PanelType1)
        frm.tileBarMainW2S.BackColor = GetThemeColor(Coloring.PanelType1)
        frm.pnlBottom.BackColor = GetThemeColor(Coloring.PanelType1)
        frm.btnRefreshData.Appearance.BackColor = GetThemeColor(Coloring.ActionButton)
        frm.btnFunctions.Appearance.BackColor = GetThemeColor(Coloring.CancelButton)
    End Sub

    ''' <summary>
    ''' Like the online-order screen, but with pnlSearch added and with no second tile bar and no
    ''' btnFunctions.
    ''' </summary>
    Public Shared Sub LoadThemefrmGrabMartOrder(ByVal frm As frmGrabMartOrder)
        frm.pnlTop.BackColor = GetThemeColor(Coloring.TopMainPanel)
        frm.Panel1.BackColor = GetThemeColor(Coloring.PanelType1)
        frm.pnlSearch.BackColor = GetThemeColor(Coloring.PanelType1)
        frm.pnlBottom.BackColor = GetThemeColor(Coloring.PanelType1)
        frm.tileBarMainS2S.BackColor = GetThemeColor(Coloring.PanelType1)
        frm.pnlBottom.BackColor = GetThemeColor(Coloring.PanelType1)
        frm.btnRefreshData.Appearance.BackColor = GetThemeColor(Coloring.ActionButton)
    End Sub

    Public Shared Sub LoadThemefrmGrabMartEditOrder(ByVal frm As frmGrabMartEditOrder)
        frm.BackColor = GetThemeColor(Coloring.TopMainPanel)
        frm.PanelControl1.BackColor = GetThemeColor(Coloring.TopMainPanel)
        frm.Panel3.BackColor = GetThemeColor(Coloring.PanelType1)
        frm.Panel5.BackColor = GetThemeColor(Coloring.PanelType1)
    End Sub

    ''' <summary>
    ''' The cancel-reason screen and the pause-store screen below are themed identically: the form
    ''' and PanelControl1 in the header colour, Panel1 and PanelControl2 in the body colour, and
    ''' btnOK in ActionButton through BackColor.
    ''' </summary>
    Public Shared Sub LoadThemefrmGrabMartCancelOrderReason(ByVal frm As frmGrabMartCancelOrderReason)
        frm.BackColor = GetThemeColor(Coloring.TopMainPanel)
        frm.PanelControl1.BackColor = GetThemeColor(Coloring.TopMainPanel)
        frm.Panel1.BackColor = GetThemeColor(Coloring.PanelType1)
        frm.btnOK.BackColor = GetThemeColor(Coloring.ActionButton)
        frm.PanelControl2.BackColor = GetThemeColor(Coloring.PanelType1)
    End Sub

    Public Shared Sub LoadThemefrmGrabMartTemporaryPauseStore(ByVal frm As frmGrabMartTemporaryPauseStore)
        frm.BackColor = GetThemeColor(Coloring.TopMainPanel)
        frm.PanelControl1.BackColor = GetThemeColor(Coloring.TopMainPanel)
        frm.Panel1.BackColor = GetThemeColor(Coloring.PanelType1)
        frm.btnOK.BackColor = GetThemeColor(Coloring.ActionButton)
        frm.PanelControl2.BackColor = GetThemeColor(Coloring.PanelType1)
    End Sub

    ''' <summary>
    ''' btnPayment takes ActionButton through BackColor on a PanelType1 form.
    ''' </summary>
    Public Shared Sub LoadThemefrmRazerPay(ByVal frm As frmRazerPay)
        frm.PanelControl1.BackColor = GetThemeColor(Coloring.TopMainPanel)
        frm.BackColor = GetThemeColor(Coloring.PanelType1)

        frm.btnPayment.BackColor = GetThemeColor(Coloring.ActionButton)
    End Sub

    Public Shared Sub LoadThemefrmRazerPayProcess(ByVal frm As frmRazerPayProcess)
        frm.PanelControl1.BackColor = GetThemeColor(Coloring.TopMainPanel)
        frm.Panel3.BackColor = GetThemeColor(Coloring.PanelType1)
        frm.Panel5.BackColor = GetThemeColor(Coloring.PanelType1)
        frm.rtbMessage.BackColor = GetThemeColor(Coloring.PanelType1)
    End Sub

    ''' <summary>
    ''' Two header panels sit on a PanelType1 form.
    ''' </summary>
    Public Shared Sub LoadThemefrmRazerDirectPaymentLink(ByVal frm As frmRazerDirectPaymentLink)
        frm.Panel2.BackColor = GetThemeColor(Coloring.TopMainPanel)
        frm.Panel1.BackColor = GetThemeColor(Coloring.TopMainPanel)
        frm.BackColor = GetThemeColor(Coloring.PanelType1)

        ' The payment-link buttons use PanelType3 rather than ActionButton, the same colour this
        ' theme gives to input fields.
        frm.btn_CheckPaymentStatus.BackColor = GetThemeColor(Coloring.PanelType3)

        frm.btn_QueryRazerServer.BackColor = GetThemeColor(Coloring.PanelType3)

        frm.btn_RegenerateNewLink.BackColor = GetThemeColor(Coloring.PanelType3)

        frm.btn_MoreFunction.BackColor = GetThemeColor(Coloring.PanelType3)

        frm.btnCopyLink.BackColor = GetThemeColor(Coloring.PanelType3)
    End Sub

    Public Shared Sub LoadThemefrmRazerEditPaymentLinkPopup(ByVal frm As frmRazerEditPaymentLinkPopup)
        frm.Panel2.BackColor = GetThemeColor(Coloring.TopMainPanel)
        frm.Panel1.BackColor = GetThemeColor(Coloring.TopMainPanel)
        frm.BackColor = GetThemeColor(Coloring.PanelType1)

        ' The group control takes the header colour, not a panel colour.
        frm.GroupControl_CurrentValues.BackColor = GetThemeColor(Coloring.TopMainPanel)

        ' Coloured PanelType3 like the payment-link buttons on frmRazerDirectPaymentLink.
        frm.btnEditAndSaveLink.BackColor = GetThemeColor(Coloring.PanelType3)
    End Sub

    ''' <summary>
    ''' This popup has no header. Its three buttons use PanelType3, like the link buttons on
    ''' frmRazerDirectPaymentLink.
    ''' </summary>
    Public Shared Sub LoadThemefrmRazerMoreFunctionPopup(ByVal frm As frmRazerMoreFunctionPopup)
        frm.BackColor = GetThemeColor(Coloring.PanelType1)

        frm.btnDeleteLink.BackColor = GetThemeColor(Coloring.PanelType3)

        frm.btnEditLink.BackColor = GetThemeColor(Coloring.PanelType3)

        frm.btnRegenerateLink.BackColor = GetThemeColor(Coloring.PanelType3)
    End Sub

    Public Shared Sub LoadThemefrmGHLPaySysECRPayment(ByVal frm As frmGHLPaySysECRPayment)
        frm.Panel1.BackColor = GetThemeColor(Coloring.TopMainPanel)
        frm.Panel2.BackColor = GetThemeColor(Coloring.TopMainPanel)

        ' btnRetry is written twice, and PanelType1, the second write, is the colour it ends with.
        frm.btnRetry.BackColor = GetThemeColor(Coloring.TopMainPanel)

        frm.btnRetry.BackColor = GetThemeColor(Coloring.PanelType1)

        frm.btnCancel.BackColor = GetThemeColor(Coloring.CancelButton)
    End Sub
End Class
