Imports DevExpress.XtraEditors
Imports System.Data.SqlClient
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid
Imports DevExpress.Data
Imports System.Printing
Imports DPUruNet
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraSplashScreen

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSetupWizard
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' The DesignerGenerated attribute marks this file as written by the Windows Forms designer.
    ''' Controls added, renamed or removed here by hand can be lost the next time the designer
    ''' rewrites it. The order in which the page fields are declared does not set the order the
    ''' wizard shows; the WizardControl's Pages collection does.
    ''' </summary>
    Friend WithEvents WCSetting As DevExpress.XtraWizard.WizardControl
    ''' <summary>
    ''' The first wizard page the user sees. Declaring it WithEvents lets methods in this class
    ''' subscribe with a Handles clause. Assigning a different page to the field detaches those
    ''' handlers from the old page and attaches them to the new one.
    ''' </summary>
    Friend WithEvents wpWelcome As DevExpress.XtraWizard.WelcomeWizardPage
    ''' <summary>
    ''' The XtraWizard control moves between pages with its Next and Back buttons. A move can be
    ''' vetoed by setting Cancel in the control's SelectedPageChanging event, so checking a page's
    ''' input before leaving it belongs there rather than in the page itself.
    ''' </summary>
    Friend WithEvents wpCompanyInfo As DevExpress.XtraWizard.WizardPage
    ''' <summary>
    ''' The Finish button on the final page raises the WizardControl's FinishClick event. Its Cancel
    ''' button raises CancelClick. Neither event closes the form by itself.
    ''' </summary>
    Friend WithEvents wpComplete As DevExpress.XtraWizard.CompletionWizardPage
    ''' <summary>
    ''' One of several plain WizardPage fields. Each holds only the controls placed on it, and all
    ''' of them are reached through the same WizardControl.
    ''' </summary>
    Friend WithEvents WpSync As DevExpress.XtraWizard.WizardPage
    ''' <summary>
    ''' Controls on a page that is not selected still exist and keep their values. Code can read or
    ''' write them whichever page is showing.
    ''' </summary>
    Friend WithEvents wpTerminalSetting As DevExpress.XtraWizard.WizardPage
    ''' <summary>
    ''' Setting Enabled or Visible to False on a GroupBox also applies to every child control inside
    ''' it. The children's own Enabled values stay as they were and take effect again when the group
    ''' is re-enabled.
    ''' </summary>
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' MaxLength only limits what the user types. Text assigned from code can be longer than
    ''' MaxLength, so loaded values are not cut to that length.
    ''' </summary>
    Friend WithEvents txtWebsite As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    ''' <summary>
    ''' The TextBox accepts any characters. Nothing in this control checks whether the text is a
    ''' valid address.
    ''' </summary>
    Friend WithEvents txtEmail As System.Windows.Forms.TextBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    ''' <summary>
    ''' Holds whatever the user types, digits or not. The same is true of txtTelephone.
    ''' </summary>
    Friend WithEvents txtFax As System.Windows.Forms.TextBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents txtTelephone As System.Windows.Forms.TextBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    ''' <summary>
    ''' The four address lines are separate, independent boxes. Any of them can be left blank, and a
    ''' blank box reads back as an empty string.
    ''' </summary>
    Friend WithEvents txtAdd4 As System.Windows.Forms.TextBox
    Friend WithEvents txtAdd3 As System.Windows.Forms.TextBox
    Friend WithEvents txtAdd2 As System.Windows.Forms.TextBox
    Friend WithEvents txtAdd1 As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    ''' <summary>
    ''' Used with the name exactly as it stands. The control itself puts no limit on the format of
    ''' its text.
    ''' </summary>
    Friend WithEvents txtRocNo As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    ''' <summary>
    ''' Text is read as typed, including any leading or trailing spaces. Trim it if blank or
    ''' space-only input must count as empty.
    ''' </summary>
    Friend WithEvents txtCompanyName As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' Clicking a ToolStrip item raises Click on that item, not on the ToolStrip, so handlers
    ''' belong on the ToolStripButton fields.
    ''' </summary>
    Friend WithEvents ToolStrip4 As System.Windows.Forms.ToolStrip
    ''' <summary>
    ''' A ToolStripButton does not take focus when clicked. A TextBox being edited therefore does
    ''' not lose focus, and its Validating event and binding push do not run before Click. Call
    ''' Validate or the binding source's EndEdit first if the click reads bound values.
    ''' </summary>
    Friend WithEvents ToolStripButton20 As System.Windows.Forms.ToolStripButton
    ''' <summary>
    ''' Text is always a String, even when it holds a port number. CInt or CDec on blank or
    ''' non-numeric text throws InvalidCastException, so check it with Integer.TryParse or
    ''' Decimal.TryParse first. The same applies to txtDownPort, txtTax, txtTax1,
    ''' txtCounterOpenAmount, txtCashLimitAlert and the other text boxes that hold numbers.
    ''' </summary>
    Friend WithEvents txtUpPort As System.Windows.Forms.TextBox
    ''' <summary>
    ''' A Label cannot take focus. An ampersand in its Text is drawn as a mnemonic underline unless
    ''' UseMnemonic is False, so a literal ampersand needs to be written as two.
    ''' </summary>
    Friend WithEvents Label4 As System.Windows.Forms.Label
    ''' <summary>
    ''' A host name is kept as free text. The control does no lookup or format check, so a wrong
    ''' host only shows up when something tries to connect.
    ''' </summary>
    Friend WithEvents txtUpHost As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    ''' <summary>
    ''' Plain text, with nothing tying it to txtDownCounter. The two boxes can hold the same or
    ''' different values.
    ''' </summary>
    Friend WithEvents txtUpCounter As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    ''' <summary>
    ''' Groups the second set of host, port and counter fields, separate from GroupBox1.
    ''' </summary>
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' Raises Click on its own button item. The focus rule described for ToolStripButton20 applies
    ''' to ToolStripButton21 as well.
    ''' </summary>
    Friend WithEvents ToolStrip5 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripButton21 As System.Windows.Forms.ToolStripButton
    Friend WithEvents txtDownPort As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents txtDownHost As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents txtDownCounter As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' When AllowUserToAddRows is True, the grid ends with an uncommitted new row that Rows.Count
    ''' includes. Skip that row through IsNewRow when reading the grid. The same applies to
    ''' gvGHLCardType.
    ''' </summary>
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    ''' <summary>
    ''' Groups the terminal field. Disabling the group also disables txtTerminal.
    ''' </summary>
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' Read as a String. An empty box gives an empty string, not Nothing.
    ''' </summary>
    Friend WithEvents txtTerminal As System.Windows.Forms.TextBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    ''' <summary>
    ''' Each typed table adapter below fills and updates one table of this typed dataset. A binding
    ''' source lets the bound controls follow the current row of such a table.
    ''' </summary>
    Friend WithEvents FNBDataSet As FNBDataSet
    ''' <summary>
    ''' Edits made through bound controls stay pending on the current DataRowView until EndEdit is
    ''' called or the position moves. A table adapter's Update does not see a row that is still
    ''' being edited, so call EndEdit on this source before saving.
    ''' </summary>
    Friend WithEvents SysCompanyProfileBindingSource As System.Windows.Forms.BindingSource
    ''' <summary>
    ''' With ClearBeforeFill True, which is the default for typed adapters, Fill empties the table
    ''' before loading. Update sends inserts, updates and deletes according to each row's RowState
    ''' and accepts the changes on success.
    ''' </summary>
    Friend WithEvents SysCompanyProfileTableAdapter As FNBDataSetTableAdapters.SysCompanyProfileTableAdapter
    ''' <summary>
    ''' Position selects which row the bound controls show. If the table has no rows, Current is
    ''' Nothing and bound controls show empty values.
    ''' </summary>
    Friend WithEvents SysSettingBindingSource As System.Windows.Forms.BindingSource
    ''' <summary>
    ''' Calling Fill again discards any unsaved edits in the table, because the table is cleared
    ''' first under the default ClearBeforeFill.
    ''' </summary>
    Friend WithEvents SysSettingTableAdapter As FNBDataSetTableAdapters.SysSettingTableAdapter
    ''' <summary>
    ''' The same EndEdit-before-Update rule given for SysCompanyProfileBindingSource applies here.
    ''' </summary>
    Friend WithEvents SysDocNoBindingSource As System.Windows.Forms.BindingSource
    ''' <summary>
    ''' If Update fails partway, it throws and leaves the rows it did not reach with their changes
    ''' still pending.
    ''' </summary>
    Friend WithEvents SysDocNoTableAdapter As FNBDataSetTableAdapters.SysDocNoTableAdapter
    ''' <summary>
    ''' When the underlying table is empty, Count is 0, Position is -1 and reading Current gives
    ''' Nothing.
    ''' </summary>
    Friend WithEvents AcDefAccBindingSource As System.Windows.Forms.BindingSource
    ''' <summary>
    ''' Works on one table of FNBDataSet. Filling it does not touch the other tables in the dataset.
    ''' </summary>
    Friend WithEvents AcDefAccTableAdapter As FNBDataSetTableAdapters.AcDefAccTableAdapter
    ''' <summary>
    ''' Each WizardPage shows its own Text as the page header. Changing the order the pages appear
    ''' in means changing the Pages collection, not these fields.
    ''' </summary>
    Friend WithEvents wpSales As DevExpress.XtraWizard.WizardPage
    ''' <summary>
    ''' Free text. An identifier typed here is not checked against anything by the control.
    ''' </summary>
    Friend WithEvents txtDefaultCardId As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    ''' <summary>
    ''' Enabling or disabling this group switches every check box inside it together.
    ''' </summary>
    Friend WithEvents grpSalesPerson As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' CheckedChanged fires when code sets Checked as well as when the user clicks. Handlers run
    ''' while saved settings are being loaded too, not only on user action.
    ''' </summary>
    Friend WithEvents chkSMPromptForItem As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' With ThreeState left False, Checked is simply True or False, and CheckState never shows
    ''' Indeterminate from a user click.
    ''' </summary>
    Friend WithEvents chkSMTrxType As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' A plain interior page. Whether the user can leave it is decided in the WizardControl's
    ''' page-changing event.
    ''' </summary>
    Friend WithEvents wpOperation As DevExpress.XtraWizard.WizardPage
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' Read the choice through Checked. It starts from the value set in the designer until code
    ''' loads a stored one.
    ''' </summary>
    Friend WithEvents chkPayClose As System.Windows.Forms.CheckBox
    Friend WithEvents chkDescription1 As System.Windows.Forms.CheckBox
    Friend WithEvents chkAutoUser As System.Windows.Forms.CheckBox
    Friend WithEvents chkShutDown As System.Windows.Forms.CheckBox
    Friend WithEvents Label49 As System.Windows.Forms.Label
    ''' <summary>
    ''' SelectedIndex is -1 while nothing is chosen, and SelectedIndexChanged fires when code
    ''' changes the selection as well as when the user does. Under DropDownList the user can only
    ''' pick listed items.
    ''' </summary>
    Friend WithEvents cboStartupScreen As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' An independent on or off switch. It is not grouped exclusively with the check boxes around
    ''' it.
    ''' </summary>
    Friend WithEvents chkRoundCent As System.Windows.Forms.CheckBox
    Friend WithEvents chkTable As System.Windows.Forms.CheckBox
    Friend WithEvents chkPax As System.Windows.Forms.CheckBox
    Friend WithEvents chkGoSalesAfterSelectTable As System.Windows.Forms.CheckBox
    Friend WithEvents chkValidateTable As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' Children of this group are disabled and hidden together with it. Their own properties keep
    ''' their values in the meantime.
    ''' </summary>
    Friend WithEvents GrpCreditControl As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox17 As System.Windows.Forms.GroupBox
    Friend WithEvents Label74 As System.Windows.Forms.Label
    ''' <summary>
    ''' NumericUpDown.Value is a Decimal that always lies between Minimum and Maximum. Assigning a
    ''' stored setting outside that range throws ArgumentOutOfRangeException, so clamp it before
    ''' loading. The same holds for every NumericUpDown on these pages.
    ''' </summary>
    Friend WithEvents NumRefreshRetrieve As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label46 As System.Windows.Forms.Label
    ''' <summary>
    ''' Typed text is only parsed into Value when the control loses focus or the user presses Enter
    ''' or an arrow. Reading Value straight after typing can give the previous number, and
    ''' DecimalPlaces only affects display and rounding.
    ''' </summary>
    Friend WithEvents NumericUpDown2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label45 As System.Windows.Forms.Label
    ''' <summary>
    ''' ValueChanged fires when code assigns Value as well, so loading a stored setting runs any
    ''' attached handler.
    ''' </summary>
    Friend WithEvents NumericUpDown1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents chkChgLstQty As System.Windows.Forms.CheckBox
    Friend WithEvents chkDelHoldControl As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox19 As System.Windows.Forms.GroupBox
    Friend WithEvents chkAllowOutOfStockOrder As System.Windows.Forms.CheckBox
    Friend WithEvents chkAllowZeroPayment As System.Windows.Forms.CheckBox
    Friend WithEvents chkAllowRefundBill As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' Several credit-control check boxes sit next to each other. Each is read on its own and none
    ''' unchecks the others.
    ''' </summary>
    Friend WithEvents chkUserCreditCrtlOnHold As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' RadioButtons with AutoCheck clear each other only within the same parent container. Each set
    ''' of choices that must exclude each other has to share one GroupBox or panel.
    ''' </summary>
    Friend WithEvents rgCreditLimitOnPayment As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' It is possible for neither radio button in a set to be checked, for example before anything
    ''' is loaded. Code reading the choice needs a default for that case.
    ''' </summary>
    Friend WithEvents rgCreditLimitOnHold As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' CheckedChanged also fires for changes made in code.
    ''' </summary>
    Friend WithEvents chkUserCreditCrtl As System.Windows.Forms.CheckBox
    Friend WithEvents chkDisAllowStkZero As System.Windows.Forms.CheckBox
    Friend WithEvents chkQtyHoldControl As System.Windows.Forms.CheckBox
    Friend WithEvents chkUserToSmDetail As System.Windows.Forms.CheckBox
    Friend WithEvents chkUserToSmMaster As System.Windows.Forms.CheckBox
    Friend WithEvents chkAddUserToSm As System.Windows.Forms.CheckBox
    Friend WithEvents chkAlertPrice As System.Windows.Forms.CheckBox
    Friend WithEvents chkCancelItemReason As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' Holds the printing options. The page's controls are read through their fields whether or not
    ''' this page is showing.
    ''' </summary>
    Friend WithEvents wpPrinting As DevExpress.XtraWizard.WizardPage
    Friend WithEvents GrpKitchenWaitLst As System.Windows.Forms.GroupBox
    Friend WithEvents chkPrgPrint As System.Windows.Forms.CheckBox
    Friend WithEvents chkWaitPrint As System.Windows.Forms.CheckBox
    Friend WithEvents GrpMiscPrinting As System.Windows.Forms.GroupBox
    Friend WithEvents chkTranTable As System.Windows.Forms.CheckBox
    Friend WithEvents GrpHoldSales As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Friend WithEvents chkPromptHold As System.Windows.Forms.CheckBox
    Friend WithEvents chkPrintHoldMulti As System.Windows.Forms.CheckBox
    Friend WithEvents chkPrintPayMulti As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox18 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' Although the name reads like a Boolean, this field is a CheckBox. The setting itself is in
    ''' its Checked property.
    ''' </summary>
    Friend WithEvents IsDivertPrinter As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' Reading this choice means testing the Checked property of rbHoldNew, rbHoldAll and
    ''' rbHoldDonPrint in turn. If none is checked, no option matches.
    ''' </summary>
    Friend WithEvents rbHoldNew As System.Windows.Forms.RadioButton
    Friend WithEvents rbHoldAll As System.Windows.Forms.RadioButton
    Friend WithEvents rbHoldDonPrint As System.Windows.Forms.RadioButton
    Friend WithEvents rgPrinting As System.Windows.Forms.GroupBox
    Friend WithEvents chkShowMultiReceiptFormat As System.Windows.Forms.CheckBox
    Friend WithEvents edtPaperFeed As System.Windows.Forms.TextBox
    Friend WithEvents Label68 As System.Windows.Forms.Label
    Friend WithEvents chkEnablePrintCut As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' The printing choice is spread across three radio buttons. Only one is checked at a time if
    ''' they share a parent, and the value has to be rebuilt from whichever one is checked.
    ''' </summary>
    Friend WithEvents rbPrintAfterScan As System.Windows.Forms.RadioButton
    Friend WithEvents rbPrintAfterPay As System.Windows.Forms.RadioButton
    Friend WithEvents rbDontPrint As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' Groups the open-counter and close-counter options on a single wizard page.
    ''' </summary>
    Friend WithEvents wpOpenCounter As DevExpress.XtraWizard.WizardPage
    Friend WithEvents GrpOpenCounter As System.Windows.Forms.GroupBox
    Friend WithEvents chkClockOut As System.Windows.Forms.CheckBox
    Friend WithEvents chkHoldSale As System.Windows.Forms.CheckBox
    Friend WithEvents GrpCloseCounter As System.Windows.Forms.GroupBox
    Friend WithEvents chkCompulsoryCashCount As System.Windows.Forms.CheckBox
    Friend WithEvents Label90 As System.Windows.Forms.Label
    Friend WithEvents Label89 As System.Windows.Forms.Label
    Friend WithEvents chkPrintRefund As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' cboThenby and cboOrderBy are independent lists. Nothing in the controls stops both from
    ''' holding the same choice.
    ''' </summary>
    Friend WithEvents cboThenby As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' Each daily-report check box is a separate flag. Several can be checked at once.
    ''' </summary>
    Friend WithEvents chkDailyDetail As System.Windows.Forms.CheckBox
    Friend WithEvents cboOrderBy As System.Windows.Forms.ComboBox
    Friend WithEvents txtCounterOpenAmount As System.Windows.Forms.TextBox
    Friend WithEvents chkDailyCollection As System.Windows.Forms.CheckBox
    Friend WithEvents chkPrintCashCount As System.Windows.Forms.CheckBox
    Friend WithEvents Label88 As System.Windows.Forms.Label
    ''' <summary>
    ''' The two open-drawer check boxes, one after open and one after close, are independent of each
    ''' other.
    ''' </summary>
    Friend WithEvents chkOpenDrawerAfterClose As System.Windows.Forms.CheckBox
    Friend WithEvents chkCashCount As System.Windows.Forms.CheckBox
    Friend WithEvents chkDailySummary As System.Windows.Forms.CheckBox
    Friend WithEvents chkOpenDrawerAfterOpen As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' DomainUpDown keeps its choices as Objects in Items. SelectedItem is Nothing while
    ''' SelectedIndex is -1, so check the index before reading the item.
    ''' </summary>
    Friend WithEvents BusinessCutOffTime As System.Windows.Forms.DomainUpDown
    ''' <summary>
    ''' Its text is only what is displayed. Nothing here ties it to BusinessCutOffTime.
    ''' </summary>
    Friend WithEvents lblBusinessTime As System.Windows.Forms.Label
    Friend WithEvents wpMisc As DevExpress.XtraWizard.WizardPage
    ''' <summary>
    ''' Disabling this group disables chkUseFloorPlan with it.
    ''' </summary>
    Friend WithEvents grpTableStatus As System.Windows.Forms.GroupBox
    Friend WithEvents chkUseFloorPlan As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox11 As System.Windows.Forms.GroupBox
    Friend WithEvents chkVisibleButton As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' Despite the cbo prefix, this is a CheckBox. Read it through Checked, not SelectedItem.
    ''' </summary>
    Friend WithEvents cboAuditTrack As System.Windows.Forms.CheckBox
    Friend WithEvents GrpKioskEnquiry As System.Windows.Forms.GroupBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    ''' <summary>
    ''' Items are Objects, usually strings. A refresh time chosen here has to be parsed before it
    ''' can be used as a number, and an empty selection gives a SelectedIndex of -1.
    ''' </summary>
    Friend WithEvents cboKioskRefreshTime As System.Windows.Forms.ComboBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents chkKioskDisNotes As System.Windows.Forms.CheckBox
    Friend WithEvents chkEnqQty As System.Windows.Forms.CheckBox
    Friend WithEvents GrpReservation As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' cboAfterReserveTime and cboB4ReserverTime are separate lists. Each one's SelectedIndex is -1
    ''' until something is picked or loaded.
    ''' </summary>
    Friend WithEvents cboAfterReserveTime As System.Windows.Forms.ComboBox
    Friend WithEvents cboB4ReserverTime As System.Windows.Forms.ComboBox
    Friend WithEvents Label71 As System.Windows.Forms.Label
    Friend WithEvents Label72 As System.Windows.Forms.Label
    Friend WithEvents Label70 As System.Windows.Forms.Label
    Friend WithEvents Label69 As System.Windows.Forms.Label
    ''' <summary>
    ''' The two reservation check boxes are read independently of their time lists. A box can be
    ''' checked while its list has no selection.
    ''' </summary>
    Friend WithEvents chkAfterReserve As System.Windows.Forms.CheckBox
    Friend WithEvents chkB4Reserve As System.Windows.Forms.CheckBox
    Friend WithEvents GrpTimeAttend As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' Each time-attendance check box is independent. Checking one does not change the others.
    ''' </summary>
    Friend WithEvents chkSwipeOnly As System.Windows.Forms.CheckBox
    Friend WithEvents chkTAType As System.Windows.Forms.CheckBox
    Friend WithEvents chkTALoginPwdType As System.Windows.Forms.CheckBox
    Friend WithEvents GrpMemberPoint As System.Windows.Forms.GroupBox
    Friend WithEvents chkAlertMemExpDate As System.Windows.Forms.CheckBox
    Friend WithEvents chkPointExcludeDiscount As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' An independent flag. CheckedChanged also fires when code assigns Checked.
    ''' </summary>
    Friend WithEvents chkAllowPoint As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' Holds the promotion options. The radio sets on this page only exclude each other within
    ''' their own parent container.
    ''' </summary>
    Friend WithEvents wpPromotion As DevExpress.XtraWizard.WizardPage
    Friend WithEvents GroupBox12 As System.Windows.Forms.GroupBox
    Friend WithEvents chkAlertMinPriceMsg As System.Windows.Forms.CheckBox
    Friend WithEvents chkUseMinPrice As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox31 As System.Windows.Forms.GroupBox
    Friend WithEvents chkMemDiscNBuy1Free1 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox30 As System.Windows.Forms.GroupBox
    Friend WithEvents chkMemDiscNMixNMatch As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox29 As System.Windows.Forms.GroupBox
    Friend WithEvents chkMemDiscNQtyDisc As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox28 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' rgMemDiscNPWP1, rgMemDiscNPWP2 and rgMemDiscNPWP3 form one choice only when they share a
    ''' parent. Reading the choice means finding which of the three is checked.
    ''' </summary>
    Friend WithEvents rgMemDiscNPWP1 As System.Windows.Forms.RadioButton
    Friend WithEvents rgMemDiscNPWP3 As System.Windows.Forms.RadioButton
    Friend WithEvents rgMemDiscNPWP2 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox27 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' The same parent rule holds for rgMemDiscNStkPromo1 to rgMemDiscNStkPromo3. If they are in
    ''' different containers, more than one of them can be checked.
    ''' </summary>
    Friend WithEvents rgMemDiscNStkPromo1 As System.Windows.Forms.RadioButton
    Friend WithEvents rgMemDiscNStkPromo3 As System.Windows.Forms.RadioButton
    Friend WithEvents rgMemDiscNStkPromo2 As System.Windows.Forms.RadioButton
    Friend WithEvents GrpPwp As System.Windows.Forms.GroupBox
    Friend WithEvents chkPwpSameItem As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' Despite the txt prefix, this is a NumericUpDown. Use its Decimal Value, not Text, and note
    ''' that Value may lag typed input until the control loses focus.
    ''' </summary>
    Friend WithEvents txtPwpDifferentQty As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents chkPwpAllowDifferent As System.Windows.Forms.CheckBox
    Friend WithEvents GrpMember As System.Windows.Forms.GroupBox
    Friend WithEvents ChkIsMemConTrx As System.Windows.Forms.CheckBox
    Friend WithEvents Label73 As System.Windows.Forms.Label
    ''' <summary>
    ''' The typed value in Text and the chosen item can differ if typing is allowed. SelectedIndex
    ''' -1 means the current text is not one of the items.
    ''' </summary>
    Friend WithEvents CboMemPurQty As System.Windows.Forms.ComboBox
    Friend WithEvents chkIsMemPurQty As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' Groups the cash-drawer and customer display options.
    ''' </summary>
    Friend WithEvents wpCashDrawer As DevExpress.XtraWizard.WizardPage
    Friend WithEvents chkDiscountReason As System.Windows.Forms.CheckBox
    Friend WithEvents chkDiscountScreen As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox13 As System.Windows.Forms.GroupBox
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents chkDrawerCashCount As System.Windows.Forms.CheckBox
    Friend WithEvents chkDrawerCashInout As System.Windows.Forms.CheckBox
    Friend WithEvents chkDrawerCreditCard As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' The command is kept as list text. Whatever the list holds is what code reads back.
    ''' </summary>
    Friend WithEvents cboDrawerCommand As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' Click also fires when the button has focus and the user presses Enter or Space, not only on
    ''' a mouse click.
    ''' </summary>
    Friend WithEvents btnTestDrawer As System.Windows.Forms.Button
    ''' <summary>
    ''' Port names are stored as the items' text. A name that is not in the list leaves
    ''' SelectedIndex at -1.
    ''' </summary>
    Friend WithEvents cboDrawerPort As System.Windows.Forms.ComboBox
    Friend WithEvents chkLinkDrawer As System.Windows.Forms.CheckBox
    Friend WithEvents Label76 As System.Windows.Forms.Label
    Friend WithEvents Label78 As System.Windows.Forms.Label
    Friend WithEvents Label77 As System.Windows.Forms.Label
    ''' <summary>
    ''' Disabling this group disables every display-screen control inside it.
    ''' </summary>
    Friend WithEvents gbDisplayScreen As System.Windows.Forms.GroupBox
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    ''' <summary>
    ''' Generic designer names such as CheckBox16, ComboBox1 to ComboBox4 and TextBox2 to TextBox7
    ''' give no hint of their purpose. Only the handlers and code that read them show what they do.
    ''' </summary>
    Friend WithEvents CheckBox16 As System.Windows.Forms.CheckBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox3 As System.Windows.Forms.ComboBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents GroupBox15 As System.Windows.Forms.GroupBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    ''' <summary>
    ''' Button1 and Button2 raise Click independently. Each needs its own handler or a Handles
    ''' clause that lists both.
    ''' </summary>
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents RadioButton3 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton4 As System.Windows.Forms.RadioButton
    Friend WithEvents CheckBox17 As System.Windows.Forms.CheckBox
    Friend WithEvents ComboBox4 As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents CheckBox18 As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' Holds the settings page named by its own field.
    ''' </summary>
    Friend WithEvents wpGHL As DevExpress.XtraWizard.WizardPage
    Friend WithEvents GroupBox22 As System.Windows.Forms.GroupBox
    Friend WithEvents gvGHLCardType As System.Windows.Forms.DataGridView
    Friend WithEvents Label84 As System.Windows.Forms.Label
    Friend WithEvents Label83 As System.Windows.Forms.Label
    ''' <summary>
    ''' Free text. A blank or non-numeric entry has to be handled before it is turned into a number.
    ''' </summary>
    Friend WithEvents GHLTransactionResponseTimeout As System.Windows.Forms.TextBox
    Friend WithEvents GHLBankCharges As System.Windows.Forms.TextBox
    Friend WithEvents Label82 As System.Windows.Forms.Label
    Friend WithEvents Label81 As System.Windows.Forms.Label
    ''' <summary>
    ''' The combo's text is a String. Turning it into an enum value with Enum.Parse throws
    ''' ArgumentException for text that matches no member name.
    ''' </summary>
    Friend WithEvents GHLFlowControl As System.Windows.Forms.ComboBox
    Friend WithEvents Label80 As System.Windows.Forms.Label
    Friend WithEvents GHLParity As System.Windows.Forms.ComboBox
    Friend WithEvents Label79 As System.Windows.Forms.Label
    ''' <summary>
    ''' Items are Objects, so read SelectedItem as a String or read Text. SelectedIndex -1 means
    ''' nothing was chosen.
    ''' </summary>
    Friend WithEvents GHLStopBits As System.Windows.Forms.ComboBox
    Friend WithEvents Label75 As System.Windows.Forms.Label
    Friend WithEvents GHLDataBits As System.Windows.Forms.ComboBox
    Friend WithEvents Label85 As System.Windows.Forms.Label
    ''' <summary>
    ''' A numeric choice still arrives as text. Integer.TryParse avoids an exception when the list
    ''' is empty or the text has been edited.
    ''' </summary>
    Friend WithEvents GHLBaudRate As System.Windows.Forms.ComboBox
    Friend WithEvents Label86 As System.Windows.Forms.Label
    Friend WithEvents Label87 As System.Windows.Forms.Label
    ''' <summary>
    ''' When DropDownStyle allows typing, Text can hold a value that is not in Items, and
    ''' SelectedIndex then stays -1. SelectedItem is Nothing in that case, while Text still holds
    ''' the typed port name.
    ''' </summary>
    Friend WithEvents GHLComPort As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' The other controls on this page do not disable themselves when this is unchecked. Any such
    ''' link between them has to be made in code.
    ''' </summary>
    Friend WithEvents GHLCreditCardLink As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' Groups the card-reader parsing options and their test fields.
    ''' </summary>
    Friend WithEvents wpMagnetic As DevExpress.XtraWizard.WizardPage
    Friend WithEvents GroupBox23 As System.Windows.Forms.GroupBox
    Friend WithEvents btnTest As System.Windows.Forms.Button
    Friend WithEvents Label91 As System.Windows.Forms.Label
    ''' <summary>
    ''' A selection of -1 means no option was chosen. Code that indexes by this value needs a
    ''' default for that case.
    ''' </summary>
    Friend WithEvents cboTrackNum As System.Windows.Forms.ComboBox
    Friend WithEvents Label92 As System.Windows.Forms.Label
    Friend WithEvents Label93 As System.Windows.Forms.Label
    ''' <summary>
    ''' cboUserStartedWith and cboUserEndWith are separate lists. Nothing in the controls requires
    ''' both to be set.
    ''' </summary>
    Friend WithEvents cboUserStartedWith As System.Windows.Forms.ComboBox
    Friend WithEvents cboUserEndWith As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' Input typed here only stays in the control. Code has to read Text to act on it.
    ''' </summary>
    Friend WithEvents tbTestBox As System.Windows.Forms.TextBox
    Friend WithEvents Label94 As System.Windows.Forms.Label
    Friend WithEvents cboUserColumn As System.Windows.Forms.ComboBox
    Friend WithEvents Label95 As System.Windows.Forms.Label
    ''' <summary>
    ''' String.Split with a single-character separator matches that character exactly. If the chosen
    ''' text is empty, there is no separator to split on.
    ''' </summary>
    Friend WithEvents cboColumnSeparator As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' Its Text is overwritten each time code writes a result. Typing in it has no effect unless
    ''' code reads it back.
    ''' </summary>
    Friend WithEvents tbResult As System.Windows.Forms.TextBox
    Friend WithEvents GrpMSR As System.Windows.Forms.GroupBox
    Friend WithEvents txtcardNum As System.Windows.Forms.TextBox
    Friend WithEvents cboCardNameChar As System.Windows.Forms.ComboBox
    Friend WithEvents Label103 As System.Windows.Forms.Label
    Friend WithEvents cboCardNumChar As System.Windows.Forms.ComboBox
    Friend WithEvents Label104 As System.Windows.Forms.Label
    Friend WithEvents btnTestCreditCard As System.Windows.Forms.Button
    Friend WithEvents txtcardName As System.Windows.Forms.TextBox
    Friend WithEvents tbCreditCardInput As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Checked only records the choice. Any masking of the card number has to be done by code that
    ''' reads this flag.
    ''' </summary>
    Friend WithEvents chkMaskCardNum As System.Windows.Forms.CheckBox
    Friend WithEvents cboCreditCardEnd As System.Windows.Forms.ComboBox
    Friend WithEvents Label97 As System.Windows.Forms.Label
    ''' <summary>
    ''' Despite the lowercase name, this is an ordinary CheckBox read through Checked.
    ''' </summary>
    Friend WithEvents chkdisplayscreen As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' txtClose1, txtClose2, txtDisplay1 and txtDisplay2 are four separate lines. Each can be
    ''' blank, which reads back as an empty string.
    ''' </summary>
    Friend WithEvents txtClose2 As System.Windows.Forms.TextBox
    Friend WithEvents txtClose1 As System.Windows.Forms.TextBox
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents txtDisplay2 As System.Windows.Forms.TextBox
    Friend WithEvents txtDisplay1 As System.Windows.Forms.TextBox
    Friend WithEvents Label36 As System.Windows.Forms.Label
    ''' <summary>
    ''' ShowDialog returns DialogResult.OK only when a file is chosen. On Cancel, FileName keeps
    ''' whatever it held before, so read it only after an OK result. OpenSoundFileDialog behaves the
    ''' same way.
    ''' </summary>
    Friend WithEvents OpenFileDialog As System.Windows.Forms.OpenFileDialog
    ''' <summary>
    ''' Holds the update and license buttons.
    ''' </summary>
    Friend WithEvents wpActivation As DevExpress.XtraWizard.WizardPage
    Friend WithEvents btnCheckUpdates As System.Windows.Forms.Button
    Friend WithEvents btnLicensedeactivate As System.Windows.Forms.Button
    Friend WithEvents btnLicenseActive As System.Windows.Forms.Button
    ''' <summary>
    ''' A ContextMenuStrip appears only when it is assigned to a control's ContextMenuStrip property
    ''' or shown from code.
    ''' </summary>
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    ''' <summary>
    ''' A ToolStripMenuItem raises Click when chosen. With CheckOnClick left False, its Checked
    ''' state does not change by itself.
    ''' </summary>
    Friend WithEvents tsmcompany As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' Unlike a ToolStripButton, a SimpleButton takes focus, so the edited control's Validating
    ''' runs first. If Validating sets Cancel, Click does not run.
    ''' </summary>
    Friend WithEvents btnSave As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents tmsSync As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tmsTerminal As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tmsSales As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tmsSystem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tmsPrinting As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tmsOpenCounter As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tmsMisc As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tmsPromotion As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tmsCashDrawer As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tmsDisplay As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tmsGHL As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tmsMagnetic As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tmsWeighing As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tmsIncard As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' A separate box from txtCounterOpenAmount. The two can hold different values.
    ''' </summary>
    Friend WithEvents txtOpeningAmt As System.Windows.Forms.TextBox
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents GroupBox32 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' ToolStripButton1 follows the same no-focus rule as the other ToolStrip buttons.
    ''' </summary>
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label59 As System.Windows.Forms.Label
    ''' <summary>
    ''' The From and To boxes are not linked. A From value larger than To is accepted by the
    ''' controls themselves.
    ''' </summary>
    Friend WithEvents txtManualReadTo As System.Windows.Forms.TextBox
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents txtManualReadFr As System.Windows.Forms.TextBox
    Friend WithEvents Label60 As System.Windows.Forms.Label
    ''' <summary>
    ''' Same pairing as txtManualReadFr and txtManualReadTo, and the same lack of a range check
    ''' between the two.
    ''' </summary>
    Friend WithEvents txtMManualReadTo As System.Windows.Forms.TextBox
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents txtMManualReadFr As System.Windows.Forms.TextBox
    Friend WithEvents Label65 As System.Windows.Forms.Label
    Friend WithEvents grpOnHold As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' rgDepositType0 and rgDepositType1 exclude each other only if they share a parent. Neither is
    ''' required to be checked.
    ''' </summary>
    Friend WithEvents rgDepositType1 As System.Windows.Forms.RadioButton
    Friend WithEvents rgDepositType0 As System.Windows.Forms.RadioButton
    Friend WithEvents chkPrintEOD As System.Windows.Forms.CheckBox
    Friend WithEvents chkBillDiscExclItemDisc As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox34 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' A saved printer name that is not in Items leaves SelectedIndex at -1, so check the index
    ''' before relying on the selection.
    ''' </summary>
    Friend WithEvents cboPrinter As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' rbCCTVFile and rbCCTVPrinter are separate radio buttons, and chkCCTVFile is an independent
    ''' check box beside them.
    ''' </summary>
    Friend WithEvents rbCCTVFile As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' ButtonEdit raises ButtonClick for its embedded button, which is a separate event from Click
    ''' on the edit area. beSolvaDexSoundFile works the same way.
    ''' </summary>
    Friend WithEvents beFile As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents rbCCTVPrinter As System.Windows.Forms.RadioButton
    Friend WithEvents chkCCTVFile As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' Holds the page named by its own field, along with its weighing and card-reader controls.
    ''' </summary>
    Friend WithEvents wpIncard As DevExpress.XtraWizard.WizardPage
    Friend WithEvents lblInCardSecureCode As System.Windows.Forms.Label
    Friend WithEvents Label150 As System.Windows.Forms.Label
    Friend WithEvents Label149 As System.Windows.Forms.Label
    ''' <summary>
    ''' Each NumericUpDown in the weighing group keeps its own Minimum and Maximum. A pair such as
    ''' From 5 and To 3 is accepted, because the controls do not compare each other.
    ''' </summary>
    Friend WithEvents txtWeightM2QtyTo As System.Windows.Forms.NumericUpDown
    Friend WithEvents txtWeightM2QtyFrom As System.Windows.Forms.NumericUpDown
    ''' <summary>
    ''' These prefix boxes are free text, read as Strings.
    ''' </summary>
    Friend WithEvents txtWeightM2PrefixQtyWithoutDecimal As System.Windows.Forms.TextBox
    Friend WithEvents txtWeightM2PrefixQtyWithDecimal As System.Windows.Forms.TextBox
    Friend WithEvents Label147 As System.Windows.Forms.Label
    Friend WithEvents Label140 As System.Windows.Forms.Label
    Friend WithEvents Label106 As System.Windows.Forms.Label
    ''' <summary>
    ''' Checking this does not enable or disable the weighing fields by itself.
    ''' </summary>
    Friend WithEvents chkIsWeighingMethod2 As System.Windows.Forms.CheckBox
    Friend WithEvents txtWeightM2AmtTo As System.Windows.Forms.NumericUpDown
    Friend WithEvents txtWeightM2AmtFrom As System.Windows.Forms.NumericUpDown
    Friend WithEvents txtWeightM2BarcodeTo As System.Windows.Forms.NumericUpDown
    Friend WithEvents txtWeightM2BarcodeFrom As System.Windows.Forms.NumericUpDown
    Friend WithEvents txtWeightM2PrefixTo As System.Windows.Forms.NumericUpDown
    Friend WithEvents txtWeightM2PrefixFrom As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label159 As System.Windows.Forms.Label
    ''' <summary>
    ''' Holds the port selection for this page.
    ''' </summary>
    Friend WithEvents wpRevenueTerminal As DevExpress.XtraWizard.WizardPage
    Friend WithEvents lblRevenueCOMPort As System.Windows.Forms.Label
    ''' <summary>
    ''' If no port is picked, SelectedIndex is -1 and SelectedItem is Nothing.
    ''' </summary>
    Friend WithEvents cboRevenueCOMPort As System.Windows.Forms.ComboBox
    Friend WithEvents tmsRevenueTerminal As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GroupBox38 As System.Windows.Forms.GroupBox
    Friend WithEvents Label160 As System.Windows.Forms.Label
    ''' <summary>
    ''' Clicking the button does nothing to txtLogoPicPath unless its handler writes the chosen path
    ''' there.
    ''' </summary>
    Friend WithEvents btnLogoPic As System.Windows.Forms.Button
    ''' <summary>
    ''' Holds a path as text. The box does not check that the file exists.
    ''' </summary>
    Friend WithEvents txtLogoPicPath As System.Windows.Forms.TextBox
    Friend WithEvents gbIncardRequestTime As System.Windows.Forms.GroupBox
    Friend WithEvents lblIncardRequestTime As System.Windows.Forms.Label
    ''' <summary>
    ''' Free text. Parse it before using it as a number.
    ''' </summary>
    Friend WithEvents txtInCardRequestTime As System.Windows.Forms.TextBox
    Friend WithEvents grpFingerPrint As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' A LinkLabel reports clicks through LinkClicked, and LinkVisited stays False unless code sets
    ''' it.
    ''' </summary>
    Friend WithEvents LinkLabel2 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    ''' <summary>
    ''' An independent flag. It does not enable or disable anything else by itself.
    ''' </summary>
    Friend WithEvents chkFingerPrint As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox42 As System.Windows.Forms.GroupBox
    Friend WithEvents beSolvaDexSoundFile As DevExpress.XtraEditors.ButtonEdit
    ''' <summary>
    ''' CheckEdit exposes the state through Checked and raises CheckedChanged, including when code
    ''' sets the value.
    ''' </summary>
    Friend WithEvents chkEnableSoundNotification As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents Label164 As System.Windows.Forms.Label
    Friend WithEvents OpenSoundFileDialog As System.Windows.Forms.OpenFileDialog
    ''' <summary>
    ''' A TextEdit keeps its value in EditValue as an Object, which can be Nothing. Text gives the
    ''' display string.
    ''' </summary>
    Friend WithEvents txtSolvaDexSoundFile As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtSolvaDexLicenseID As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtSolvaDexIdentity As DevExpress.XtraEditors.TextEdit
    Friend WithEvents GroupBox44 As System.Windows.Forms.GroupBox
    Friend WithEvents Label163 As System.Windows.Forms.Label
    ''' <summary>
    ''' The selected port name comes back as item text. -1 means none was chosen.
    ''' </summary>
    Friend WithEvents cboRMSTouchNGoComport As System.Windows.Forms.ComboBox
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    ''' <summary>
    ''' Items live in Properties.Items. EditValue holds the chosen item or the typed text, depending
    ''' on TextEditStyle.
    ''' </summary>
    Friend WithEvents cboPOSTheme As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents Label162 As System.Windows.Forms.Label
    ''' <summary>
    ''' Parse the typed amount before comparing it with a number.
    ''' </summary>
    Friend WithEvents txtCashLimitAlert As System.Windows.Forms.TextBox
    Friend WithEvents Label161 As System.Windows.Forms.Label
    ''' <summary>
    ''' Each of the last check boxes is an independent flag read through Checked.
    ''' </summary>
    Friend WithEvents chkIsSubmitNonMemSales As System.Windows.Forms.CheckBox
    Friend WithEvents chkEnableINCardAPIRequestLog As System.Windows.Forms.CheckBox
    Friend WithEvents chkPrintCloseCounterSlip As System.Windows.Forms.CheckBox

    ''' <summary>
    ''' Starts False. It is a separate flag, not read from WeighingMachinePort.IsOpen, so the two
    ''' can disagree if one changes without the other.
    ''' </summary>
    Dim bWeighingComOpen As Boolean
    ''' <summary>
    ''' Starts as Nothing. Appending with &amp; treats Nothing as an empty string, so the first
    ''' append needs no setup, and Len of Nothing is 0. Calling .Length on it directly throws
    ''' NullReferenceException.
    ''' </summary>
    Dim sWeighingReadBuffer As String
    ''' <summary>
    ''' Starts as Nothing and stays Nothing until assigned, so every use has to check it first.
    ''' SqlConnection is IDisposable and holds a pooled connection while open, so whoever opens it
    ''' also has to close or dispose it.
    ''' </summary>
    Dim POSServer_SQLClient As System.Data.SqlClient.SqlConnection
End Class
