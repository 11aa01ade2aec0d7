Partial Class frmSetupWizard

    ''' <summary>
    ''' Builds the wizard: each page lists its settings top down, each input beside its label, in the order the
    ''' wizard walks them; btnSave lies below the pages.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.WCSetting = New DevExpress.XtraWizard.WizardControl()
        Me.wpWelcome = New DevExpress.XtraWizard.WelcomeWizardPage()
        Me.wpCompanyInfo = New DevExpress.XtraWizard.WizardPage()
        Me.wpComplete = New DevExpress.XtraWizard.CompletionWizardPage()
        Me.WpSync = New DevExpress.XtraWizard.WizardPage()
        Me.wpTerminalSetting = New DevExpress.XtraWizard.WizardPage()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.txtWebsite = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.txtEmail = New System.Windows.Forms.TextBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.txtFax = New System.Windows.Forms.TextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.txtTelephone = New System.Windows.Forms.TextBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.txtAdd4 = New System.Windows.Forms.TextBox()
        Me.txtAdd3 = New System.Windows.Forms.TextBox()
        Me.txtAdd2 = New System.Windows.Forms.TextBox()
        Me.txtAdd1 = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.txtRocNo = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.txtCompanyName = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.ToolStrip4 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripButton20 = New System.Windows.Forms.ToolStripButton()
        Me.txtUpPort = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtUpHost = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtUpCounter = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.ToolStrip5 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripButton21 = New System.Windows.Forms.ToolStripButton()
        Me.txtDownPort = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.txtDownHost = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.txtDownCounter = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.txtTerminal = New System.Windows.Forms.TextBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.FNBDataSet = New FNBDataSet()
        Me.SysCompanyProfileBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SysCompanyProfileTableAdapter = New FNBDataSetTableAdapters.SysCompanyProfileTableAdapter()
        Me.SysSettingBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SysSettingTableAdapter = New FNBDataSetTableAdapters.SysSettingTableAdapter()
        Me.SysDocNoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SysDocNoTableAdapter = New FNBDataSetTableAdapters.SysDocNoTableAdapter()
        Me.AcDefAccBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.AcDefAccTableAdapter = New FNBDataSetTableAdapters.AcDefAccTableAdapter()
        Me.wpSales = New DevExpress.XtraWizard.WizardPage()
        Me.txtDefaultCardId = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.grpSalesPerson = New System.Windows.Forms.GroupBox()
        Me.chkSMPromptForItem = New System.Windows.Forms.CheckBox()
        Me.chkSMTrxType = New System.Windows.Forms.CheckBox()
        Me.wpOperation = New DevExpress.XtraWizard.WizardPage()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.chkPayClose = New System.Windows.Forms.CheckBox()
        Me.chkDescription1 = New System.Windows.Forms.CheckBox()
        Me.chkAutoUser = New System.Windows.Forms.CheckBox()
        Me.chkShutDown = New System.Windows.Forms.CheckBox()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.cboStartupScreen = New System.Windows.Forms.ComboBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.chkRoundCent = New System.Windows.Forms.CheckBox()
        Me.chkTable = New System.Windows.Forms.CheckBox()
        Me.chkPax = New System.Windows.Forms.CheckBox()
        Me.chkGoSalesAfterSelectTable = New System.Windows.Forms.CheckBox()
        Me.chkValidateTable = New System.Windows.Forms.CheckBox()
        Me.GrpCreditControl = New System.Windows.Forms.GroupBox()
        Me.GroupBox17 = New System.Windows.Forms.GroupBox()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.NumRefreshRetrieve = New System.Windows.Forms.NumericUpDown()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.NumericUpDown2 = New System.Windows.Forms.NumericUpDown()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.NumericUpDown1 = New System.Windows.Forms.NumericUpDown()
        Me.chkChgLstQty = New System.Windows.Forms.CheckBox()
        Me.chkDelHoldControl = New System.Windows.Forms.CheckBox()
        Me.GroupBox19 = New System.Windows.Forms.GroupBox()
        Me.chkAllowOutOfStockOrder = New System.Windows.Forms.CheckBox()
        Me.chkAllowZeroPayment = New System.Windows.Forms.CheckBox()
        Me.chkAllowRefundBill = New System.Windows.Forms.CheckBox()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.chkUserCreditCrtlOnHold = New System.Windows.Forms.CheckBox()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.rgCreditLimitOnPayment = New System.Windows.Forms.RadioButton()
        Me.rgCreditLimitOnHold = New System.Windows.Forms.RadioButton()
        Me.chkUserCreditCrtl = New System.Windows.Forms.CheckBox()
        Me.chkDisAllowStkZero = New System.Windows.Forms.CheckBox()
        Me.chkQtyHoldControl = New System.Windows.Forms.CheckBox()
        Me.chkUserToSmDetail = New System.Windows.Forms.CheckBox()
        Me.chkUserToSmMaster = New System.Windows.Forms.CheckBox()
        Me.chkAddUserToSm = New System.Windows.Forms.CheckBox()
        Me.chkAlertPrice = New System.Windows.Forms.CheckBox()
        Me.chkCancelItemReason = New System.Windows.Forms.CheckBox()
        Me.wpPrinting = New DevExpress.XtraWizard.WizardPage()
        Me.GrpKitchenWaitLst = New System.Windows.Forms.GroupBox()
        Me.chkPrgPrint = New System.Windows.Forms.CheckBox()
        Me.chkWaitPrint = New System.Windows.Forms.CheckBox()
        Me.GrpMiscPrinting = New System.Windows.Forms.GroupBox()
        Me.chkTranTable = New System.Windows.Forms.CheckBox()
        Me.GrpHoldSales = New System.Windows.Forms.GroupBox()
        Me.GroupBox10 = New System.Windows.Forms.GroupBox()
        Me.chkPromptHold = New System.Windows.Forms.CheckBox()
        Me.chkPrintHoldMulti = New System.Windows.Forms.CheckBox()
        Me.chkPrintPayMulti = New System.Windows.Forms.CheckBox()
        Me.GroupBox18 = New System.Windows.Forms.GroupBox()
        Me.IsDivertPrinter = New System.Windows.Forms.CheckBox()
        Me.rbHoldNew = New System.Windows.Forms.RadioButton()
        Me.rbHoldAll = New System.Windows.Forms.RadioButton()
        Me.rbHoldDonPrint = New System.Windows.Forms.RadioButton()
        Me.rgPrinting = New System.Windows.Forms.GroupBox()
        Me.chkShowMultiReceiptFormat = New System.Windows.Forms.CheckBox()
        Me.edtPaperFeed = New System.Windows.Forms.TextBox()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.chkEnablePrintCut = New System.Windows.Forms.CheckBox()
        Me.rbPrintAfterScan = New System.Windows.Forms.RadioButton()
        Me.rbPrintAfterPay = New System.Windows.Forms.RadioButton()
        Me.rbDontPrint = New System.Windows.Forms.RadioButton()
        Me.wpOpenCounter = New DevExpress.XtraWizard.WizardPage()
        Me.GrpOpenCounter = New System.Windows.Forms.GroupBox()
        Me.chkClockOut = New System.Windows.Forms.CheckBox()
        Me.chkHoldSale = New System.Windows.Forms.CheckBox()
        Me.GrpCloseCounter = New System.Windows.Forms.GroupBox()
        Me.chkCompulsoryCashCount = New System.Windows.Forms.CheckBox()
        Me.Label90 = New System.Windows.Forms.Label()
        Me.Label89 = New System.Windows.Forms.Label()
        Me.chkPrintRefund = New System.Windows.Forms.CheckBox()
        Me.cboThenby = New System.Windows.Forms.ComboBox()
        Me.chkDailyDetail = New System.Windows.Forms.CheckBox()
        Me.cboOrderBy = New System.Windows.Forms.ComboBox()
        Me.txtCounterOpenAmount = New System.Windows.Forms.TextBox()
        Me.chkDailyCollection = New System.Windows.Forms.CheckBox()
        Me.chkPrintCashCount = New System.Windows.Forms.CheckBox()
        Me.Label88 = New System.Windows.Forms.Label()
        Me.chkOpenDrawerAfterClose = New System.Windows.Forms.CheckBox()
        Me.chkCashCount = New System.Windows.Forms.CheckBox()
        Me.chkDailySummary = New System.Windows.Forms.CheckBox()
        Me.chkOpenDrawerAfterOpen = New System.Windows.Forms.CheckBox()
        Me.BusinessCutOffTime = New System.Windows.Forms.DomainUpDown()
        Me.lblBusinessTime = New System.Windows.Forms.Label()
        Me.wpMisc = New DevExpress.XtraWizard.WizardPage()
        Me.grpTableStatus = New System.Windows.Forms.GroupBox()
        Me.chkUseFloorPlan = New System.Windows.Forms.CheckBox()
        Me.GroupBox11 = New System.Windows.Forms.GroupBox()
        Me.chkVisibleButton = New System.Windows.Forms.CheckBox()
        Me.cboAuditTrack = New System.Windows.Forms.CheckBox()
        Me.GrpKioskEnquiry = New System.Windows.Forms.GroupBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.cboKioskRefreshTime = New System.Windows.Forms.ComboBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.chkKioskDisNotes = New System.Windows.Forms.CheckBox()
        Me.chkEnqQty = New System.Windows.Forms.CheckBox()
        Me.GrpReservation = New System.Windows.Forms.GroupBox()
        Me.cboAfterReserveTime = New System.Windows.Forms.ComboBox()
        Me.cboB4ReserverTime = New System.Windows.Forms.ComboBox()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.chkAfterReserve = New System.Windows.Forms.CheckBox()
        Me.chkB4Reserve = New System.Windows.Forms.CheckBox()
        Me.GrpTimeAttend = New System.Windows.Forms.GroupBox()
        Me.chkSwipeOnly = New System.Windows.Forms.CheckBox()
        Me.chkTAType = New System.Windows.Forms.CheckBox()
        Me.chkTALoginPwdType = New System.Windows.Forms.CheckBox()
        Me.GrpMemberPoint = New System.Windows.Forms.GroupBox()
        Me.chkAlertMemExpDate = New System.Windows.Forms.CheckBox()
        Me.chkPointExcludeDiscount = New System.Windows.Forms.CheckBox()
        Me.chkAllowPoint = New System.Windows.Forms.CheckBox()
        Me.wpPromotion = New DevExpress.XtraWizard.WizardPage()
        Me.GroupBox12 = New System.Windows.Forms.GroupBox()
        Me.chkAlertMinPriceMsg = New System.Windows.Forms.CheckBox()
        Me.chkUseMinPrice = New System.Windows.Forms.CheckBox()
        Me.GroupBox31 = New System.Windows.Forms.GroupBox()
        Me.chkMemDiscNBuy1Free1 = New System.Windows.Forms.CheckBox()
        Me.GroupBox30 = New System.Windows.Forms.GroupBox()
        Me.chkMemDiscNMixNMatch = New System.Windows.Forms.CheckBox()
        Me.GroupBox29 = New System.Windows.Forms.GroupBox()
        Me.chkMemDiscNQtyDisc = New System.Windows.Forms.CheckBox()
        Me.GroupBox28 = New System.Windows.Forms.GroupBox()
        Me.rgMemDiscNPWP1 = New System.Windows.Forms.RadioButton()
        Me.rgMemDiscNPWP3 = New System.Windows.Forms.RadioButton()
        Me.rgMemDiscNPWP2 = New System.Windows.Forms.RadioButton()
        Me.GroupBox27 = New System.Windows.Forms.GroupBox()
        Me.rgMemDiscNStkPromo1 = New System.Windows.Forms.RadioButton()
        Me.rgMemDiscNStkPromo3 = New System.Windows.Forms.RadioButton()
        Me.rgMemDiscNStkPromo2 = New System.Windows.Forms.RadioButton()
        Me.GrpPwp = New System.Windows.Forms.GroupBox()
        Me.chkPwpSameItem = New System.Windows.Forms.CheckBox()
        Me.txtPwpDifferentQty = New System.Windows.Forms.NumericUpDown()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.chkPwpAllowDifferent = New System.Windows.Forms.CheckBox()
        Me.GrpMember = New System.Windows.Forms.GroupBox()
        Me.ChkIsMemConTrx = New System.Windows.Forms.CheckBox()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.CboMemPurQty = New System.Windows.Forms.ComboBox()
        Me.chkIsMemPurQty = New System.Windows.Forms.CheckBox()
        Me.wpCashDrawer = New DevExpress.XtraWizard.WizardPage()
        Me.chkDiscountReason = New System.Windows.Forms.CheckBox()
        Me.chkDiscountScreen = New System.Windows.Forms.CheckBox()
        Me.GroupBox13 = New System.Windows.Forms.GroupBox()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.chkDrawerCashCount = New System.Windows.Forms.CheckBox()
        Me.chkDrawerCashInout = New System.Windows.Forms.CheckBox()
        Me.chkDrawerCreditCard = New System.Windows.Forms.CheckBox()
        Me.cboDrawerCommand = New System.Windows.Forms.ComboBox()
        Me.btnTestDrawer = New System.Windows.Forms.Button()
        Me.cboDrawerPort = New System.Windows.Forms.ComboBox()
        Me.chkLinkDrawer = New System.Windows.Forms.CheckBox()
        Me.Label76 = New System.Windows.Forms.Label()
        Me.Label78 = New System.Windows.Forms.Label()
        Me.Label77 = New System.Windows.Forms.Label()
        Me.gbDisplayScreen = New System.Windows.Forms.GroupBox()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.CheckBox16 = New System.Windows.Forms.CheckBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.ComboBox2 = New System.Windows.Forms.ComboBox()
        Me.ComboBox3 = New System.Windows.Forms.ComboBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.GroupBox15 = New System.Windows.Forms.GroupBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.RadioButton3 = New System.Windows.Forms.RadioButton()
        Me.RadioButton4 = New System.Windows.Forms.RadioButton()
        Me.CheckBox17 = New System.Windows.Forms.CheckBox()
        Me.ComboBox4 = New System.Windows.Forms.ComboBox()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.CheckBox18 = New System.Windows.Forms.CheckBox()
        Me.wpGHL = New DevExpress.XtraWizard.WizardPage()
        Me.GroupBox22 = New System.Windows.Forms.GroupBox()
        Me.gvGHLCardType = New System.Windows.Forms.DataGridView()
        Me.Label84 = New System.Windows.Forms.Label()
        Me.Label83 = New System.Windows.Forms.Label()
        Me.GHLTransactionResponseTimeout = New System.Windows.Forms.TextBox()
        Me.GHLBankCharges = New System.Windows.Forms.TextBox()
        Me.Label82 = New System.Windows.Forms.Label()
        Me.Label81 = New System.Windows.Forms.Label()
        Me.GHLFlowControl = New System.Windows.Forms.ComboBox()
        Me.Label80 = New System.Windows.Forms.Label()
        Me.GHLParity = New System.Windows.Forms.ComboBox()
        Me.Label79 = New System.Windows.Forms.Label()
        Me.GHLStopBits = New System.Windows.Forms.ComboBox()
        Me.Label75 = New System.Windows.Forms.Label()
        Me.GHLDataBits = New System.Windows.Forms.ComboBox()
        Me.Label85 = New System.Windows.Forms.Label()
        Me.GHLBaudRate = New System.Windows.Forms.ComboBox()
        Me.Label86 = New System.Windows.Forms.Label()
        Me.Label87 = New System.Windows.Forms.Label()
        Me.GHLComPort = New System.Windows.Forms.ComboBox()
        Me.GHLCreditCardLink = New System.Windows.Forms.CheckBox()
        Me.wpMagnetic = New DevExpress.XtraWizard.WizardPage()
        Me.GroupBox23 = New System.Windows.Forms.GroupBox()
        Me.btnTest = New System.Windows.Forms.Button()
        Me.Label91 = New System.Windows.Forms.Label()
        Me.cboTrackNum = New System.Windows.Forms.ComboBox()
        Me.Label92 = New System.Windows.Forms.Label()
        Me.Label93 = New System.Windows.Forms.Label()
        Me.cboUserStartedWith = New System.Windows.Forms.ComboBox()
        Me.cboUserEndWith = New System.Windows.Forms.ComboBox()
        Me.tbTestBox = New System.Windows.Forms.TextBox()
        Me.Label94 = New System.Windows.Forms.Label()
        Me.cboUserColumn = New System.Windows.Forms.ComboBox()
        Me.Label95 = New System.Windows.Forms.Label()
        Me.cboColumnSeparator = New System.Windows.Forms.ComboBox()
        Me.tbResult = New System.Windows.Forms.TextBox()
        Me.GrpMSR = New System.Windows.Forms.GroupBox()
        Me.txtcardNum = New System.Windows.Forms.TextBox()
        Me.cboCardNameChar = New System.Windows.Forms.ComboBox()
        Me.Label103 = New System.Windows.Forms.Label()
        Me.cboCardNumChar = New System.Windows.Forms.ComboBox()
        Me.Label104 = New System.Windows.Forms.Label()
        Me.btnTestCreditCard = New System.Windows.Forms.Button()
        Me.txtcardName = New System.Windows.Forms.TextBox()
        Me.tbCreditCardInput = New System.Windows.Forms.TextBox()
        Me.chkMaskCardNum = New System.Windows.Forms.CheckBox()
        Me.cboCreditCardEnd = New System.Windows.Forms.ComboBox()
        Me.Label97 = New System.Windows.Forms.Label()
        Me.chkdisplayscreen = New System.Windows.Forms.CheckBox()
        Me.txtClose2 = New System.Windows.Forms.TextBox()
        Me.txtClose1 = New System.Windows.Forms.TextBox()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.txtDisplay2 = New System.Windows.Forms.TextBox()
        Me.txtDisplay1 = New System.Windows.Forms.TextBox()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.OpenFileDialog = New System.Windows.Forms.OpenFileDialog()
        Me.wpActivation = New DevExpress.XtraWizard.WizardPage()
        Me.btnCheckUpdates = New System.Windows.Forms.Button()
        Me.btnLicensedeactivate = New System.Windows.Forms.Button()
        Me.btnLicenseActive = New System.Windows.Forms.Button()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.tsmcompany = New System.Windows.Forms.ToolStripMenuItem()
        Me.btnSave = New DevExpress.XtraEditors.SimpleButton()
        Me.tmsSync = New System.Windows.Forms.ToolStripMenuItem()
        Me.tmsTerminal = New System.Windows.Forms.ToolStripMenuItem()
        Me.tmsSales = New System.Windows.Forms.ToolStripMenuItem()
        Me.tmsSystem = New System.Windows.Forms.ToolStripMenuItem()
        Me.tmsPrinting = New System.Windows.Forms.ToolStripMenuItem()
        Me.tmsOpenCounter = New System.Windows.Forms.ToolStripMenuItem()
        Me.tmsMisc = New System.Windows.Forms.ToolStripMenuItem()
        Me.tmsPromotion = New System.Windows.Forms.ToolStripMenuItem()
        Me.tmsCashDrawer = New System.Windows.Forms.ToolStripMenuItem()
        Me.tmsDisplay = New System.Windows.Forms.ToolStripMenuItem()
        Me.tmsGHL = New System.Windows.Forms.ToolStripMenuItem()
        Me.tmsMagnetic = New System.Windows.Forms.ToolStripMenuItem()
        Me.tmsWeighing = New System.Windows.Forms.ToolStripMenuItem()
        Me.tmsIncard = New System.Windows.Forms.ToolStripMenuItem()
        Me.txtOpeningAmt = New System.Windows.Forms.TextBox()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.GroupBox32 = New System.Windows.Forms.GroupBox()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.TextBox9 = New System.Windows.Forms.TextBox()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.txtManualReadTo = New System.Windows.Forms.TextBox()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.txtManualReadFr = New System.Windows.Forms.TextBox()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.txtMManualReadTo = New System.Windows.Forms.TextBox()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.txtMManualReadFr = New System.Windows.Forms.TextBox()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.grpOnHold = New System.Windows.Forms.GroupBox()
        Me.rgDepositType1 = New System.Windows.Forms.RadioButton()
        Me.rgDepositType0 = New System.Windows.Forms.RadioButton()
        Me.chkPrintEOD = New System.Windows.Forms.CheckBox()
        Me.chkBillDiscExclItemDisc = New System.Windows.Forms.CheckBox()
        Me.GroupBox34 = New System.Windows.Forms.GroupBox()
        Me.cboPrinter = New System.Windows.Forms.ComboBox()
        Me.rbCCTVFile = New System.Windows.Forms.RadioButton()
        Me.beFile = New DevExpress.XtraEditors.ButtonEdit()
        Me.rbCCTVPrinter = New System.Windows.Forms.RadioButton()
        Me.chkCCTVFile = New System.Windows.Forms.CheckBox()
        Me.wpIncard = New DevExpress.XtraWizard.WizardPage()
        Me.lblInCardSecureCode = New System.Windows.Forms.Label()
        Me.Label150 = New System.Windows.Forms.Label()
        Me.Label149 = New System.Windows.Forms.Label()
        Me.txtWeightM2QtyTo = New System.Windows.Forms.NumericUpDown()
        Me.txtWeightM2QtyFrom = New System.Windows.Forms.NumericUpDown()
        Me.txtWeightM2PrefixQtyWithoutDecimal = New System.Windows.Forms.TextBox()
        Me.txtWeightM2PrefixQtyWithDecimal = New System.Windows.Forms.TextBox()
        Me.Label147 = New System.Windows.Forms.Label()
        Me.Label140 = New System.Windows.Forms.Label()
        Me.Label106 = New System.Windows.Forms.Label()
        Me.chkIsWeighingMethod2 = New System.Windows.Forms.CheckBox()
        Me.txtWeightM2AmtTo = New System.Windows.Forms.NumericUpDown()
        Me.txtWeightM2AmtFrom = New System.Windows.Forms.NumericUpDown()
        Me.txtWeightM2BarcodeTo = New System.Windows.Forms.NumericUpDown()
        Me.txtWeightM2BarcodeFrom = New System.Windows.Forms.NumericUpDown()
        Me.txtWeightM2PrefixTo = New System.Windows.Forms.NumericUpDown()
        Me.txtWeightM2PrefixFrom = New System.Windows.Forms.NumericUpDown()
        Me.Label159 = New System.Windows.Forms.Label()
        Me.wpRevenueTerminal = New DevExpress.XtraWizard.WizardPage()
        Me.lblRevenueCOMPort = New System.Windows.Forms.Label()
        Me.cboRevenueCOMPort = New System.Windows.Forms.ComboBox()
        Me.tmsRevenueTerminal = New System.Windows.Forms.ToolStripMenuItem()
        Me.GroupBox38 = New System.Windows.Forms.GroupBox()
        Me.Label160 = New System.Windows.Forms.Label()
        Me.btnLogoPic = New System.Windows.Forms.Button()
        Me.txtLogoPicPath = New System.Windows.Forms.TextBox()
        Me.gbIncardRequestTime = New System.Windows.Forms.GroupBox()
        Me.lblIncardRequestTime = New System.Windows.Forms.Label()
        Me.txtInCardRequestTime = New System.Windows.Forms.TextBox()
        Me.grpFingerPrint = New System.Windows.Forms.GroupBox()
        Me.LinkLabel2 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.chkFingerPrint = New System.Windows.Forms.CheckBox()
        Me.GroupBox42 = New System.Windows.Forms.GroupBox()
        Me.beSolvaDexSoundFile = New DevExpress.XtraEditors.ButtonEdit()
        Me.chkEnableSoundNotification = New DevExpress.XtraEditors.CheckEdit()
        Me.Label164 = New System.Windows.Forms.Label()
        Me.OpenSoundFileDialog = New System.Windows.Forms.OpenFileDialog()
        Me.txtSolvaDexSoundFile = New DevExpress.XtraEditors.TextEdit()
        Me.txtSolvaDexLicenseID = New DevExpress.XtraEditors.TextEdit()
        Me.txtSolvaDexIdentity = New DevExpress.XtraEditors.TextEdit()
        Me.GroupBox44 = New System.Windows.Forms.GroupBox()
        Me.Label163 = New System.Windows.Forms.Label()
        Me.cboRMSTouchNGoComport = New System.Windows.Forms.ComboBox()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.cboPOSTheme = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.Label162 = New System.Windows.Forms.Label()
        Me.txtCashLimitAlert = New System.Windows.Forms.TextBox()
        Me.Label161 = New System.Windows.Forms.Label()
        Me.chkIsSubmitNonMemSales = New System.Windows.Forms.CheckBox()
        Me.chkEnableINCardAPIRequestLog = New System.Windows.Forms.CheckBox()
        Me.chkPrintCloseCounterSlip = New System.Windows.Forms.CheckBox()
        Me.cboCreditCardStart = New System.Windows.Forms.ComboBox()
        Me.Label96 = New System.Windows.Forms.Label()
        Me.GroupBox24 = New System.Windows.Forms.GroupBox()
        Me.cboMemberEndWith = New System.Windows.Forms.ComboBox()
        Me.Label102 = New System.Windows.Forms.Label()
        Me.cboMemberTrackNum = New System.Windows.Forms.ComboBox()
        Me.Label101 = New System.Windows.Forms.Label()
        Me.Label100 = New System.Windows.Forms.Label()
        Me.TbMemberResult = New System.Windows.Forms.TextBox()
        Me.cboMemberStartWith = New System.Windows.Forms.ComboBox()
        Me.cboMemberFieldSeparator = New System.Windows.Forms.ComboBox()
        Me.btnMemberTest = New System.Windows.Forms.Button()
        Me.Label98 = New System.Windows.Forms.Label()
        Me.tbMemberInput = New System.Windows.Forms.TextBox()
        Me.cboMemberColumn = New System.Windows.Forms.ComboBox()
        Me.Label99 = New System.Windows.Forms.Label()
        Me.wpWeighing = New DevExpress.XtraWizard.WizardPage()
        Me.GrpWeighing = New System.Windows.Forms.GroupBox()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.txtWeightPreAmtDec = New System.Windows.Forms.NumericUpDown()
        Me.txtWeightPreQtyDec = New System.Windows.Forms.NumericUpDown()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.txtWeightPreAmt = New System.Windows.Forms.TextBox()
        Me.txtWeightPreQty = New System.Windows.Forms.TextBox()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.txtWeightQtyAmtTo = New System.Windows.Forms.NumericUpDown()
        Me.txtWeightBarcodeTo = New System.Windows.Forms.NumericUpDown()
        Me.txtWeightPrefixTo = New System.Windows.Forms.NumericUpDown()
        Me.txtWeightQtyAmtFrom = New System.Windows.Forms.NumericUpDown()
        Me.txtWeightBarcodeFrom = New System.Windows.Forms.NumericUpDown()
        Me.txtWeightPrefixFrom = New System.Windows.Forms.NumericUpDown()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.chkIsWeighing = New System.Windows.Forms.CheckBox()
        Me.GroupBox25 = New System.Windows.Forms.GroupBox()
        Me.chkSendItem = New System.Windows.Forms.CheckBox()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.cboCatPrinter = New System.Windows.Forms.ComboBox()
        Me.chkWaitLstSort = New System.Windows.Forms.CheckBox()
        Me.cboKitchenPrgTime = New System.Windows.Forms.ComboBox()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.cboKitchenWaitTime = New System.Windows.Forms.ComboBox()
        Me.WizardPage9 = New DevExpress.XtraWizard.WizardPage()
        Me.GroupBox21 = New System.Windows.Forms.GroupBox()
        Me.ComboBox7 = New System.Windows.Forms.ComboBox()
        Me.wpDisplay = New DevExpress.XtraWizard.WizardPage()
        Me.GroupBox14 = New System.Windows.Forms.GroupBox()
        Me.cboDisPoolManual = New System.Windows.Forms.CheckBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.cboBaudRate = New System.Windows.Forms.ComboBox()
        Me.cboDataBit = New System.Windows.Forms.ComboBox()
        Me.cboStopBit = New System.Windows.Forms.ComboBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.cboDisplayport = New System.Windows.Forms.ComboBox()
        Me.btnTestDisplay = New System.Windows.Forms.Button()
        Me.chkLinkDisplay = New System.Windows.Forms.CheckBox()
        Me.GroupBox16 = New System.Windows.Forms.GroupBox()
        Me.GroupBox26 = New System.Windows.Forms.GroupBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.btnLogo = New System.Windows.Forms.Button()
        Me.txtLogo = New System.Windows.Forms.TextBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.txtscroll = New System.Windows.Forms.TextBox()
        Me.rbright = New System.Windows.Forms.RadioButton()
        Me.rbleft = New System.Windows.Forms.RadioButton()
        Me.txtInCardSecureCode = New System.Windows.Forms.TextBox()
        Me.Label108 = New System.Windows.Forms.Label()
        Me.txtInCardTerminalId = New System.Windows.Forms.TextBox()
        Me.txtInCardMerchantId = New System.Windows.Forms.TextBox()
        Me.Label107 = New System.Windows.Forms.Label()
        Me.btnInCardRegister = New System.Windows.Forms.Button()
        Me.tmsActivation = New System.Windows.Forms.ToolStripMenuItem()
        Me.chkBillDiscount = New System.Windows.Forms.CheckBox()
        Me.Label110 = New System.Windows.Forms.Label()
        Me.cboDisplayParity = New System.Windows.Forms.ComboBox()
        Me.rbInCardTesting = New System.Windows.Forms.RadioButton()
        Me.Label111 = New System.Windows.Forms.Label()
        Me.rbInCardProduction = New System.Windows.Forms.RadioButton()
        Me.chkAllowTradeIn = New System.Windows.Forms.CheckBox()
        Me.gbInCardSetting = New System.Windows.Forms.GroupBox()
        Me.gbInCardTesting = New System.Windows.Forms.GroupBox()
        Me.TextBox8 = New System.Windows.Forms.TextBox()
        Me.Label114 = New System.Windows.Forms.Label()
        Me.Label115 = New System.Windows.Forms.Label()
        Me.TextBox10 = New System.Windows.Forms.TextBox()
        Me.gbInCardProduction = New System.Windows.Forms.GroupBox()
        Me.txtInCardProductionURL = New System.Windows.Forms.TextBox()
        Me.Label112 = New System.Windows.Forms.Label()
        Me.txtInCardTestingURL = New System.Windows.Forms.TextBox()
        Me.Label113 = New System.Windows.Forms.Label()
        Me.rbInCardLifeStyle = New System.Windows.Forms.RadioButton()
        Me.gbInCardOther = New System.Windows.Forms.GroupBox()
        Me.Label117 = New System.Windows.Forms.Label()
        Me.TextBox12 = New System.Windows.Forms.TextBox()
        Me.lblInCardActivate = New System.Windows.Forms.Label()
        Me.cboDefaultCardGroup = New System.Windows.Forms.ComboBox()
        Me.Label116 = New System.Windows.Forms.Label()
        Me.GroupBox33 = New System.Windows.Forms.GroupBox()
        Me.Label105 = New System.Windows.Forms.Label()
        Me.cboMifareComPort = New System.Windows.Forms.ComboBox()
        Me.cboDisplayLine1 = New System.Windows.Forms.ComboBox()
        Me.Label118 = New System.Windows.Forms.Label()
        Me.Label109 = New System.Windows.Forms.Label()
        Me.cboDisplayLine2 = New System.Windows.Forms.ComboBox()
        Me.txtGSTRegisterCode = New System.Windows.Forms.TextBox()
        Me.Label119 = New System.Windows.Forms.Label()
        Me.ChkInCompleteSales = New System.Windows.Forms.CheckBox()
        Me.GroupBox36 = New System.Windows.Forms.GroupBox()
        Me.chkPrnPointRedemption = New CheckBox()
        Me.chkincardPointExcludeRedeem = New CheckBox()
        Me.chkBlockMemExpDate = New CheckBox()
        Me.LookUpDataSetBindingSource = New BindingSource(Me.components)
        Me.LookUpDataSet = New LookUpDataSet()
        Me.AcGstTaxBindingSource = New BindingSource(Me.components)
        Me.AcGstTaxTableAdapter = New LookUpDataSetTableAdapters.AcGstTaxTableAdapter()
        Me.Label121 = New Label()
        Me.cboPointMethod = New ComboBox()
        Me.chkIsEnableCreditSales = New CheckBox()
        Me.Label122 = New Label()
        Me.txtMifareSiteCode = New TextBox()
        Me.chkSalesPerson = New CheckBox()
        Me.chkUseCashDrawerCommand = New CheckBox()
        Me.chkNowAllowDecimalQty = New CheckBox()
        Me.wpMyegEIS = New DevExpress.XtraWizard.WizardPage()
        Me.Label31 = New Label()
        Me.cboEISParity = New ComboBox()
        Me.Label127 = New Label()
        Me.Label128 = New Label()
        Me.cboEISBaudRate = New ComboBox()
        Me.cboEISDataBits = New ComboBox()
        Me.cboEISStopBits = New ComboBox()
        Me.Label129 = New Label()
        Me.cboEISComport = New ComboBox()
        Me.chkEISLink = New CheckBox()
        Me.MYEGEISIntegrationToolStripMenuItem = New ToolStripMenuItem()
        Me.tmsSolvaDexIntegrationSetting = New ToolStripMenuItem()
        Me.wpSolvaDex = New DevExpress.XtraWizard.WizardPage()
        Me.GroupBox40 = New System.Windows.Forms.GroupBox()
        Me.Label131 = New System.Windows.Forms.Label()
        Me.cboSolvaDexTerminal = New System.Windows.Forms.ComboBox()
        Me.GroupBox39 = New System.Windows.Forms.GroupBox()
        Me.txtAutoRefreshTimeFormat = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.txtAutoRefreshIn = New DevExpress.XtraEditors.SpinEdit()
        Me.chkAutoRefresh = New DevExpress.XtraEditors.CheckEdit()
        Me.chkCreditCardPrintDuplicate = New System.Windows.Forms.CheckBox()
        Me.GroupBox41 = New System.Windows.Forms.GroupBox()
        Me.Label136 = New System.Windows.Forms.Label()
        Me.txtTouchNGoAccessCode = New System.Windows.Forms.TextBox()
        Me.Label134 = New System.Windows.Forms.Label()
        Me.txtTouchNGoTerminalID = New System.Windows.Forms.TextBox()
        Me.Label135 = New System.Windows.Forms.Label()
        Me.cboTouchNGoComport = New System.Windows.Forms.ComboBox()
        Me.GHLLinkToBank = New System.Windows.Forms.ComboBox()
        Me.Label130 = New System.Windows.Forms.Label()
        Me.wpGKash = New DevExpress.XtraWizard.WizardPage()
        Me.GroupBox43 = New System.Windows.Forms.GroupBox()
        Me.lblGKashDriver = New System.Windows.Forms.LinkLabel()
        Me.chkPrintFassPayMpos = New System.Windows.Forms.CheckBox()
        Me.tmsGkashMpos = New System.Windows.Forms.ToolStripMenuItem()
        Me.DescriptionDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DocumentGroupDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LastNumberDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.chkCashInOutOnNew = New System.Windows.Forms.CheckBox()
        Me.wpGSTSST = New DevExpress.XtraWizard.WizardPage()
        Me.Label146 = New System.Windows.Forms.Label()
        Me.chkManualSSTActivation = New System.Windows.Forms.CheckBox()
        Me.gbSST = New System.Windows.Forms.GroupBox()
        Me.LookUpEdit2 = New DevExpress.XtraEditors.LookUpEdit()
        Me.cboDefaultSSTTaxCode = New DevExpress.XtraEditors.LookUpEdit()
        Me.Label138 = New System.Windows.Forms.Label()
        Me.Label141 = New System.Windows.Forms.Label()
        Me.DateTimePicker2 = New System.Windows.Forms.DateTimePicker()
        Me.Label142 = New System.Windows.Forms.Label()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.Label143 = New System.Windows.Forms.Label()
        Me.Label144 = New System.Windows.Forms.Label()
        Me.txtSVTRegCode = New System.Windows.Forms.TextBox()
        Me.chkSVTEnable = New System.Windows.Forms.CheckBox()
        Me.Label145 = New System.Windows.Forms.Label()
        Me.txtSLTRegCode = New System.Windows.Forms.TextBox()
        Me.chkSLTEnable = New System.Windows.Forms.CheckBox()
        Me.grpTax = New System.Windows.Forms.GroupBox()
        Me.GroupBox35 = New System.Windows.Forms.GroupBox()
        Me.ComboBox5 = New System.Windows.Forms.ComboBox()
        Me.chkIsUseDefaultTaxCode = New System.Windows.Forms.CheckBox()
        Me.Label120 = New System.Windows.Forms.Label()
        Me.txtGSTEffectiveDate = New System.Windows.Forms.TextBox()
        Me.lblfGSTRate = New System.Windows.Forms.Label()
        Me.rbDisableGST = New System.Windows.Forms.RadioButton()
        Me.rbEnableGST = New System.Windows.Forms.RadioButton()
        Me.GroupBox20 = New System.Windows.Forms.GroupBox()
        Me.rbTax1NonCompoundTax = New System.Windows.Forms.RadioButton()
        Me.rbTax1CompoundTax = New System.Windows.Forms.RadioButton()
        Me.chkTax1TakeAway = New System.Windows.Forms.CheckBox()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.txtTax1 = New System.Windows.Forms.TextBox()
        Me.Groupbox99 = New System.Windows.Forms.GroupBox()
        Me.chkItemIncludeTax = New System.Windows.Forms.CheckBox()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.txtTax = New System.Windows.Forms.TextBox()
        Me.rbGoverBillTax = New System.Windows.Forms.RadioButton()
        Me.rbGoverItemTax = New System.Windows.Forms.RadioButton()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.SSTBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SSTTableAdapter = New TouchFNB.LookUpDataSetTableAdapters.SSTTableAdapter()
        Me.tmsgstsst = New System.Windows.Forms.ToolStripMenuItem()
        Me.chkOfflineStockBalance = New System.Windows.Forms.CheckBox()
        Me.chkIsPriceSSTExclusive = New System.Windows.Forms.CheckBox()
        Me.Label123 = New System.Windows.Forms.Label()
        Me.cboFassPayComport = New System.Windows.Forms.ComboBox()
        Me.chkEwalletMerchantSlip = New System.Windows.Forms.CheckBox()
        Me.Label148 = New System.Windows.Forms.Label()
        Me.edtMenuFontSize = New NumericUpDown()
        Me.WeighingMachinePort = New IO.Ports.SerialPort(Me.components)
        Me.lblWeighingText = New Label()
        Me.cboWeighingComPort = New ComboBox()
        Me.chkWeighingLink = New CheckBox()
        Me.GrpWeighingGetQty = New GroupBox()
        Me.Label124 = New Label()
        Me.Label126 = New Label()
        Me.Label125 = New Label()
        Me.Label132 = New Label()
        Me.txtWeighingDisplayResult = New TextBox()
        Me.txtWeighingQtyPositionTo = New NumericUpDown()
        Me.txtWeighingQtyPositionFrom = New NumericUpDown()
        Me.lblWeighingQtyResult = New Label()
        Me.btnWeighingQtyResult = New Button()
        Me.btnWeighingTestCon = New Button()
        Me.Label133 = New Label()
        Me.wpPOSServer = New DevExpress.XtraWizard.WizardPage()
        Me.tmsPOSServer = New ToolStripMenuItem()
        Me.btnTestConnectionPOSServer = New Button()
        Me.gbPOSServer = New GroupBox()
        Me.chkIsPOSServer = New CheckBox()
        Me.txtPOSServerDBName = New TextBox()
        Me.txtPOSServerDBInstance = New TextBox()
        Me.txtPOSServerClientSocketID = New TextBox()
        Me.lblPOSServerDBPassword = New Label()
        Me.lblPOSServerDBUserName = New Label()
        Me.lblPOSServerDBName = New Label()
        Me.lblPOSServerDBInstance = New Label()
        Me.txtPOSServerDBPassword = New TextBox()
        Me.txtPOSServerDBUserName = New TextBox()
        Me.lblPOSServerClientSocketID = New Label()
        Me.cboWeighingModel = New ComboBox()
        Me.Label137 = New Label()
        Me.chkPrintInDotMatrix = New CheckBox()
        Me.Label139 = New Label()
        Me.GroupBox37 = New GroupBox()
        Me.chkUseNewScreenDisplay = New CheckBox()
        Me.gbInCardAPIEndPoint = New GroupBox()
        Me.lblInCardAPIEndPoint = New Label()
        Me.txtInCardAPIEndPointURL = New TextBox()
        Me.gbInCardMode = New GroupBox()
        Me.rbInCardServer2 = New RadioButton()
        Me.rbInCardServer1 = New RadioButton()
        Me.lblInCardServer = New Label()
        Me.cbTLS = New ComboBox()
        Me.lblSecurityProtocol = New Label()
        Me.gbSolvaDexShipping = New GroupBox()
        Me.txtSolvaDexShippingUOM = New DevExpress.XtraEditors.TextEdit()
        Me.txtSolvaDexShippingStockID = New DevExpress.XtraEditors.TextEdit()
        Me.lblShippingUOM = New Label()
        Me.lblShippingStockID = New Label()
        Me.chkIsEnableSolvaDexDeliveryApp = New DevExpress.XtraEditors.CheckEdit()
        Me.gbWeighingM2WeighingPrice = New GroupBox()
        Me.Label158 = New Label()
        Me.Label157 = New Label()
        Me.Label156 = New Label()
        Me.txtWeightM2QtyDecimal = New NumericUpDown()
        Me.txtWeightM2AmtDecimal = New NumericUpDown()
        Me.Label155 = New Label()
        Me.Label154 = New Label()
        Me.Label153 = New Label()
        Me.Label152 = New Label()
        Me.Label151 = New Label()
        Me.SysCompanyProfileBindingSource.DataMember = "SysCompanyProfile"
        Me.SysCompanyProfileBindingSource.DataSource = Me.FNBDataSet
        Me.SysSettingBindingSource.DataMember = "SysSetting"
        Me.SysSettingBindingSource.DataSource = Me.FNBDataSet
        Me.SysDocNoBindingSource.DataMember = "SysDocNo"
        Me.SysDocNoBindingSource.DataSource = Me.FNBDataSet
        Me.AcDefAccBindingSource.DataMember = "AcDefAcc"
        Me.AcDefAccBindingSource.DataSource = Me.FNBDataSet
        Me.LookUpDataSetBindingSource.DataSource = Me.LookUpDataSet
        Me.AcGstTaxBindingSource.DataMember = "AcGstTax"
        Me.AcGstTaxBindingSource.DataSource = Me.LookUpDataSet
        Me.SSTBindingSource.DataMember = "SST"
        Me.SSTBindingSource.DataSource = Me.LookUpDataSet
        Me.SuspendLayout()
        Me.WCSetting.Dock = System.Windows.Forms.DockStyle.Fill
        Me.wpWelcome.Name = "wpWelcome"
        Me.wpWelcome.Text = "Welcome to the Setup Wizard"
        Me.WCSetting.Controls.Add(Me.wpWelcome)
        Me.wpCompanyInfo.Name = "wpCompanyInfo"
        Me.wpCompanyInfo.Text = "Company Information"
        Me.WCSetting.Controls.Add(Me.wpCompanyInfo)
        Me.WpSync.Name = "WpSync"
        Me.WpSync.Text = "Data Synchronisation"
        Me.WCSetting.Controls.Add(Me.WpSync)
        Me.wpTerminalSetting.Name = "wpTerminalSetting"
        Me.wpTerminalSetting.Text = "Terminal"
        Me.WCSetting.Controls.Add(Me.wpTerminalSetting)
        Me.wpSales.Name = "wpSales"
        Me.wpSales.Text = "Sales"
        Me.WCSetting.Controls.Add(Me.wpSales)
        Me.wpOperation.Name = "wpOperation"
        Me.wpOperation.Text = "System"
        Me.WCSetting.Controls.Add(Me.wpOperation)
        Me.wpPrinting.Name = "wpPrinting"
        Me.wpPrinting.Text = "Printing"
        Me.WCSetting.Controls.Add(Me.wpPrinting)
        Me.wpOpenCounter.Name = "wpOpenCounter"
        Me.wpOpenCounter.Text = "Open and Close Counter"
        Me.WCSetting.Controls.Add(Me.wpOpenCounter)
        Me.wpMisc.Name = "wpMisc"
        Me.wpMisc.Text = "Miscellaneous"
        Me.WCSetting.Controls.Add(Me.wpMisc)
        Me.wpPromotion.Name = "wpPromotion"
        Me.wpPromotion.Text = "Promotion and Discount"
        Me.WCSetting.Controls.Add(Me.wpPromotion)
        Me.wpCashDrawer.Name = "wpCashDrawer"
        Me.wpCashDrawer.Text = "Cash Drawer"
        Me.WCSetting.Controls.Add(Me.wpCashDrawer)
        Me.wpDisplay.Name = "wpDisplay"
        Me.wpDisplay.Text = "Customer Display"
        Me.WCSetting.Controls.Add(Me.wpDisplay)
        Me.wpGHL.Name = "wpGHL"
        Me.wpGHL.Text = "Credit Card Terminal"
        Me.WCSetting.Controls.Add(Me.wpGHL)
        Me.wpMagnetic.Name = "wpMagnetic"
        Me.wpMagnetic.Text = "Magnetic Card Reader"
        Me.WCSetting.Controls.Add(Me.wpMagnetic)
        Me.wpWeighing.Name = "wpWeighing"
        Me.wpWeighing.Text = "Weighing"
        Me.WCSetting.Controls.Add(Me.wpWeighing)
        Me.wpIncard.Name = "wpIncard"
        Me.wpIncard.Text = "InCard Loyalty"
        Me.WCSetting.Controls.Add(Me.wpIncard)
        Me.wpActivation.Name = "wpActivation"
        Me.wpActivation.Text = "Activation"
        Me.WCSetting.Controls.Add(Me.wpActivation)
        Me.wpRevenueTerminal.Name = "wpRevenueTerminal"
        Me.wpRevenueTerminal.Text = "Payment Terminals"
        Me.WCSetting.Controls.Add(Me.wpRevenueTerminal)
        Me.wpMyegEIS.Name = "wpMyegEIS"
        Me.wpMyegEIS.Text = "MyEG EIS"
        Me.WCSetting.Controls.Add(Me.wpMyegEIS)
        Me.wpSolvaDex.Name = "wpSolvaDex"
        Me.wpSolvaDex.Text = "SolvaDex"
        Me.WCSetting.Controls.Add(Me.wpSolvaDex)
        Me.wpGKash.Name = "wpGKash"
        Me.wpGKash.Text = "GKash mPOS"
        Me.WCSetting.Controls.Add(Me.wpGKash)
        Me.wpGSTSST.Name = "wpGSTSST"
        Me.wpGSTSST.Text = "Tax"
        Me.WCSetting.Controls.Add(Me.wpGSTSST)
        Me.wpPOSServer.Name = "wpPOSServer"
        Me.wpPOSServer.Text = "POS Server"
        Me.WCSetting.Controls.Add(Me.wpPOSServer)
        Me.wpComplete.Name = "wpComplete"
        Me.wpComplete.Text = "Setup Complete"
        Me.WCSetting.Controls.Add(Me.wpComplete)
        Me.txtWebsite.Name = "txtWebsite"
        Me.Label17.Name = "Label17"
        Me.Label17.AutoSize = True
        Me.txtEmail.Name = "txtEmail"
        Me.Label23.Name = "Label23"
        Me.Label23.AutoSize = True
        Me.txtFax.Name = "txtFax"
        Me.Label21.Name = "Label21"
        Me.Label21.AutoSize = True
        Me.txtTelephone.Name = "txtTelephone"
        Me.Label22.Name = "Label22"
        Me.Label22.AutoSize = True
        Me.txtAdd4.Name = "txtAdd4"
        Me.txtAdd3.Name = "txtAdd3"
        Me.txtAdd2.Name = "txtAdd2"
        Me.txtAdd1.Name = "txtAdd1"
        Me.Label18.Name = "Label18"
        Me.Label18.AutoSize = True
        Me.txtRocNo.Name = "txtRocNo"
        Me.Label15.Name = "Label15"
        Me.Label15.AutoSize = True
        Me.txtCompanyName.Name = "txtCompanyName"
        Me.Label16.Name = "Label16"
        Me.Label16.AutoSize = True
        Me.ToolStrip4.Name = "ToolStrip4"
        Me.ToolStrip4.Items.Add(Me.ToolStripButton20)
        Me.txtUpPort.Name = "txtUpPort"
        Me.Label4.Name = "Label4"
        Me.Label4.AutoSize = True
        Me.txtUpHost.Name = "txtUpHost"
        Me.Label2.Name = "Label2"
        Me.Label2.AutoSize = True
        Me.txtUpCounter.Name = "txtUpCounter"
        Me.Label1.Name = "Label1"
        Me.Label1.AutoSize = True
        Me.ToolStrip5.Name = "ToolStrip5"
        Me.ToolStrip5.Items.Add(Me.ToolStripButton21)
        Me.txtDownPort.Name = "txtDownPort"
        Me.Label11.Name = "Label11"
        Me.Label11.AutoSize = True
        Me.txtDownHost.Name = "txtDownHost"
        Me.Label12.Name = "Label12"
        Me.Label12.AutoSize = True
        Me.txtDownCounter.Name = "txtDownCounter"
        Me.Label13.Name = "Label13"
        Me.Label13.AutoSize = True
        Me.DataGridView1.Name = "DataGridView1"
        Me.txtTerminal.Name = "txtTerminal"
        Me.Label20.Name = "Label20"
        Me.Label20.AutoSize = True
        Me.txtDefaultCardId.Name = "txtDefaultCardId"
        Me.Label3.Name = "Label3"
        Me.Label3.AutoSize = True
        Me.chkSMPromptForItem.Name = "chkSMPromptForItem"
        Me.chkSMTrxType.Name = "chkSMTrxType"
        Me.chkPayClose.Name = "chkPayClose"
        Me.chkDescription1.Name = "chkDescription1"
        Me.chkAutoUser.Name = "chkAutoUser"
        Me.chkShutDown.Name = "chkShutDown"
        Me.Label49.Name = "Label49"
        Me.Label49.AutoSize = True
        Me.cboStartupScreen.Name = "cboStartupScreen"
        Me.cboStartupScreen.Items.AddRange(New Object() {"Fast Menu", "Barcode", "Table", "Retrieve", "Waiting List", "Kiosk"})
        Me.chkRoundCent.Name = "chkRoundCent"
        Me.chkTable.Name = "chkTable"
        Me.chkPax.Name = "chkPax"
        Me.chkGoSalesAfterSelectTable.Name = "chkGoSalesAfterSelectTable"
        Me.chkValidateTable.Name = "chkValidateTable"
        Me.Label74.Name = "Label74"
        Me.Label74.AutoSize = True
        Me.NumRefreshRetrieve.Name = "NumRefreshRetrieve"
        Me.Label46.Name = "Label46"
        Me.Label46.AutoSize = True
        Me.NumericUpDown2.Name = "NumericUpDown2"
        Me.Label45.Name = "Label45"
        Me.Label45.AutoSize = True
        Me.NumericUpDown1.Name = "NumericUpDown1"
        Me.chkChgLstQty.Name = "chkChgLstQty"
        Me.chkDelHoldControl.Name = "chkDelHoldControl"
        Me.chkAllowOutOfStockOrder.Name = "chkAllowOutOfStockOrder"
        Me.chkAllowZeroPayment.Name = "chkAllowZeroPayment"
        Me.chkAllowRefundBill.Name = "chkAllowRefundBill"
        Me.chkUserCreditCrtlOnHold.Name = "chkUserCreditCrtlOnHold"
        Me.rgCreditLimitOnPayment.Name = "rgCreditLimitOnPayment"
        Me.rgCreditLimitOnHold.Name = "rgCreditLimitOnHold"
        Me.chkUserCreditCrtl.Name = "chkUserCreditCrtl"
        Me.chkDisAllowStkZero.Name = "chkDisAllowStkZero"
        Me.chkQtyHoldControl.Name = "chkQtyHoldControl"
        Me.chkUserToSmDetail.Name = "chkUserToSmDetail"
        Me.chkUserToSmMaster.Name = "chkUserToSmMaster"
        Me.chkAddUserToSm.Name = "chkAddUserToSm"
        Me.chkAlertPrice.Name = "chkAlertPrice"
        Me.chkCancelItemReason.Name = "chkCancelItemReason"
        Me.chkPrgPrint.Name = "chkPrgPrint"
        Me.chkWaitPrint.Name = "chkWaitPrint"
        Me.chkTranTable.Name = "chkTranTable"
        Me.chkPromptHold.Name = "chkPromptHold"
        Me.chkPrintHoldMulti.Name = "chkPrintHoldMulti"
        Me.chkPrintPayMulti.Name = "chkPrintPayMulti"
        Me.IsDivertPrinter.Name = "IsDivertPrinter"
        Me.rbHoldNew.Name = "rbHoldNew"
        Me.rbHoldAll.Name = "rbHoldAll"
        Me.rbHoldDonPrint.Name = "rbHoldDonPrint"
        Me.chkShowMultiReceiptFormat.Name = "chkShowMultiReceiptFormat"
        Me.edtPaperFeed.Name = "edtPaperFeed"
        Me.Label68.Name = "Label68"
        Me.Label68.AutoSize = True
        Me.chkEnablePrintCut.Name = "chkEnablePrintCut"
        Me.rbPrintAfterScan.Name = "rbPrintAfterScan"
        Me.rbPrintAfterPay.Name = "rbPrintAfterPay"
        Me.rbDontPrint.Name = "rbDontPrint"
        Me.chkClockOut.Name = "chkClockOut"
        Me.chkHoldSale.Name = "chkHoldSale"
        Me.chkCompulsoryCashCount.Name = "chkCompulsoryCashCount"
        Me.Label90.Name = "Label90"
        Me.Label90.AutoSize = True
        Me.Label89.Name = "Label89"
        Me.Label89.AutoSize = True
        Me.chkPrintRefund.Name = "chkPrintRefund"
        Me.cboThenby.Name = "cboThenby"
        Me.cboThenby.Items.AddRange(New Object() {"Date", "Terminal", "Cashier", "Sales Person", "Customer", "Waiter", "Table", "Dine Type", "Brand", "Group", "Category", "Colour", "Size", "Stock Code", "Top Sales Quantity", "Category Desc"})
        Me.chkDailyDetail.Name = "chkDailyDetail"
        Me.cboOrderBy.Name = "cboOrderBy"
        Me.cboOrderBy.Items.AddRange(New Object() {"Date", "Terminal", "Cashier", "Sales Person", "Customer", "Waiter", "Table", "Dine Type", "Brand", "Group", "Category", "Colour", "Size", "Stock Code", "Top Sales Quantity", "Category Desc"})
        Me.txtCounterOpenAmount.Name = "txtCounterOpenAmount"
        Me.chkDailyCollection.Name = "chkDailyCollection"
        Me.chkPrintCashCount.Name = "chkPrintCashCount"
        Me.Label88.Name = "Label88"
        Me.Label88.AutoSize = True
        Me.chkOpenDrawerAfterClose.Name = "chkOpenDrawerAfterClose"
        Me.chkCashCount.Name = "chkCashCount"
        Me.chkDailySummary.Name = "chkDailySummary"
        Me.chkOpenDrawerAfterOpen.Name = "chkOpenDrawerAfterOpen"
        Me.BusinessCutOffTime.Name = "BusinessCutOffTime"
        Me.lblBusinessTime.Name = "lblBusinessTime"
        Me.lblBusinessTime.AutoSize = True
        Me.chkUseFloorPlan.Name = "chkUseFloorPlan"
        Me.chkVisibleButton.Name = "chkVisibleButton"
        Me.cboAuditTrack.Name = "cboAuditTrack"
        Me.Label24.Name = "Label24"
        Me.Label24.AutoSize = True
        Me.cboKioskRefreshTime.Name = "cboKioskRefreshTime"
        Me.cboKioskRefreshTime.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30", "31", "32", "33", "34", "35", "36", "37", "38", "39", "40", "41", "42", "43", "44", "45", "46", "47", "48", "49", "50", "51", "52", "53", "54", "55", "56", "57", "58", "59", "60"})
        Me.Label19.Name = "Label19"
        Me.Label19.AutoSize = True
        Me.chkKioskDisNotes.Name = "chkKioskDisNotes"
        Me.chkEnqQty.Name = "chkEnqQty"
        Me.cboAfterReserveTime.Name = "cboAfterReserveTime"
        Me.cboAfterReserveTime.Items.AddRange(New Object() {"0.30", "1.00", "2.00", "3.00"})
        Me.cboB4ReserverTime.Name = "cboB4ReserverTime"
        Me.cboB4ReserverTime.Items.AddRange(New Object() {"0.30", "1.00", "2.00", "3.00"})
        Me.Label71.Name = "Label71"
        Me.Label71.AutoSize = True
        Me.Label72.Name = "Label72"
        Me.Label72.AutoSize = True
        Me.Label70.Name = "Label70"
        Me.Label70.AutoSize = True
        Me.Label69.Name = "Label69"
        Me.Label69.AutoSize = True
        Me.chkAfterReserve.Name = "chkAfterReserve"
        Me.chkB4Reserve.Name = "chkB4Reserve"
        Me.chkSwipeOnly.Name = "chkSwipeOnly"
        Me.chkTAType.Name = "chkTAType"
        Me.chkTALoginPwdType.Name = "chkTALoginPwdType"
        Me.chkAlertMemExpDate.Name = "chkAlertMemExpDate"
        Me.chkPointExcludeDiscount.Name = "chkPointExcludeDiscount"
        Me.chkAllowPoint.Name = "chkAllowPoint"
        Me.chkAlertMinPriceMsg.Name = "chkAlertMinPriceMsg"
        Me.chkUseMinPrice.Name = "chkUseMinPrice"
        Me.chkMemDiscNBuy1Free1.Name = "chkMemDiscNBuy1Free1"
        Me.chkMemDiscNMixNMatch.Name = "chkMemDiscNMixNMatch"
        Me.chkMemDiscNQtyDisc.Name = "chkMemDiscNQtyDisc"
        Me.rgMemDiscNPWP1.Name = "rgMemDiscNPWP1"
        Me.rgMemDiscNPWP3.Name = "rgMemDiscNPWP3"
        Me.rgMemDiscNPWP2.Name = "rgMemDiscNPWP2"
        Me.rgMemDiscNStkPromo1.Name = "rgMemDiscNStkPromo1"
        Me.rgMemDiscNStkPromo3.Name = "rgMemDiscNStkPromo3"
        Me.rgMemDiscNStkPromo2.Name = "rgMemDiscNStkPromo2"
        Me.chkPwpSameItem.Name = "chkPwpSameItem"
        Me.txtPwpDifferentQty.Name = "txtPwpDifferentQty"
        Me.Label44.Name = "Label44"
        Me.Label44.AutoSize = True
        Me.chkPwpAllowDifferent.Name = "chkPwpAllowDifferent"
        Me.ChkIsMemConTrx.Name = "ChkIsMemConTrx"
        Me.Label73.Name = "Label73"
        Me.Label73.AutoSize = True
        Me.CboMemPurQty.Name = "CboMemPurQty"
        Me.chkIsMemPurQty.Name = "chkIsMemPurQty"
        Me.chkDiscountReason.Name = "chkDiscountReason"
        Me.chkDiscountScreen.Name = "chkDiscountScreen"
        Me.Label39.Name = "Label39"
        Me.Label39.AutoSize = True
        Me.chkDrawerCashCount.Name = "chkDrawerCashCount"
        Me.chkDrawerCashInout.Name = "chkDrawerCashInout"
        Me.chkDrawerCreditCard.Name = "chkDrawerCreditCard"
        Me.cboDrawerCommand.Name = "cboDrawerCommand"
        Me.btnTestDrawer.Name = "btnTestDrawer"
        Me.cboDrawerPort.Name = "cboDrawerPort"
        Me.chkLinkDrawer.Name = "chkLinkDrawer"
        Me.Label76.Name = "Label76"
        Me.Label76.AutoSize = True
        Me.Label78.Name = "Label78"
        Me.Label78.AutoSize = True
        Me.Label77.Name = "Label77"
        Me.Label77.AutoSize = True
        Me.Label38.Name = "Label38"
        Me.Label38.AutoSize = True
        Me.Label10.Name = "Label10"
        Me.Label10.AutoSize = True
        Me.Label33.Name = "Label33"
        Me.Label33.AutoSize = True
        Me.Label32.Name = "Label32"
        Me.Label32.AutoSize = True
        Me.CheckBox16.Name = "CheckBox16"
        Me.Label5.Name = "Label5"
        Me.Label5.AutoSize = True
        Me.Label6.Name = "Label6"
        Me.Label6.AutoSize = True
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox3.Name = "ComboBox3"
        Me.Label7.Name = "Label7"
        Me.Label7.AutoSize = True
        Me.Label8.Name = "Label8"
        Me.Label8.AutoSize = True
        Me.Button1.Name = "Button1"
        Me.TextBox2.Name = "TextBox2"
        Me.Label9.Name = "Label9"
        Me.Label9.AutoSize = True
        Me.TextBox3.Name = "TextBox3"
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton4.Name = "RadioButton4"
        Me.CheckBox17.Name = "CheckBox17"
        Me.ComboBox4.Name = "ComboBox4"
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox5.Name = "TextBox5"
        Me.Label14.Name = "Label14"
        Me.Label14.AutoSize = True
        Me.TextBox6.Name = "TextBox6"
        Me.Button2.Name = "Button2"
        Me.TextBox7.Name = "TextBox7"
        Me.Label25.Name = "Label25"
        Me.Label25.AutoSize = True
        Me.CheckBox18.Name = "CheckBox18"
        Me.gvGHLCardType.Name = "gvGHLCardType"
        Me.Label84.Name = "Label84"
        Me.Label84.AutoSize = True
        Me.Label83.Name = "Label83"
        Me.Label83.AutoSize = True
        Me.GHLTransactionResponseTimeout.Name = "GHLTransactionResponseTimeout"
        Me.GHLBankCharges.Name = "GHLBankCharges"
        Me.Label82.Name = "Label82"
        Me.Label82.AutoSize = True
        Me.Label81.Name = "Label81"
        Me.Label81.AutoSize = True
        Me.GHLFlowControl.Name = "GHLFlowControl"
        Me.Label80.Name = "Label80"
        Me.Label80.AutoSize = True
        Me.GHLParity.Name = "GHLParity"
        Me.Label79.Name = "Label79"
        Me.Label79.AutoSize = True
        Me.GHLStopBits.Name = "GHLStopBits"
        Me.Label75.Name = "Label75"
        Me.Label75.AutoSize = True
        Me.GHLDataBits.Name = "GHLDataBits"
        Me.Label85.Name = "Label85"
        Me.Label85.AutoSize = True
        Me.GHLBaudRate.Name = "GHLBaudRate"
        Me.Label86.Name = "Label86"
        Me.Label86.AutoSize = True
        Me.Label87.Name = "Label87"
        Me.Label87.AutoSize = True
        Me.GHLComPort.Name = "GHLComPort"
        Me.GHLCreditCardLink.Name = "GHLCreditCardLink"
        Me.btnTest.Name = "btnTest"
        Me.Label91.Name = "Label91"
        Me.Label91.AutoSize = True
        Me.cboTrackNum.Name = "cboTrackNum"
        Me.Label92.Name = "Label92"
        Me.Label92.AutoSize = True
        Me.Label93.Name = "Label93"
        Me.Label93.AutoSize = True
        Me.cboUserStartedWith.Name = "cboUserStartedWith"
        Me.cboUserEndWith.Name = "cboUserEndWith"
        Me.tbTestBox.Name = "tbTestBox"
        Me.Label94.Name = "Label94"
        Me.Label94.AutoSize = True
        Me.cboUserColumn.Name = "cboUserColumn"
        Me.Label95.Name = "Label95"
        Me.Label95.AutoSize = True
        Me.cboColumnSeparator.Name = "cboColumnSeparator"
        Me.tbResult.Name = "tbResult"
        Me.txtcardNum.Name = "txtcardNum"
        Me.cboCardNameChar.Name = "cboCardNameChar"
        Me.Label103.Name = "Label103"
        Me.Label103.AutoSize = True
        Me.cboCardNumChar.Name = "cboCardNumChar"
        Me.Label104.Name = "Label104"
        Me.Label104.AutoSize = True
        Me.btnTestCreditCard.Name = "btnTestCreditCard"
        Me.txtcardName.Name = "txtcardName"
        Me.tbCreditCardInput.Name = "tbCreditCardInput"
        Me.chkMaskCardNum.Name = "chkMaskCardNum"
        Me.cboCreditCardEnd.Name = "cboCreditCardEnd"
        Me.Label97.Name = "Label97"
        Me.Label97.AutoSize = True
        Me.chkdisplayscreen.Name = "chkdisplayscreen"
        Me.txtClose2.Name = "txtClose2"
        Me.txtClose1.Name = "txtClose1"
        Me.Label34.Name = "Label34"
        Me.Label34.AutoSize = True
        Me.txtDisplay2.Name = "txtDisplay2"
        Me.txtDisplay1.Name = "txtDisplay1"
        Me.Label36.Name = "Label36"
        Me.Label36.AutoSize = True
        Me.btnCheckUpdates.Name = "btnCheckUpdates"
        Me.btnLicensedeactivate.Name = "btnLicensedeactivate"
        Me.btnLicenseActive.Name = "btnLicenseActive"
        Me.tsmcompany.Text = "company"
        Me.btnSave.Name = "btnSave"
        Me.tmsSync.Text = "Sync"
        Me.tmsTerminal.Text = "Terminal"
        Me.tmsSales.Text = "Sales"
        Me.tmsSystem.Text = "System"
        Me.tmsPrinting.Text = "Printing"
        Me.tmsOpenCounter.Text = "OpenCounter"
        Me.tmsMisc.Text = "Misc"
        Me.tmsPromotion.Text = "Promotion"
        Me.tmsCashDrawer.Text = "CashDrawer"
        Me.tmsDisplay.Text = "Display"
        Me.tmsGHL.Text = "GHL"
        Me.tmsMagnetic.Text = "Magnetic"
        Me.tmsWeighing.Text = "Weighing"
        Me.tmsIncard.Text = "Incard"
        Me.txtOpeningAmt.Name = "txtOpeningAmt"
        Me.Label66.Name = "Label66"
        Me.Label66.AutoSize = True
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Items.Add(Me.ToolStripButton1)
        Me.TextBox9.Name = "TextBox9"
        Me.Label61.Name = "Label61"
        Me.Label61.AutoSize = True
        Me.TextBox1.Name = "TextBox1"
        Me.Label59.Name = "Label59"
        Me.Label59.AutoSize = True
        Me.txtManualReadTo.Name = "txtManualReadTo"
        Me.Label62.Name = "Label62"
        Me.Label62.AutoSize = True
        Me.txtManualReadFr.Name = "txtManualReadFr"
        Me.Label60.Name = "Label60"
        Me.Label60.AutoSize = True
        Me.txtMManualReadTo.Name = "txtMManualReadTo"
        Me.Label63.Name = "Label63"
        Me.Label63.AutoSize = True
        Me.txtMManualReadFr.Name = "txtMManualReadFr"
        Me.Label65.Name = "Label65"
        Me.Label65.AutoSize = True
        Me.rgDepositType1.Name = "rgDepositType1"
        Me.rgDepositType0.Name = "rgDepositType0"
        Me.chkPrintEOD.Name = "chkPrintEOD"
        Me.chkBillDiscExclItemDisc.Name = "chkBillDiscExclItemDisc"
        Me.cboPrinter.Name = "cboPrinter"
        Me.rbCCTVFile.Name = "rbCCTVFile"
        Me.beFile.Name = "beFile"
        Me.rbCCTVPrinter.Name = "rbCCTVPrinter"
        Me.chkCCTVFile.Name = "chkCCTVFile"
        Me.lblInCardSecureCode.Name = "lblInCardSecureCode"
        Me.lblInCardSecureCode.AutoSize = True
        Me.Label150.Name = "Label150"
        Me.Label150.AutoSize = True
        Me.Label149.Name = "Label149"
        Me.Label149.AutoSize = True
        Me.txtWeightM2QtyTo.Name = "txtWeightM2QtyTo"
        Me.txtWeightM2QtyFrom.Name = "txtWeightM2QtyFrom"
        Me.txtWeightM2PrefixQtyWithoutDecimal.Name = "txtWeightM2PrefixQtyWithoutDecimal"
        Me.txtWeightM2PrefixQtyWithDecimal.Name = "txtWeightM2PrefixQtyWithDecimal"
        Me.Label147.Name = "Label147"
        Me.Label147.AutoSize = True
        Me.Label140.Name = "Label140"
        Me.Label140.AutoSize = True
        Me.Label106.Name = "Label106"
        Me.Label106.AutoSize = True
        Me.chkIsWeighingMethod2.Name = "chkIsWeighingMethod2"
        Me.txtWeightM2AmtTo.Name = "txtWeightM2AmtTo"
        Me.txtWeightM2AmtFrom.Name = "txtWeightM2AmtFrom"
        Me.txtWeightM2BarcodeTo.Name = "txtWeightM2BarcodeTo"
        Me.txtWeightM2BarcodeFrom.Name = "txtWeightM2BarcodeFrom"
        Me.txtWeightM2PrefixTo.Name = "txtWeightM2PrefixTo"
        Me.txtWeightM2PrefixFrom.Name = "txtWeightM2PrefixFrom"
        Me.Label159.Name = "Label159"
        Me.Label159.AutoSize = True
        Me.lblRevenueCOMPort.Name = "lblRevenueCOMPort"
        Me.lblRevenueCOMPort.AutoSize = True
        Me.cboRevenueCOMPort.Name = "cboRevenueCOMPort"
        Me.tmsRevenueTerminal.Text = "RevenueTerminal"
        Me.Label160.Name = "Label160"
        Me.Label160.AutoSize = True
        Me.btnLogoPic.Name = "btnLogoPic"
        Me.txtLogoPicPath.Name = "txtLogoPicPath"
        Me.lblIncardRequestTime.Name = "lblIncardRequestTime"
        Me.lblIncardRequestTime.AutoSize = True
        Me.txtInCardRequestTime.Name = "txtInCardRequestTime"
        Me.LinkLabel2.Name = "LinkLabel2"
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.chkFingerPrint.Name = "chkFingerPrint"
        Me.beSolvaDexSoundFile.Name = "beSolvaDexSoundFile"
        Me.chkEnableSoundNotification.Name = "chkEnableSoundNotification"
        Me.Label164.Name = "Label164"
        Me.Label164.AutoSize = True
        Me.txtSolvaDexSoundFile.Name = "txtSolvaDexSoundFile"
        Me.txtSolvaDexLicenseID.Name = "txtSolvaDexLicenseID"
        Me.txtSolvaDexIdentity.Name = "txtSolvaDexIdentity"
        Me.Label163.Name = "Label163"
        Me.Label163.AutoSize = True
        Me.cboRMSTouchNGoComport.Name = "cboRMSTouchNGoComport"
        Me.Button3.Name = "Button3"
        Me.LabelControl1.Name = "LabelControl1"
        Me.cboPOSTheme.Name = "cboPOSTheme"
        Me.Label162.Name = "Label162"
        Me.Label162.AutoSize = True
        Me.txtCashLimitAlert.Name = "txtCashLimitAlert"
        Me.Label161.Name = "Label161"
        Me.Label161.AutoSize = True
        Me.chkIsSubmitNonMemSales.Name = "chkIsSubmitNonMemSales"
        Me.chkEnableINCardAPIRequestLog.Name = "chkEnableINCardAPIRequestLog"
        Me.chkPrintCloseCounterSlip.Name = "chkPrintCloseCounterSlip"
        Me.cboCreditCardStart.Name = "cboCreditCardStart"
        Me.Label96.Name = "Label96"
        Me.Label96.AutoSize = True
        Me.cboMemberEndWith.Name = "cboMemberEndWith"
        Me.Label102.Name = "Label102"
        Me.Label102.AutoSize = True
        Me.cboMemberTrackNum.Name = "cboMemberTrackNum"
        Me.Label101.Name = "Label101"
        Me.Label101.AutoSize = True
        Me.Label100.Name = "Label100"
        Me.Label100.AutoSize = True
        Me.TbMemberResult.Name = "TbMemberResult"
        Me.cboMemberStartWith.Name = "cboMemberStartWith"
        Me.cboMemberFieldSeparator.Name = "cboMemberFieldSeparator"
        Me.btnMemberTest.Name = "btnMemberTest"
        Me.Label98.Name = "Label98"
        Me.Label98.AutoSize = True
        Me.tbMemberInput.Name = "tbMemberInput"
        Me.cboMemberColumn.Name = "cboMemberColumn"
        Me.Label99.Name = "Label99"
        Me.Label99.AutoSize = True
        Me.Label42.Name = "Label42"
        Me.Label42.AutoSize = True
        Me.Label41.Name = "Label41"
        Me.Label41.AutoSize = True
        Me.txtWeightPreAmtDec.Name = "txtWeightPreAmtDec"
        Me.txtWeightPreQtyDec.Name = "txtWeightPreQtyDec"
        Me.Label40.Name = "Label40"
        Me.Label40.AutoSize = True
        Me.Label37.Name = "Label37"
        Me.Label37.AutoSize = True
        Me.txtWeightPreAmt.Name = "txtWeightPreAmt"
        Me.txtWeightPreQty.Name = "txtWeightPreQty"
        Me.Label50.Name = "Label50"
        Me.Label50.AutoSize = True
        Me.Label51.Name = "Label51"
        Me.Label51.AutoSize = True
        Me.Label52.Name = "Label52"
        Me.Label52.AutoSize = True
        Me.Label53.Name = "Label53"
        Me.Label53.AutoSize = True
        Me.Label54.Name = "Label54"
        Me.Label54.AutoSize = True
        Me.Label55.Name = "Label55"
        Me.Label55.AutoSize = True
        Me.Label56.Name = "Label56"
        Me.Label56.AutoSize = True
        Me.txtWeightQtyAmtTo.Name = "txtWeightQtyAmtTo"
        Me.txtWeightBarcodeTo.Name = "txtWeightBarcodeTo"
        Me.txtWeightPrefixTo.Name = "txtWeightPrefixTo"
        Me.txtWeightQtyAmtFrom.Name = "txtWeightQtyAmtFrom"
        Me.txtWeightBarcodeFrom.Name = "txtWeightBarcodeFrom"
        Me.txtWeightPrefixFrom.Name = "txtWeightPrefixFrom"
        Me.Label57.Name = "Label57"
        Me.Label57.AutoSize = True
        Me.chkIsWeighing.Name = "chkIsWeighing"
        Me.chkSendItem.Name = "chkSendItem"
        Me.Label58.Name = "Label58"
        Me.Label58.AutoSize = True
        Me.cboCatPrinter.Name = "cboCatPrinter"
        Me.chkWaitLstSort.Name = "chkWaitLstSort"
        Me.cboKitchenPrgTime.Name = "cboKitchenPrgTime"
        Me.Label67.Name = "Label67"
        Me.Label67.AutoSize = True
        Me.Label64.Name = "Label64"
        Me.Label64.AutoSize = True
        Me.cboKitchenWaitTime.Name = "cboKitchenWaitTime"
        Me.ComboBox7.Name = "ComboBox7"
        Me.cboDisPoolManual.Name = "cboDisPoolManual"
        Me.Label26.Name = "Label26"
        Me.Label26.AutoSize = True
        Me.Label27.Name = "Label27"
        Me.Label27.AutoSize = True
        Me.cboBaudRate.Name = "cboBaudRate"
        Me.cboDataBit.Name = "cboDataBit"
        Me.cboStopBit.Name = "cboStopBit"
        Me.Label28.Name = "Label28"
        Me.Label28.AutoSize = True
        Me.cboDisplayport.Name = "cboDisplayport"
        Me.btnTestDisplay.Name = "btnTestDisplay"
        Me.chkLinkDisplay.Name = "chkLinkDisplay"
        Me.Label29.Name = "Label29"
        Me.Label29.AutoSize = True
        Me.btnLogo.Name = "btnLogo"
        Me.txtLogo.Name = "txtLogo"
        Me.Label30.Name = "Label30"
        Me.Label30.AutoSize = True
        Me.txtscroll.Name = "txtscroll"
        Me.rbright.Name = "rbright"
        Me.rbleft.Name = "rbleft"
        Me.txtInCardSecureCode.Name = "txtInCardSecureCode"
        Me.Label108.Name = "Label108"
        Me.Label108.AutoSize = True
        Me.txtInCardTerminalId.Name = "txtInCardTerminalId"
        Me.txtInCardMerchantId.Name = "txtInCardMerchantId"
        Me.Label107.Name = "Label107"
        Me.Label107.AutoSize = True
        Me.btnInCardRegister.Name = "btnInCardRegister"
        Me.tmsActivation.Text = "Activation"
        Me.chkBillDiscount.Name = "chkBillDiscount"
        Me.Label110.Name = "Label110"
        Me.Label110.AutoSize = True
        Me.cboDisplayParity.Name = "cboDisplayParity"
        Me.rbInCardTesting.Name = "rbInCardTesting"
        Me.Label111.Name = "Label111"
        Me.Label111.AutoSize = True
        Me.rbInCardProduction.Name = "rbInCardProduction"
        Me.chkAllowTradeIn.Name = "chkAllowTradeIn"
        Me.TextBox8.Name = "TextBox8"
        Me.Label114.Name = "Label114"
        Me.Label114.AutoSize = True
        Me.Label115.Name = "Label115"
        Me.Label115.AutoSize = True
        Me.TextBox10.Name = "TextBox10"
        Me.txtInCardProductionURL.Name = "txtInCardProductionURL"
        Me.Label112.Name = "Label112"
        Me.Label112.AutoSize = True
        Me.txtInCardTestingURL.Name = "txtInCardTestingURL"
        Me.Label113.Name = "Label113"
        Me.Label113.AutoSize = True
        Me.rbInCardLifeStyle.Name = "rbInCardLifeStyle"
        Me.Label117.Name = "Label117"
        Me.Label117.AutoSize = True
        Me.TextBox12.Name = "TextBox12"
        Me.lblInCardActivate.Name = "lblInCardActivate"
        Me.lblInCardActivate.AutoSize = True
        Me.cboDefaultCardGroup.Name = "cboDefaultCardGroup"
        Me.Label116.Name = "Label116"
        Me.Label116.AutoSize = True
        Me.Label105.Name = "Label105"
        Me.Label105.AutoSize = True
        Me.cboMifareComPort.Name = "cboMifareComPort"
        Me.cboDisplayLine1.Name = "cboDisplayLine1"
        Me.cboDisplayLine1.Items.AddRange(New Object() {"Qty x Unit Price", "Qty x Unit Price  T:Amount", "Total: Amount", "Description", "Description 1"})
        Me.Label118.Name = "Label118"
        Me.Label118.AutoSize = True
        Me.Label109.Name = "Label109"
        Me.Label109.AutoSize = True
        Me.cboDisplayLine2.Name = "cboDisplayLine2"
        Me.cboDisplayLine2.Items.AddRange(New Object() {"Qty x Unit Price", "Qty x Unit Price  T:Amount", "Total: Amount", "Description", "Description 1"})
        Me.txtGSTRegisterCode.Name = "txtGSTRegisterCode"
        Me.Label119.Name = "Label119"
        Me.Label119.AutoSize = True
        Me.ChkInCompleteSales.Name = "ChkInCompleteSales"
        Me.chkPrnPointRedemption.Name = "chkPrnPointRedemption"
        Me.chkincardPointExcludeRedeem.Name = "chkincardPointExcludeRedeem"
        Me.chkBlockMemExpDate.Name = "chkBlockMemExpDate"
        Me.Label121.Name = "Label121"
        Me.Label121.AutoSize = True
        Me.cboPointMethod.Name = "cboPointMethod"
        Me.cboPointMethod.Items.AddRange(New Object() {"Whole Points", "Two Decimals", "Round to Nearest", "Round Up"})
        Me.chkIsEnableCreditSales.Name = "chkIsEnableCreditSales"
        Me.Label122.Name = "Label122"
        Me.Label122.AutoSize = True
        Me.txtMifareSiteCode.Name = "txtMifareSiteCode"
        Me.chkSalesPerson.Name = "chkSalesPerson"
        Me.chkUseCashDrawerCommand.Name = "chkUseCashDrawerCommand"
        Me.chkNowAllowDecimalQty.Name = "chkNowAllowDecimalQty"
        Me.Label31.Name = "Label31"
        Me.Label31.AutoSize = True
        Me.cboEISParity.Name = "cboEISParity"
        Me.Label127.Name = "Label127"
        Me.Label127.AutoSize = True
        Me.Label128.Name = "Label128"
        Me.Label128.AutoSize = True
        Me.cboEISBaudRate.Name = "cboEISBaudRate"
        Me.cboEISDataBits.Name = "cboEISDataBits"
        Me.cboEISStopBits.Name = "cboEISStopBits"
        Me.Label129.Name = "Label129"
        Me.Label129.AutoSize = True
        Me.cboEISComport.Name = "cboEISComport"
        Me.chkEISLink.Name = "chkEISLink"
        Me.MYEGEISIntegrationToolStripMenuItem.Text = "MYEGEISIntegrationToolStripMenuItem"
        Me.tmsSolvaDexIntegrationSetting.Text = "SolvaDexIntegrationSetting"
        Me.Label131.Name = "Label131"
        Me.Label131.AutoSize = True
        Me.cboSolvaDexTerminal.Name = "cboSolvaDexTerminal"
        Me.txtAutoRefreshTimeFormat.Name = "txtAutoRefreshTimeFormat"
        Me.txtAutoRefreshIn.Name = "txtAutoRefreshIn"
        Me.chkAutoRefresh.Name = "chkAutoRefresh"
        Me.chkCreditCardPrintDuplicate.Name = "chkCreditCardPrintDuplicate"
        Me.Label136.Name = "Label136"
        Me.Label136.AutoSize = True
        Me.txtTouchNGoAccessCode.Name = "txtTouchNGoAccessCode"
        Me.Label134.Name = "Label134"
        Me.Label134.AutoSize = True
        Me.txtTouchNGoTerminalID.Name = "txtTouchNGoTerminalID"
        Me.Label135.Name = "Label135"
        Me.Label135.AutoSize = True
        Me.cboTouchNGoComport.Name = "cboTouchNGoComport"
        Me.GHLLinkToBank.Name = "GHLLinkToBank"
        Me.Label130.Name = "Label130"
        Me.Label130.AutoSize = True
        Me.lblGKashDriver.Name = "lblGKashDriver"
        Me.chkPrintFassPayMpos.Name = "chkPrintFassPayMpos"
        Me.tmsGkashMpos.Text = "GkashMpos"
        Me.gvGHLCardType.Columns.Add(Me.DescriptionDataGridViewTextBoxColumn)
        Me.gvGHLCardType.Columns.Add(Me.DocumentGroupDataGridViewTextBoxColumn)
        Me.gvGHLCardType.Columns.Add(Me.LastNumberDataGridViewTextBoxColumn)
        Me.chkCashInOutOnNew.Name = "chkCashInOutOnNew"
        Me.Label146.Name = "Label146"
        Me.Label146.AutoSize = True
        Me.chkManualSSTActivation.Name = "chkManualSSTActivation"
        Me.LookUpEdit2.Name = "LookUpEdit2"
        Me.cboDefaultSSTTaxCode.Name = "cboDefaultSSTTaxCode"
        Me.Label138.Name = "Label138"
        Me.Label138.AutoSize = True
        Me.Label141.Name = "Label141"
        Me.Label141.AutoSize = True
        Me.DateTimePicker2.Name = "DateTimePicker2"
        Me.Label142.Name = "Label142"
        Me.Label142.AutoSize = True
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.Label143.Name = "Label143"
        Me.Label143.AutoSize = True
        Me.Label144.Name = "Label144"
        Me.Label144.AutoSize = True
        Me.txtSVTRegCode.Name = "txtSVTRegCode"
        Me.chkSVTEnable.Name = "chkSVTEnable"
        Me.Label145.Name = "Label145"
        Me.Label145.AutoSize = True
        Me.txtSLTRegCode.Name = "txtSLTRegCode"
        Me.chkSLTEnable.Name = "chkSLTEnable"
        Me.ComboBox5.Name = "ComboBox5"
        Me.chkIsUseDefaultTaxCode.Name = "chkIsUseDefaultTaxCode"
        Me.Label120.Name = "Label120"
        Me.Label120.AutoSize = True
        Me.txtGSTEffectiveDate.Name = "txtGSTEffectiveDate"
        Me.lblfGSTRate.Name = "lblfGSTRate"
        Me.lblfGSTRate.AutoSize = True
        Me.rbDisableGST.Name = "rbDisableGST"
        Me.rbEnableGST.Name = "rbEnableGST"
        Me.rbTax1NonCompoundTax.Name = "rbTax1NonCompoundTax"
        Me.rbTax1CompoundTax.Name = "rbTax1CompoundTax"
        Me.chkTax1TakeAway.Name = "chkTax1TakeAway"
        Me.Label35.Name = "Label35"
        Me.Label35.AutoSize = True
        Me.Label48.Name = "Label48"
        Me.Label48.AutoSize = True
        Me.txtTax1.Name = "txtTax1"
        Me.chkItemIncludeTax.Name = "chkItemIncludeTax"
        Me.Label43.Name = "Label43"
        Me.Label43.AutoSize = True
        Me.txtTax.Name = "txtTax"
        Me.rbGoverBillTax.Name = "rbGoverBillTax"
        Me.rbGoverItemTax.Name = "rbGoverItemTax"
        Me.Label47.Name = "Label47"
        Me.Label47.AutoSize = True
        Me.tmsgstsst.Text = "gstsst"
        Me.chkOfflineStockBalance.Name = "chkOfflineStockBalance"
        Me.chkIsPriceSSTExclusive.Name = "chkIsPriceSSTExclusive"
        Me.Label123.Name = "Label123"
        Me.Label123.AutoSize = True
        Me.cboFassPayComport.Name = "cboFassPayComport"
        Me.chkEwalletMerchantSlip.Name = "chkEwalletMerchantSlip"
        Me.Label148.Name = "Label148"
        Me.Label148.AutoSize = True
        Me.edtMenuFontSize.Name = "edtMenuFontSize"
        Me.lblWeighingText.Name = "lblWeighingText"
        Me.lblWeighingText.AutoSize = True
        Me.cboWeighingComPort.Name = "cboWeighingComPort"
        Me.chkWeighingLink.Name = "chkWeighingLink"
        Me.Label124.Name = "Label124"
        Me.Label124.AutoSize = True
        Me.Label126.Name = "Label126"
        Me.Label126.AutoSize = True
        Me.Label125.Name = "Label125"
        Me.Label125.AutoSize = True
        Me.Label132.Name = "Label132"
        Me.Label132.AutoSize = True
        Me.txtWeighingDisplayResult.Name = "txtWeighingDisplayResult"
        Me.txtWeighingQtyPositionTo.Name = "txtWeighingQtyPositionTo"
        Me.txtWeighingQtyPositionFrom.Name = "txtWeighingQtyPositionFrom"
        Me.lblWeighingQtyResult.Name = "lblWeighingQtyResult"
        Me.lblWeighingQtyResult.AutoSize = True
        Me.btnWeighingQtyResult.Name = "btnWeighingQtyResult"
        Me.btnWeighingTestCon.Name = "btnWeighingTestCon"
        Me.Label133.Name = "Label133"
        Me.Label133.AutoSize = True
        Me.tmsPOSServer.Text = "POSServer"
        Me.btnTestConnectionPOSServer.Name = "btnTestConnectionPOSServer"
        Me.chkIsPOSServer.Name = "chkIsPOSServer"
        Me.txtPOSServerDBName.Name = "txtPOSServerDBName"
        Me.txtPOSServerDBInstance.Name = "txtPOSServerDBInstance"
        Me.txtPOSServerClientSocketID.Name = "txtPOSServerClientSocketID"
        Me.lblPOSServerDBPassword.Name = "lblPOSServerDBPassword"
        Me.lblPOSServerDBPassword.AutoSize = True
        Me.lblPOSServerDBUserName.Name = "lblPOSServerDBUserName"
        Me.lblPOSServerDBUserName.AutoSize = True
        Me.lblPOSServerDBName.Name = "lblPOSServerDBName"
        Me.lblPOSServerDBName.AutoSize = True
        Me.lblPOSServerDBInstance.Name = "lblPOSServerDBInstance"
        Me.lblPOSServerDBInstance.AutoSize = True
        Me.txtPOSServerDBPassword.Name = "txtPOSServerDBPassword"
        Me.txtPOSServerDBUserName.Name = "txtPOSServerDBUserName"
        Me.lblPOSServerClientSocketID.Name = "lblPOSServerClientSocketID"
        Me.lblPOSServerClientSocketID.AutoSize = True
        Me.cboWeighingModel.Name = "cboWeighingModel"
        Me.Label137.Name = "Label137"
        Me.Label137.AutoSize = True
        Me.chkPrintInDotMatrix.Name = "chkPrintInDotMatrix"
        Me.Label139.Name = "Label139"
        Me.Label139.AutoSize = True
        Me.chkUseNewScreenDisplay.Name = "chkUseNewScreenDisplay"
        Me.lblInCardAPIEndPoint.Name = "lblInCardAPIEndPoint"
        Me.lblInCardAPIEndPoint.AutoSize = True
        Me.txtInCardAPIEndPointURL.Name = "txtInCardAPIEndPointURL"
        Me.rbInCardServer2.Name = "rbInCardServer2"
        Me.rbInCardServer1.Name = "rbInCardServer1"
        Me.lblInCardServer.Name = "lblInCardServer"
        Me.lblInCardServer.AutoSize = True
        Me.cbTLS.Name = "cbTLS"
        Me.lblSecurityProtocol.Name = "lblSecurityProtocol"
        Me.lblSecurityProtocol.AutoSize = True
        Me.txtSolvaDexShippingUOM.Name = "txtSolvaDexShippingUOM"
        Me.txtSolvaDexShippingStockID.Name = "txtSolvaDexShippingStockID"
        Me.lblShippingUOM.Name = "lblShippingUOM"
        Me.lblShippingUOM.AutoSize = True
        Me.lblShippingStockID.Name = "lblShippingStockID"
        Me.lblShippingStockID.AutoSize = True
        Me.chkIsEnableSolvaDexDeliveryApp.Name = "chkIsEnableSolvaDexDeliveryApp"
        Me.Label158.Name = "Label158"
        Me.Label158.AutoSize = True
        Me.Label157.Name = "Label157"
        Me.Label157.AutoSize = True
        Me.Label156.Name = "Label156"
        Me.Label156.AutoSize = True
        Me.txtWeightM2QtyDecimal.Name = "txtWeightM2QtyDecimal"
        Me.txtWeightM2AmtDecimal.Name = "txtWeightM2AmtDecimal"
        Me.Label155.Name = "Label155"
        Me.Label155.AutoSize = True
        Me.Label154.Name = "Label154"
        Me.Label154.AutoSize = True
        Me.Label153.Name = "Label153"
        Me.Label153.AutoSize = True
        Me.Label152.Name = "Label152"
        Me.Label152.AutoSize = True
        Me.Label151.Name = "Label151"
        Me.Label151.AutoSize = True
        Me.Label16.Text = "Company Name"
        Me.Label15.Text = "Registration No."
        Me.Label18.Text = "Address"
        Me.Label22.Text = "Telephone"
        Me.Label21.Text = "Fax"
        Me.Label23.Text = "E-mail"
        Me.Label17.Text = "Website"
        Me.Label160.Text = "Logo Picture"
        Me.btnLogoPic.Text = "Browse..."
        Me.Label1.Text = "Counter"
        Me.Label2.Text = "Host"
        Me.Label4.Text = "Port"
        Me.GroupBox1.Text = "Upload"
        Me.Label13.Text = "Counter"
        Me.Label12.Text = "Host"
        Me.Label11.Text = "Port"
        Me.GroupBox2.Text = "Download"
        Me.Label20.Text = "Terminal"
        Me.GroupBox5.Text = "Terminal"
        Me.GroupBox7.Text = "Document Numbers"
        Me.Label3.Text = "Default Customer"
        Me.chkSalesPerson.Text = "Enable Sales Person"
        Me.chkSMTrxType.Text = "One Sales Person per Bill"
        Me.chkSMPromptForItem.Text = "Ask Sales Person for Each Item"
        Me.grpSalesPerson.Text = "Sales Person"
        Me.chkIsEnableCreditSales.Text = "Enable Credit Sales"
        Me.chkNowAllowDecimalQty.Text = "Do Not Allow Decimal Quantity"
        Me.chkBillDiscount.Text = "Allow Bill Discount"
        Me.chkBillDiscExclItemDisc.Text = "Bill Discount Excludes Discounted Items"
        Me.chkAllowTradeIn.Text = "Allow Trade-In"
        Me.ChkInCompleteSales.Text = "Keep Incomplete Sales"
        Me.rgDepositType0.Text = "Deposit Only"
        Me.rgDepositType1.Text = "Deposit with Void and Refund"
        Me.grpOnHold.Text = "Deposit"
        Me.chkPayClose.Text = "Close Sale After Payment"
        Me.chkDescription1.Text = "Show Item Description 1"
        Me.chkAutoUser.Text = "Log User Out After Each Sale"
        Me.chkShutDown.Text = "Shut Down Computer on Exit"
        Me.Label49.Text = "Startup Screen"
        Me.GroupBox3.Text = "This Terminal"
        Me.chkRoundCent.Text = "Round Cents"
        Me.chkTable.Text = "Use Tables"
        Me.chkPax.Text = "Ask Number of Pax"
        Me.chkGoSalesAfterSelectTable.Text = "Go to Sales After Choosing a Table"
        Me.chkValidateTable.Text = "Validate Table"
        Me.GroupBox4.Text = "Sales"
        Me.chkDelHoldControl.Text = "Control Deleting Items of a Held Bill"
        Me.chkQtyHoldControl.Text = "Control Quantity Changes of a Held Bill"
        Me.chkChgLstQty.Text = "Control Changing the Last Quantity"
        Me.GroupBox17.Text = "Hold Bills"
        Me.chkAllowRefundBill.Text = "Allow Refund Bill"
        Me.chkAllowZeroPayment.Text = "Allow Zero Payment"
        Me.chkAllowOutOfStockOrder.Text = "Allow Out-of-Stock Orders"
        Me.chkDisAllowStkZero.Text = "Do Not Allow Sales at Zero Stock"
        Me.GroupBox19.Text = "Payment"
        Me.chkUserCreditCrtl.Text = "Check User Credit"
        Me.rgCreditLimitOnPayment.Text = "On Payment"
        Me.rgCreditLimitOnHold.Text = "On Hold"
        Me.chkUserCreditCrtlOnHold.Text = "Check User Credit on Hold"
        Me.GrpCreditControl.Text = "User Credit Control"
        Me.chkAddUserToSm.Text = "Add Cashier as Sales Person"
        Me.chkUserToSmMaster.Text = "To the Bill"
        Me.chkUserToSmDetail.Text = "To Each Item"
        Me.GroupBox8.Text = "Cashier as Sales Person"
        Me.chkAlertPrice.Text = "Alert on Zero Price"
        Me.chkCancelItemReason.Text = "Ask Reason for Cancelling an Item"
        Me.chkOfflineStockBalance.Text = "Use Offline Stock Balance"
        Me.LabelControl1.Text = "Theme"
        Me.Label148.Text = "Menu Font Size"
        Me.rbPrintAfterPay.Text = "Print After Payment"
        Me.rbPrintAfterScan.Text = "Print After Each Scan"
        Me.rbDontPrint.Text = "Do Not Print"
        Me.Label58.Text = "Receipt Printer"
        Me.chkShowMultiReceiptFormat.Text = "Choose a Receipt Format"
        Me.chkEnablePrintCut.Text = "Cut Paper After a Scan Print"
        Me.Label68.Text = "Paper Feed Lines"
        Me.chkPrintPayMulti.Text = "Print Payment on Several Copies"
        Me.chkPrintInDotMatrix.Text = "Print Reports in Dot Matrix Format"
        Me.rgPrinting.Text = "Receipt"
        Me.rbHoldNew.Text = "Print New Items"
        Me.rbHoldAll.Text = "Print All Items"
        Me.rbHoldDonPrint.Text = "Do Not Print"
        Me.chkPromptHold.Text = "Ask Before Holding"
        Me.chkPrintHoldMulti.Text = "Print Hold on Several Copies"
        Me.IsDivertPrinter.Text = "Divert Printer"
        Me.GrpHoldSales.Text = "Hold Sales"
        Me.chkWaitPrint.Text = "Print Waiting List"
        Me.chkPrgPrint.Text = "Print Progress List"
        Me.chkSendItem.Text = "Send Items After Payment"
        Me.chkWaitLstSort.Text = "Sort Waiting List"
        Me.Label64.Text = "Waiting Time"
        Me.Label67.Text = "Progress Time"
        Me.GrpKitchenWaitLst.Text = "Kitchen"
        Me.chkTranTable.Text = "Print Table Transfer"
        Me.chkEwalletMerchantSlip.Text = "Print e-Wallet Merchant Slip"
        Me.chkCreditCardPrintDuplicate.Text = "Print Credit Card Slip Twice"
        Me.GrpMiscPrinting.Text = "Slips"
        Me.Label88.Text = "Opening Amount"
        Me.Label66.Text = "Cash Drawer Opening Amount"
        Me.chkOpenDrawerAfterOpen.Text = "Open Cash Drawer After Opening"
        Me.lblBusinessTime.Text = "Business Day Cut-Off Time"
        Me.Label162.Text = "Cash Limit Alert"
        Me.GrpOpenCounter.Text = "Open Counter"
        Me.chkHoldSale.Text = "Check Bills on Hold"
        Me.chkClockOut.Text = "Check Staff Clocked Out"
        Me.chkCashCount.Text = "Count Cash"
        Me.chkCompulsoryCashCount.Text = "Cash Count Compulsory"
        Me.chkPrintCashCount.Text = "Print Cash Count"
        Me.chkOpenDrawerAfterClose.Text = "Open Cash Drawer After Closing"
        Me.chkDailySummary.Text = "Print Daily Summary"
        Me.chkDailyCollection.Text = "Print Daily Collection"
        Me.chkDailyDetail.Text = "Print Daily Detail"
        Me.Label89.Text = "Detail Order By"
        Me.Label90.Text = "Then By"
        Me.chkPrintRefund.Text = "Print Refunds"
        Me.chkPrintEOD.Text = "Print End of Day"
        Me.chkPrintCloseCounterSlip.Text = "Print Close Counter Slip"
        Me.GrpCloseCounter.Text = "Close Counter"
        Me.chkVisibleButton.Text = "Show Hidden Buttons"
        Me.cboAuditTrack.Text = "Keep Audit Trail"
        Me.chkUseFloorPlan.Text = "Use Floor Plan"
        Me.GroupBox11.Text = "General"
        Me.Label24.Text = "Refresh Every (Seconds)"
        Me.chkKioskDisNotes.Text = "Show Notes"
        Me.chkEnqQty.Text = "Show Quantity"
        Me.GrpKioskEnquiry.Text = "Kiosk Enquiry"
        Me.chkB4Reserve.Text = "Hold Reserved Tables Before the Time"
        Me.Label69.Text = "Hours Before"
        Me.chkAfterReserve.Text = "Hold Reserved Tables After the Time"
        Me.Label70.Text = "Hours After"
        Me.GrpReservation.Text = "Reservation"
        Me.chkTALoginPwdType.Text = "Clock In with Password"
        Me.chkTAType.Text = "Advanced Time Attendance"
        Me.chkSwipeOnly.Text = "Card Swipe Only"
        Me.GrpTimeAttend.Text = "Time Attendance"
        Me.chkAllowPoint.Text = "Allow Points"
        Me.chkPointExcludeDiscount.Text = "Points Exclude Discount"
        Me.chkAlertMemExpDate.Text = "Alert on Expired Membership"
        Me.chkBlockMemExpDate.Text = "Block Expired Membership"
        Me.GrpMemberPoint.Text = "Member and Points"
        Me.chkFingerPrint.Text = "Enable Fingerprint Reader"
        Me.LinkLabel2.Text = "Driver (32-bit)"
        Me.LinkLabel1.Text = "Driver (64-bit)"
        Me.grpFingerPrint.Text = "Fingerprint"
        Me.chkCCTVFile.Text = "Send Sales to CCTV"
        Me.rbCCTVPrinter.Text = "Printer"
        Me.rbCCTVFile.Text = "File"
        Me.GroupBox34.Text = "CCTV"
        Me.chkDiscountScreen.Text = "Use Default Discount"
        Me.chkDiscountReason.Text = "Ask Reason for Discount"
        Me.chkUseMinPrice.Text = "Use Minimum Price for Member Discount"
        Me.chkAlertMinPriceMsg.Text = "Alert When Below Minimum Price"
        Me.chkMemDiscNQtyDisc.Text = "With Quantity Discount"
        Me.chkMemDiscNMixNMatch.Text = "With Mix and Match"
        Me.chkMemDiscNBuy1Free1.Text = "With Buy 1 Free 1"
        Me.GroupBox12.Text = "Member Discount"
        Me.rgMemDiscNStkPromo1.Text = "Promotion Only"
        Me.rgMemDiscNStkPromo2.Text = "Member Discount Only"
        Me.rgMemDiscNStkPromo3.Text = "Both"
        Me.GroupBox27.Text = "Member Discount with Item Promotion"
        Me.rgMemDiscNPWP1.Text = "PWP Only"
        Me.rgMemDiscNPWP2.Text = "Member Discount Only"
        Me.rgMemDiscNPWP3.Text = "Both"
        Me.GroupBox28.Text = "Member Discount with Purchase with Purchase"
        Me.chkPwpSameItem.Text = "Allow Same Item"
        Me.chkPwpAllowDifferent.Text = "Allow Different Items"
        Me.GrpPwp.Text = "Purchase with Purchase"
        Me.ChkIsMemConTrx.Text = "Allow Member Consecutive Purchases"
        Me.chkIsMemPurQty.Text = "Limit Member Purchase per Day"
        Me.Label73.Text = "Quantity per Day"
        Me.GrpMember.Text = "Member"
        Me.chkLinkDrawer.Text = "Cash Drawer Linked"
        Me.Label76.Text = "Port"
        Me.Label77.Text = "Command"
        Me.chkUseCashDrawerCommand.Text = "Open with Drawer Command"
        Me.chkDrawerCreditCard.Text = "Credit Card Payment"
        Me.chkDrawerCashInout.Text = "Cash In/Out"
        Me.chkCashInOutOnNew.Text = "Cash In/Out on a New Sale"
        Me.chkDrawerCashCount.Text = "Cash Count"
        Me.GroupBox13.Text = "Open Drawer On"
        Me.chkLinkDisplay.Text = "Pole Display Linked"
        Me.Label28.Text = "Port"
        Me.btnTestDisplay.Text = "Test"
        Me.cboDisPoolManual.Text = "Set Port Manually"
        Me.Label26.Text = "Baud Rate"
        Me.Label27.Text = "Data and Stop Bits"
        Me.Label110.Text = "Parity"
        Me.Label118.Text = "Line 1"
        Me.Label109.Text = "Line 2"
        Me.GroupBox14.Text = "Pole Display"
        Me.chkdisplayscreen.Text = "Second Screen Display"
        Me.chkUseNewScreenDisplay.Text = "Use the New Screen Display"
        Me.Label36.Text = "Welcome Text"
        Me.Label34.Text = "Closed Text"
        Me.gbDisplayScreen.Text = "Second Screen"
        Me.Label29.Text = "Logo"
        Me.btnLogo.Text = "Browse..."
        Me.Label30.Text = "Scrolling Text"
        Me.rbleft.Text = "Display on the Left"
        Me.rbright.Text = "Display on the Right"
        Me.GroupBox26.Text = "Logo and Scrolling Text"
        Me.GHLCreditCardLink.Text = "Card Terminal Linked"
        Me.Label87.Text = "COM Port"
        Me.Label86.Text = "Baud Rate"
        Me.Label85.Text = "Data Bits"
        Me.Label75.Text = "Stop Bits"
        Me.Label79.Text = "Parity"
        Me.Label80.Text = "Flow Control"
        Me.Label81.Text = "Bank Charges"
        Me.Label82.Text = "Response Timeout"
        Me.Label130.Text = "Link to Bank"
        Me.GroupBox22.Text = "Card Types"
        Me.Label91.Text = "Track"
        Me.Label92.Text = "Start Sentinel"
        Me.Label93.Text = "End Sentinel"
        Me.Label94.Text = "Column"
        Me.Label95.Text = "Field Separator"
        Me.Label60.Text = "Read From Position"
        Me.Label62.Text = "Read To Position"
        Me.btnTest.Text = "Test"
        Me.GroupBox23.Text = "User Card"
        Me.Label96.Text = "Start Character"
        Me.Label97.Text = "End Character"
        Me.Label104.Text = "Card Number Character"
        Me.Label103.Text = "Card Name Character"
        Me.chkMaskCardNum.Text = "Mask Card Number"
        Me.btnTestCreditCard.Text = "Test"
        Me.GrpMSR.Text = "Credit Card"
        Me.Label100.Text = "Track"
        Me.Label101.Text = "Start Sentinel"
        Me.Label102.Text = "End Sentinel"
        Me.Label99.Text = "Column"
        Me.Label98.Text = "Field Separator"
        Me.Label65.Text = "Read From Position"
        Me.Label63.Text = "Read To Position"
        Me.btnMemberTest.Text = "Test"
        Me.GroupBox24.Text = "Member Card"
        Me.chkIsWeighing.Text = "Weighing Barcode"
        Me.chkIsWeighingMethod2.Text = "Weighing Barcode, Method 2"
        Me.Label151.Text = "Prefix with Decimal Quantity"
        Me.Label152.Text = "Prefix without Decimal Quantity"
        Me.chkWeighingLink.Text = "Weighing Scale Linked"
        Me.lblWeighingText.Text = "COM Port"
        Me.Label137.Text = "Model"
        Me.btnWeighingTestCon.Text = "Test Connection"
        Me.GrpWeighingGetQty.Text = "Weighing Scale"
        Me.Label107.Text = "Merchant ID"
        Me.Label108.Text = "Terminal ID"
        Me.lblInCardSecureCode.Text = "Secure Code"
        Me.gbInCardSetting.Text = "Registration"
        Me.btnInCardRegister.Text = "Register"
        Me.lblInCardActivate.Text = "Not Yet Activated"
        Me.lblInCardServer.Text = "Server"
        Me.rbInCardServer1.Text = "InCard Server"
        Me.rbInCardServer2.Text = "InCard API"
        Me.rbInCardProduction.Text = "Production"
        Me.rbInCardTesting.Text = "Testing"
        Me.rbInCardLifeStyle.Text = "LifeStyle"
        Me.gbInCardMode.Text = "Mode"
        Me.Label112.Text = "Address"
        Me.gbInCardProduction.Text = "Production Server"
        Me.Label113.Text = "Address"
        Me.gbInCardTesting.Text = "Testing Server"
        Me.Label117.Text = "Address"
        Me.gbInCardOther.Text = "LifeStyle Server"
        Me.lblInCardAPIEndPoint.Text = "End Point"
        Me.gbInCardAPIEndPoint.Text = "InCard API"
        Me.lblSecurityProtocol.Text = "Security Protocol"
        Me.lblIncardRequestTime.Text = "Request Timeout (Seconds)"
        Me.gbIncardRequestTime.Text = "Requests"
        Me.chkEnableINCardAPIRequestLog.Text = "Log InCard Requests"
        Me.Label116.Text = "Default Card Group"
        Me.Label105.Text = "COM Port"
        Me.Label122.Text = "Site Code"
        Me.GroupBox33.Text = "MIFARE Card Reader"
        Me.Label121.Text = "Point Method"
        Me.chkincardPointExcludeRedeem.Text = "Points Exclude Redemption"
        Me.chkPrnPointRedemption.Text = "Print Point Redemption"
        Me.chkIsSubmitNonMemSales.Text = "Submit Non-Member Sales"
        Me.GroupBox36.Text = "Points"
        Me.btnLicenseActive.Text = "Activate Licence"
        Me.btnLicensedeactivate.Text = "Deactivate Licence"
        Me.btnCheckUpdates.Text = "Check for Updates"
        Me.lblRevenueCOMPort.Text = "Revenue Monster Terminal COM Port"
        Me.Label135.Text = "COM Port"
        Me.Label134.Text = "Terminal ID"
        Me.Label136.Text = "Access Code"
        Me.GroupBox41.Text = "Touch 'n Go"
        Me.Label163.Text = "COM Port"
        Me.GroupBox44.Text = "Razer Touch 'n Go"
        Me.chkEISLink.Text = "EIS Linked"
        Me.Label129.Text = "COM Port"
        Me.Label128.Text = "Baud Rate"
        Me.Label127.Text = "Data and Stop Bits"
        Me.Label31.Text = "Parity"
        Me.Label131.Text = "Terminal"
        Me.chkAutoRefresh.Text = "Auto Refresh Every"
        Me.chkEnableSoundNotification.Text = "Sound Notification"
        Me.Label123.Text = "FassPay COM Port"
        Me.chkPrintFassPayMpos.Text = "Print FassPay Slip"
        Me.lblGKashDriver.Text = "Driver"
        Me.rbEnableGST.Text = "Enable GST"
        Me.rbDisableGST.Text = "Disable GST"
        Me.Label120.Text = "Effective Date"
        Me.Label43.Text = "Tax (%)"
        Me.chkItemIncludeTax.Text = "Item Price Includes Tax"
        Me.rbGoverItemTax.Text = "Tax by Item"
        Me.rbGoverBillTax.Text = "Tax by Bill"
        Me.chkIsUseDefaultTaxCode.Text = "Use Default Tax Code"
        Me.grpTax.Text = "GST"
        Me.Label35.Text = "Tax 1 (%)"
        Me.chkTax1TakeAway.Text = "Tax 1 on Take Away"
        Me.rbTax1CompoundTax.Text = "Compound Tax"
        Me.rbTax1NonCompoundTax.Text = "Non-Compound Tax"
        Me.GroupBox20.Text = "Tax 1"
        Me.chkManualSSTActivation.Text = "Manual SST Activation"
        Me.chkSLTEnable.Text = "Sales Tax"
        Me.Label145.Text = "Sales Tax Registration No."
        Me.chkSVTEnable.Text = "Service Tax"
        Me.Label144.Text = "Service Tax Registration No."
        Me.chkIsPriceSSTExclusive.Text = "Prices Exclude SST"
        Me.gbSST.Text = "SST"
        Me.chkIsPOSServer.Text = "This Terminal Uses a POS Server"
        Me.lblPOSServerClientSocketID.Text = "Client Socket ID"
        Me.lblPOSServerDBInstance.Text = "Database Instance"
        Me.lblPOSServerDBName.Text = "Database Name"
        Me.lblPOSServerDBUserName.Text = "User Name"
        Me.lblPOSServerDBPassword.Text = "Password"
        Me.btnTestConnectionPOSServer.Text = "Test Connection"
        Me.btnLicensedeactivate.Visible = False
        Me.lblBusinessTime.Visible = False
        Me.BusinessCutOffTime.Visible = False
        Me.gbInCardProduction.Visible = False
        Me.gbInCardTesting.Visible = False
        Me.gbInCardOther.Visible = False
        Me.gbInCardAPIEndPoint.Visible = False
        Me.lblInCardServer.Visible = False
        Me.rbInCardServer1.Visible = False
        Me.rbInCardServer2.Visible = False
        Me.lblSecurityProtocol.Visible = False
        Me.cbTLS.Visible = False
        Me.gbIncardRequestTime.Visible = False
        Me.chkEnableINCardAPIRequestLog.Visible = False
        Page(Me.wpCompanyInfo,
            Row(Me.Label16, Me.txtCompanyName),
            Row(Me.Label15, Me.txtRocNo),
            Row(Me.Label18, Me.txtAdd1),
            Row(Me.txtAdd2),
            Row(Me.txtAdd3),
            Row(Me.txtAdd4),
            Row(Me.Label22, Me.txtTelephone),
            Row(Me.Label21, Me.txtFax),
            Row(Me.Label23, Me.txtEmail),
            Row(Me.Label17, Me.txtWebsite),
            Row(Me.Label160, Me.txtLogoPicPath, Me.btnLogoPic))
        Page(Me.WpSync,
            Group(Me.GroupBox1,
                Row(Me.Label1, Me.txtUpCounter),
                Row(Me.Label2, Me.txtUpHost),
                Row(Me.Label4, Me.txtUpPort)),
            Group(Me.GroupBox2,
                Row(Me.Label13, Me.txtDownCounter),
                Row(Me.Label12, Me.txtDownHost),
                Row(Me.Label11, Me.txtDownPort)))
        Page(Me.wpTerminalSetting,
            Group(Me.GroupBox5,
                Row(Me.Label20, Me.txtTerminal)),
            Group(Me.GroupBox7,
                Me.DataGridView1))
        Page(Me.wpSales,
            Row(Me.Label3, Me.txtDefaultCardId),
            Group(Me.grpSalesPerson,
                Me.chkSalesPerson,
                Me.chkSMTrxType,
                Me.chkSMPromptForItem),
            Me.chkIsEnableCreditSales,
            Me.chkNowAllowDecimalQty,
            Me.chkBillDiscount,
            Me.chkBillDiscExclItemDisc,
            Me.chkAllowTradeIn,
            Me.ChkInCompleteSales,
            Group(Me.grpOnHold,
                Row(Me.rgDepositType0, Me.rgDepositType1)))
        Page(Me.wpOperation,
            Group(Me.GroupBox3,
                Me.chkPayClose,
                Me.chkDescription1,
                Me.chkAutoUser,
                Me.chkShutDown,
                Row(Me.Label49, Me.cboStartupScreen)),
            Group(Me.GroupBox4,
                Me.chkRoundCent,
                Me.chkTable,
                Me.chkPax,
                Me.chkGoSalesAfterSelectTable,
                Me.chkValidateTable),
            Group(Me.GroupBox17,
                Me.chkDelHoldControl,
                Me.chkQtyHoldControl,
                Me.chkChgLstQty),
            Group(Me.GroupBox19,
                Me.chkAllowRefundBill,
                Me.chkAllowZeroPayment,
                Me.chkAllowOutOfStockOrder,
                Me.chkDisAllowStkZero),
            Group(Me.GrpCreditControl,
                Me.chkUserCreditCrtl,
                Row(Me.rgCreditLimitOnPayment, Me.rgCreditLimitOnHold),
                Me.chkUserCreditCrtlOnHold),
            Group(Me.GroupBox8,
                Me.chkAddUserToSm,
                Me.chkUserToSmMaster,
                Me.chkUserToSmDetail),
            Me.chkAlertPrice,
            Me.chkCancelItemReason,
            Me.chkOfflineStockBalance,
            Row(Me.LabelControl1, Me.cboPOSTheme),
            Row(Me.Label148, Me.edtMenuFontSize))
        Page(Me.wpPrinting,
            Group(Me.rgPrinting,
                Row(Me.rbPrintAfterPay, Me.rbPrintAfterScan, Me.rbDontPrint),
                Row(Me.Label58, Me.cboCatPrinter),
                Me.chkShowMultiReceiptFormat,
                Me.chkEnablePrintCut,
                Row(Me.Label68, Me.edtPaperFeed),
                Me.chkPrintPayMulti,
                Me.chkPrintInDotMatrix),
            Group(Me.GrpHoldSales,
                Row(Me.rbHoldNew, Me.rbHoldAll, Me.rbHoldDonPrint),
                Me.chkPromptHold,
                Me.chkPrintHoldMulti,
                Me.IsDivertPrinter),
            Group(Me.GrpKitchenWaitLst,
                Me.chkWaitPrint,
                Me.chkPrgPrint,
                Me.chkSendItem,
                Me.chkWaitLstSort,
                Row(Me.Label64, Me.cboKitchenWaitTime),
                Row(Me.Label67, Me.cboKitchenPrgTime)),
            Group(Me.GrpMiscPrinting,
                Me.chkTranTable,
                Me.chkEwalletMerchantSlip,
                Me.chkCreditCardPrintDuplicate))
        Page(Me.wpOpenCounter,
            Group(Me.GrpOpenCounter,
                Row(Me.Label88, Me.txtCounterOpenAmount),
                Row(Me.Label66, Me.txtOpeningAmt),
                Me.chkOpenDrawerAfterOpen,
                Row(Me.lblBusinessTime, Me.BusinessCutOffTime),
                Row(Me.Label162, Me.txtCashLimitAlert)),
            Group(Me.GrpCloseCounter,
                Me.chkHoldSale,
                Me.chkClockOut,
                Me.chkCashCount,
                Me.chkCompulsoryCashCount,
                Me.chkPrintCashCount,
                Me.chkOpenDrawerAfterClose,
                Me.chkDailySummary,
                Me.chkDailyCollection,
                Me.chkDailyDetail,
                Row(Me.Label89, Me.cboOrderBy),
                Row(Me.Label90, Me.cboThenby),
                Me.chkPrintRefund,
                Me.chkPrintEOD,
                Me.chkPrintCloseCounterSlip))
        Page(Me.wpMisc,
            Group(Me.GroupBox11,
                Me.chkVisibleButton,
                Me.cboAuditTrack,
                Me.chkUseFloorPlan),
            Group(Me.GrpKioskEnquiry,
                Row(Me.Label24, Me.cboKioskRefreshTime),
                Me.chkKioskDisNotes,
                Me.chkEnqQty),
            Group(Me.GrpReservation,
                Me.chkB4Reserve,
                Row(Me.Label69, Me.cboB4ReserverTime),
                Me.chkAfterReserve,
                Row(Me.Label70, Me.cboAfterReserveTime)),
            Group(Me.GrpTimeAttend,
                Me.chkTALoginPwdType,
                Me.chkTAType,
                Me.chkSwipeOnly),
            Group(Me.GrpMemberPoint,
                Me.chkAllowPoint,
                Me.chkPointExcludeDiscount,
                Me.chkAlertMemExpDate,
                Me.chkBlockMemExpDate),
            Group(Me.grpFingerPrint,
                Me.chkFingerPrint,
                Me.LinkLabel2,
                Me.LinkLabel1),
            Group(Me.GroupBox34,
                Me.chkCCTVFile,
                Row(Me.rbCCTVPrinter, Me.cboPrinter, Me.rbCCTVFile, Me.beFile)))
        Page(Me.wpPromotion,
            Me.chkDiscountScreen,
            Me.chkDiscountReason,
            Group(Me.GroupBox12,
                Me.chkUseMinPrice,
                Me.chkAlertMinPriceMsg,
                Me.chkMemDiscNQtyDisc,
                Me.chkMemDiscNMixNMatch,
                Me.chkMemDiscNBuy1Free1),
            Group(Me.GroupBox27,
                Row(Me.rgMemDiscNStkPromo1, Me.rgMemDiscNStkPromo2, Me.rgMemDiscNStkPromo3)),
            Group(Me.GroupBox28,
                Row(Me.rgMemDiscNPWP1, Me.rgMemDiscNPWP2, Me.rgMemDiscNPWP3)),
            Group(Me.GrpPwp,
                Me.chkPwpSameItem,
                Me.chkPwpAllowDifferent),
            Group(Me.GrpMember,
                Me.ChkIsMemConTrx,
                Me.chkIsMemPurQty,
                Row(Me.Label73, Me.CboMemPurQty)))
        Page(Me.wpCashDrawer,
            Me.chkLinkDrawer,
            Row(Me.Label76, Me.cboDrawerPort),
            Row(Me.Label77, Me.cboDrawerCommand),
            Me.chkUseCashDrawerCommand,
            Group(Me.GroupBox13,
                Me.chkDrawerCreditCard,
                Me.chkDrawerCashInout,
                Me.chkCashInOutOnNew,
                Me.chkDrawerCashCount))
        Page(Me.wpDisplay,
            Group(Me.GroupBox14,
                Me.chkLinkDisplay,
                Row(Me.Label28, Me.cboDisplayport, Me.btnTestDisplay),
                Me.cboDisPoolManual,
                Row(Me.Label26, Me.cboBaudRate),
                Row(Me.Label27, Me.cboDataBit, Me.cboStopBit),
                Row(Me.Label110, Me.cboDisplayParity),
                Row(Me.Label118, Me.cboDisplayLine1),
                Row(Me.Label109, Me.cboDisplayLine2)),
            Me.chkdisplayscreen,
            Me.chkUseNewScreenDisplay,
            Group(Me.gbDisplayScreen,
                Row(Me.Label36, Me.txtDisplay1),
                Row(Me.txtDisplay2),
                Row(Me.Label34, Me.txtClose1),
                Row(Me.txtClose2)),
            Group(Me.GroupBox26,
                Row(Me.Label29, Me.txtLogo, Me.btnLogo),
                Row(Me.Label30, Me.txtscroll),
                Row(Me.rbleft, Me.rbright)))
        Page(Me.wpGHL,
            Me.GHLCreditCardLink,
            Row(Me.Label87, Me.GHLComPort),
            Row(Me.Label86, Me.GHLBaudRate),
            Row(Me.Label85, Me.GHLDataBits),
            Row(Me.Label75, Me.GHLStopBits),
            Row(Me.Label79, Me.GHLParity),
            Row(Me.Label80, Me.GHLFlowControl),
            Row(Me.Label81, Me.GHLBankCharges),
            Row(Me.Label82, Me.GHLTransactionResponseTimeout),
            Row(Me.Label130, Me.GHLLinkToBank),
            Group(Me.GroupBox22,
                Me.gvGHLCardType))
        Page(Me.wpMagnetic,
            Group(Me.GroupBox23,
                Row(Me.Label91, Me.cboTrackNum),
                Row(Me.Label92, Me.cboUserStartedWith),
                Row(Me.Label93, Me.cboUserEndWith),
                Row(Me.Label94, Me.cboUserColumn),
                Row(Me.Label95, Me.cboColumnSeparator),
                Row(Me.Label60, Me.txtManualReadFr),
                Row(Me.Label62, Me.txtManualReadTo),
                Row(Me.btnTest, Me.tbTestBox, Me.tbResult)),
            Group(Me.GrpMSR,
                Row(Me.Label96, Me.cboCreditCardStart),
                Row(Me.Label97, Me.cboCreditCardEnd),
                Row(Me.Label104, Me.cboCardNumChar),
                Row(Me.Label103, Me.cboCardNameChar),
                Me.chkMaskCardNum,
                Row(Me.btnTestCreditCard, Me.tbCreditCardInput, Me.txtcardNum, Me.txtcardName)),
            Group(Me.GroupBox24,
                Row(Me.Label100, Me.cboMemberTrackNum),
                Row(Me.Label101, Me.cboMemberStartWith),
                Row(Me.Label102, Me.cboMemberEndWith),
                Row(Me.Label99, Me.cboMemberColumn),
                Row(Me.Label98, Me.cboMemberFieldSeparator),
                Row(Me.Label65, Me.txtMManualReadFr),
                Row(Me.Label63, Me.txtMManualReadTo),
                Row(Me.btnMemberTest, Me.tbMemberInput, Me.TbMemberResult)))
        Page(Me.wpWeighing,
            Me.chkIsWeighing,
            Me.chkIsWeighingMethod2,
            Row(Me.Label151, Me.txtWeightM2PrefixQtyWithDecimal),
            Row(Me.Label152, Me.txtWeightM2PrefixQtyWithoutDecimal),
            Group(Me.GrpWeighingGetQty,
                Me.chkWeighingLink,
                Row(Me.lblWeighingText, Me.cboWeighingComPort),
                Row(Me.Label137, Me.cboWeighingModel),
                Me.btnWeighingTestCon))
        Page(Me.wpIncard,
            Group(Me.gbInCardSetting,
                Row(Me.Label107, Me.txtInCardMerchantId),
                Row(Me.Label108, Me.txtInCardTerminalId),
                Row(Me.lblInCardSecureCode, Me.txtInCardSecureCode)),
            Row(Me.btnInCardRegister, Me.lblInCardActivate),
            Row(Me.lblInCardServer, Me.rbInCardServer1, Me.rbInCardServer2),
            Group(Me.gbInCardMode,
                Row(Me.rbInCardProduction, Me.rbInCardTesting, Me.rbInCardLifeStyle)),
            Group(Me.gbInCardProduction,
                Row(Me.Label112, Me.txtInCardProductionURL)),
            Group(Me.gbInCardTesting,
                Row(Me.Label113, Me.txtInCardTestingURL)),
            Group(Me.gbInCardOther,
                Row(Me.Label117, Me.TextBox12)),
            Group(Me.gbInCardAPIEndPoint,
                Row(Me.lblInCardAPIEndPoint, Me.txtInCardAPIEndPointURL)),
            Row(Me.lblSecurityProtocol, Me.cbTLS),
            Group(Me.gbIncardRequestTime,
                Row(Me.lblIncardRequestTime, Me.txtInCardRequestTime)),
            Me.chkEnableINCardAPIRequestLog,
            Row(Me.Label116, Me.cboDefaultCardGroup),
            Group(Me.GroupBox33,
                Row(Me.Label105, Me.cboMifareComPort),
                Row(Me.Label122, Me.txtMifareSiteCode)),
            Group(Me.GroupBox36,
                Row(Me.Label121, Me.cboPointMethod),
                Me.chkincardPointExcludeRedeem,
                Me.chkPrnPointRedemption,
                Me.chkIsSubmitNonMemSales))
        Page(Me.wpActivation,
            Me.btnLicenseActive,
            Me.btnLicensedeactivate,
            Me.btnCheckUpdates)
        Page(Me.wpRevenueTerminal,
            Row(Me.lblRevenueCOMPort, Me.cboRevenueCOMPort),
            Group(Me.GroupBox41,
                Row(Me.Label135, Me.cboTouchNGoComport),
                Row(Me.Label134, Me.txtTouchNGoTerminalID),
                Row(Me.Label136, Me.txtTouchNGoAccessCode)),
            Group(Me.GroupBox44,
                Row(Me.Label163, Me.cboRMSTouchNGoComport)))
        Page(Me.wpMyegEIS,
            Me.chkEISLink,
            Row(Me.Label129, Me.cboEISComport),
            Row(Me.Label128, Me.cboEISBaudRate),
            Row(Me.Label127, Me.cboEISDataBits, Me.cboEISStopBits),
            Row(Me.Label31, Me.cboEISParity))
        Page(Me.wpSolvaDex,
            Row(Me.Label131, Me.cboSolvaDexTerminal),
            Row(Me.chkAutoRefresh, Me.txtAutoRefreshIn, Me.txtAutoRefreshTimeFormat),
            Row(Me.chkEnableSoundNotification, Me.beSolvaDexSoundFile))
        Page(Me.wpGKash,
            Row(Me.Label123, Me.cboFassPayComport),
            Me.chkPrintFassPayMpos,
            Me.lblGKashDriver)
        Page(Me.wpGSTSST,
            Group(Me.grpTax,
                Row(Me.rbEnableGST, Me.rbDisableGST),
                Row(Me.Label120, Me.txtGSTEffectiveDate),
                Row(Me.Label43, Me.txtTax),
                Me.chkItemIncludeTax,
                Row(Me.rbGoverItemTax, Me.rbGoverBillTax),
                Me.chkIsUseDefaultTaxCode),
            Group(Me.GroupBox20,
                Row(Me.Label35, Me.txtTax1),
                Me.chkTax1TakeAway,
                Row(Me.rbTax1CompoundTax, Me.rbTax1NonCompoundTax)),
            Me.chkManualSSTActivation,
            Group(Me.gbSST,
                Me.chkSLTEnable,
                Row(Me.Label145, Me.txtSLTRegCode),
                Me.chkSVTEnable,
                Row(Me.Label144, Me.txtSVTRegCode),
                Me.chkIsPriceSSTExclusive))
        Page(Me.wpPOSServer,
            Me.chkIsPOSServer,
            Row(Me.lblPOSServerClientSocketID, Me.txtPOSServerClientSocketID),
            Row(Me.lblPOSServerDBInstance, Me.txtPOSServerDBInstance),
            Row(Me.lblPOSServerDBName, Me.txtPOSServerDBName),
            Row(Me.lblPOSServerDBUserName, Me.txtPOSServerDBUserName),
            Row(Me.lblPOSServerDBPassword, Me.txtPOSServerDBPassword),
            Me.btnTestConnectionPOSServer)
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmcompany, Me.tmsSync, Me.tmsTerminal, Me.tmsSales, Me.tmsSystem, Me.tmsPrinting, Me.tmsOpenCounter, Me.tmsMisc, Me.tmsPromotion, Me.tmsCashDrawer, Me.tmsDisplay, Me.tmsGHL, Me.tmsMagnetic, Me.tmsWeighing, Me.tmsIncard, Me.tmsRevenueTerminal, Me.tmsActivation, Me.MYEGEISIntegrationToolStripMenuItem, Me.tmsSolvaDexIntegrationSetting, Me.tmsGkashMpos, Me.tmsgstsst, Me.tmsPOSServer})
        Me.ContextMenuStrip = Me.ContextMenuStrip1
        Me.txtWebsite.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SysCompanyProfileBindingSource, "WebSite", True))
        Me.txtEmail.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SysCompanyProfileBindingSource, "EmailAddress", True))
        Me.txtFax.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SysCompanyProfileBindingSource, "FaxNo", True))
        Me.txtTelephone.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SysCompanyProfileBindingSource, "TelNo", True))
        Me.txtAdd4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SysCompanyProfileBindingSource, "Address4", True))
        Me.txtAdd3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SysCompanyProfileBindingSource, "Address3", True))
        Me.txtAdd2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SysCompanyProfileBindingSource, "Address2", True))
        Me.txtAdd1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SysCompanyProfileBindingSource, "Address1", True))
        Me.txtRocNo.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SysCompanyProfileBindingSource, "ROCNo", True))
        Me.txtUpPort.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SysSettingBindingSource, "UpPort", True))
        Me.txtUpHost.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SysSettingBindingSource, "UpHost", True))
        Me.txtUpCounter.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SysSettingBindingSource, "UpCounter", True))
        Me.txtDownPort.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SysSettingBindingSource, "Downport", True))
        Me.txtDownHost.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SysSettingBindingSource, "DownHost", True))
        Me.txtWeightM2PrefixQtyWithoutDecimal.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SysSettingBindingSource, "WeightM2PrefixQtyWithoutDecimal", True))
        Me.txtWeightM2PrefixQtyWithDecimal.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SysSettingBindingSource, "WeightM2PrefixQtyWithDecimal", True))
        Me.txtMifareSiteCode.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SysSettingBindingSource, "MifareSiteCode", True))
        Me.txtGSTEffectiveDate.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SysSettingBindingSource, "GSTEffectiveDate", True))
        Me.txtTax1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SysSettingBindingSource, "Tax1", True))
        Me.txtTax.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SysSettingBindingSource, "Tax", True))
        Me.txtInCardAPIEndPointURL.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SysSettingBindingSource, "InCardAPIEndPointUrl", True))
        Me.DataGridView1.DataSource = Me.SysDocNoBindingSource
        Me.btnSave.Text = "Save"
        Me.btnSave.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.btnSave.Visible = False
        Me.Controls.Add(Me.WCSetting)
        Me.Controls.Add(Me.btnSave)
        Me.ClientSize = New System.Drawing.Size(960, 680)
        Me.Name = "frmSetupWizard"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Setup Wizard"
        Me.ResumeLayout(False)
    End Sub

    ''' <summary>Lays a page out as a scrolling list, top down, of its lines, check boxes and groups.</summary>
    Private Shared Sub Page(ByVal page As DevExpress.XtraWizard.BaseWizardPage, ByVal ParamArray lines As Control())
        ' Filling the page with AutoScroll makes a long page scroll instead of cutting off its
        ' lower settings.
        page.Controls.Add(TopDown(New FlowLayoutPanel With {.Dock = DockStyle.Fill, .AutoScroll = True}, lines))
    End Sub

    ''' <summary>A group box holding its lines top down, sized to them.</summary>
    Private Shared Function Group(ByVal box As GroupBox, ByVal ParamArray lines As Control()) As GroupBox
        ' The offset puts the panel below the group box caption. GrowAndShrink then lets the box
        ' follow the panel's size.
        box.Controls.Add(TopDown(New FlowLayoutPanel With {.Location = New Point(6, 18), .AutoSize = True, .AutoSizeMode = AutoSizeMode.GrowAndShrink}, lines))
        box.AutoSize = True
        box.AutoSizeMode = AutoSizeMode.GrowAndShrink
        Return box
    End Function

    Private Shared Function TopDown(ByVal flow As FlowLayoutPanel, ByVal lines As Control()) As FlowLayoutPanel
        flow.FlowDirection = FlowDirection.TopDown
        ' Without this, a top-down flow would start a second column once its height runs out.
        flow.WrapContents = False
        For Each c In lines
            Fit(c)
        Next
        flow.Controls.AddRange(lines)
        Return flow
    End Function

    ''' <summary>Sizes a control of a line: check boxes, radio buttons and buttons to their text; text boxes, and
    ''' editors with no size of their own, as wide as a label.</summary>
    Private Shared Sub Fit(ByVal c As Control)
        If TypeOf c Is ButtonBase Then c.AutoSize = True
        ' 240 matches the label width set in Row. The height is never below 21.
        If TypeOf c Is TextBox OrElse (TypeOf c Is DevExpress.XtraEditors.BaseEdit AndAlso c.Width = 0) Then c.Size = New Size(240, Math.Max(c.Height, 21))
    End Sub

    ''' <summary>One line: a label, as wide as every other so that the inputs line up, then its inputs; a line
    ''' that starts with an input starts under the inputs above it.</summary>
    Private Shared Function Row(ByVal ParamArray controls As Control()) As FlowLayoutPanel
        If TypeOf controls(0) Is Label Then
            CType(controls(0), Label).AutoSize = False
            CType(controls(0), Label).TextAlign = ContentAlignment.MiddleLeft
            controls(0).Size = New Size(240, 23)
        ElseIf Not TypeOf controls(0) Is ButtonBase AndAlso Not TypeOf controls(0) Is DevExpress.XtraEditors.CheckEdit Then
            ' 249 is 3 + 240 + 3 (the label and its margins) plus the input's own left margin of
            ' 3. This lines the control up with the inputs of labelled rows. Buttons and
            ' CheckEdits keep their default margin and start at the left.
            controls(0).Margin = New Padding(249, 3, 3, 3)
        End If
        For Each c In controls
            Fit(c)
        Next
        ' A zero margin keeps a row's first control at the same left edge as lone check boxes on
        ' the page.
        Dim line As New FlowLayoutPanel With {.AutoSize = True, .AutoSizeMode = AutoSizeMode.GrowAndShrink, .WrapContents = False, .Margin = New Padding(0)}
        line.Controls.AddRange(controls)
        Return line
    End Function

End Class
