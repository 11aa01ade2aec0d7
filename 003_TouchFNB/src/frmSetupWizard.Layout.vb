Partial Class frmSetupWizard

    ''' <summary>
    ''' Builds the wizard: each page lists the controls declared after it, in a scrolling flow.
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
        Me.wpWelcome.Text = "Welcome"
        Me.WCSetting.Controls.Add(Me.wpWelcome)
        Me.wpCompanyInfo.Name = "wpCompanyInfo"
        Me.wpCompanyInfo.Text = "CompanyInfo"
        Me.WCSetting.Controls.Add(Me.wpCompanyInfo)
        Me.wpComplete.Name = "wpComplete"
        Me.wpComplete.Text = "Complete"
        Me.WCSetting.Controls.Add(Me.wpComplete)
        Me.WpSync.Name = "WpSync"
        Me.WpSync.Text = "WpSync"
        Me.WCSetting.Controls.Add(Me.WpSync)
        Me.wpTerminalSetting.Name = "wpTerminalSetting"
        Me.wpTerminalSetting.Text = "TerminalSetting"
        Me.WCSetting.Controls.Add(Me.wpTerminalSetting)
        Me.wpSales.Name = "wpSales"
        Me.wpSales.Text = "Sales"
        Me.WCSetting.Controls.Add(Me.wpSales)
        Me.wpOperation.Name = "wpOperation"
        Me.wpOperation.Text = "Operation"
        Me.WCSetting.Controls.Add(Me.wpOperation)
        Me.wpPrinting.Name = "wpPrinting"
        Me.wpPrinting.Text = "Printing"
        Me.WCSetting.Controls.Add(Me.wpPrinting)
        Me.wpOpenCounter.Name = "wpOpenCounter"
        Me.wpOpenCounter.Text = "OpenCounter"
        Me.WCSetting.Controls.Add(Me.wpOpenCounter)
        Me.wpMisc.Name = "wpMisc"
        Me.wpMisc.Text = "Misc"
        Me.WCSetting.Controls.Add(Me.wpMisc)
        Me.wpPromotion.Name = "wpPromotion"
        Me.wpPromotion.Text = "Promotion"
        Me.WCSetting.Controls.Add(Me.wpPromotion)
        Me.wpCashDrawer.Name = "wpCashDrawer"
        Me.wpCashDrawer.Text = "CashDrawer"
        Me.WCSetting.Controls.Add(Me.wpCashDrawer)
        Me.wpGHL.Name = "wpGHL"
        Me.wpGHL.Text = "GHL"
        Me.WCSetting.Controls.Add(Me.wpGHL)
        Me.wpMagnetic.Name = "wpMagnetic"
        Me.wpMagnetic.Text = "Magnetic"
        Me.WCSetting.Controls.Add(Me.wpMagnetic)
        Me.wpActivation.Name = "wpActivation"
        Me.wpActivation.Text = "Activation"
        Me.WCSetting.Controls.Add(Me.wpActivation)
        Me.wpIncard.Name = "wpIncard"
        Me.wpIncard.Text = "Incard"
        Me.WCSetting.Controls.Add(Me.wpIncard)
        Me.wpRevenueTerminal.Name = "wpRevenueTerminal"
        Me.wpRevenueTerminal.Text = "RevenueTerminal"
        Me.WCSetting.Controls.Add(Me.wpRevenueTerminal)
        Me.wpWeighing.Name = "wpWeighing"
        Me.wpWeighing.Text = "Weighing"
        Me.WCSetting.Controls.Add(Me.wpWeighing)
        Me.WizardPage9.Name = "WizardPage9"
        Me.WizardPage9.Text = "WizardPage9"
        Me.WCSetting.Controls.Add(Me.WizardPage9)
        Me.wpDisplay.Name = "wpDisplay"
        Me.wpDisplay.Text = "Display"
        Me.WCSetting.Controls.Add(Me.wpDisplay)
        Me.wpMyegEIS.Name = "wpMyegEIS"
        Me.wpMyegEIS.Text = "MyegEIS"
        Me.WCSetting.Controls.Add(Me.wpMyegEIS)
        Me.wpSolvaDex.Name = "wpSolvaDex"
        Me.wpSolvaDex.Text = "SolvaDex"
        Me.WCSetting.Controls.Add(Me.wpSolvaDex)
        Me.wpGKash.Name = "wpGKash"
        Me.wpGKash.Text = "GKash"
        Me.WCSetting.Controls.Add(Me.wpGKash)
        Me.wpGSTSST.Name = "wpGSTSST"
        Me.wpGSTSST.Text = "GSTSST"
        Me.WCSetting.Controls.Add(Me.wpGSTSST)
        Me.wpPOSServer.Name = "wpPOSServer"
        Me.wpPOSServer.Text = "POSServer"
        Me.WCSetting.Controls.Add(Me.wpPOSServer)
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
        Dim flpwpCompanyInfo As New System.Windows.Forms.FlowLayoutPanel With {.Dock = System.Windows.Forms.DockStyle.Fill, .AutoScroll = True}
        flpwpCompanyInfo.Controls.AddRange(New System.Windows.Forms.Control() {Me.txtWebsite, Me.Label17, Me.txtEmail, Me.Label23, Me.txtFax, Me.Label21, Me.txtTelephone, Me.Label22, Me.txtAdd4, Me.txtAdd3, Me.txtAdd2, Me.txtAdd1})
        flpwpCompanyInfo.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label18, Me.txtRocNo, Me.Label15, Me.txtCompanyName, Me.Label16, Me.ToolStrip4, Me.txtUpPort, Me.Label4, Me.txtUpHost, Me.Label2, Me.txtUpCounter, Me.Label1})
        flpwpCompanyInfo.Controls.AddRange(New System.Windows.Forms.Control() {Me.ToolStrip5, Me.txtDownPort, Me.Label11, Me.txtDownHost, Me.Label12, Me.txtDownCounter, Me.Label13, Me.DataGridView1, Me.txtTerminal, Me.Label20})
        Me.wpCompanyInfo.Controls.Add(flpwpCompanyInfo)
        Dim flpwpSales As New System.Windows.Forms.FlowLayoutPanel With {.Dock = System.Windows.Forms.DockStyle.Fill, .AutoScroll = True}
        flpwpSales.Controls.AddRange(New System.Windows.Forms.Control() {Me.txtDefaultCardId, Me.Label3, Me.chkSMPromptForItem, Me.chkSMTrxType})
        Me.wpSales.Controls.Add(flpwpSales)
        Dim flpwpOperation As New System.Windows.Forms.FlowLayoutPanel With {.Dock = System.Windows.Forms.DockStyle.Fill, .AutoScroll = True}
        flpwpOperation.Controls.AddRange(New System.Windows.Forms.Control() {Me.chkPayClose, Me.chkDescription1, Me.chkAutoUser, Me.chkShutDown, Me.Label49, Me.cboStartupScreen, Me.chkRoundCent, Me.chkTable, Me.chkPax, Me.chkGoSalesAfterSelectTable, Me.chkValidateTable, Me.Label74})
        flpwpOperation.Controls.AddRange(New System.Windows.Forms.Control() {Me.NumRefreshRetrieve, Me.Label46, Me.NumericUpDown2, Me.Label45, Me.NumericUpDown1, Me.chkChgLstQty, Me.chkDelHoldControl, Me.chkAllowOutOfStockOrder, Me.chkAllowZeroPayment, Me.chkAllowRefundBill, Me.chkUserCreditCrtlOnHold, Me.rgCreditLimitOnPayment})
        flpwpOperation.Controls.AddRange(New System.Windows.Forms.Control() {Me.rgCreditLimitOnHold, Me.chkUserCreditCrtl, Me.chkDisAllowStkZero, Me.chkQtyHoldControl, Me.chkUserToSmDetail, Me.chkUserToSmMaster, Me.chkAddUserToSm, Me.chkAlertPrice, Me.chkCancelItemReason})
        Me.wpOperation.Controls.Add(flpwpOperation)
        Dim flpwpPrinting As New System.Windows.Forms.FlowLayoutPanel With {.Dock = System.Windows.Forms.DockStyle.Fill, .AutoScroll = True}
        flpwpPrinting.Controls.AddRange(New System.Windows.Forms.Control() {Me.chkPrgPrint, Me.chkWaitPrint, Me.chkTranTable, Me.chkPromptHold, Me.chkPrintHoldMulti, Me.chkPrintPayMulti, Me.IsDivertPrinter, Me.rbHoldNew, Me.rbHoldAll, Me.rbHoldDonPrint, Me.chkShowMultiReceiptFormat, Me.edtPaperFeed})
        flpwpPrinting.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label68, Me.chkEnablePrintCut, Me.rbPrintAfterScan, Me.rbPrintAfterPay, Me.rbDontPrint})
        Me.wpPrinting.Controls.Add(flpwpPrinting)
        Dim flpwpOpenCounter As New System.Windows.Forms.FlowLayoutPanel With {.Dock = System.Windows.Forms.DockStyle.Fill, .AutoScroll = True}
        flpwpOpenCounter.Controls.AddRange(New System.Windows.Forms.Control() {Me.chkClockOut, Me.chkHoldSale, Me.chkCompulsoryCashCount, Me.Label90, Me.Label89, Me.chkPrintRefund, Me.cboThenby, Me.chkDailyDetail, Me.cboOrderBy, Me.txtCounterOpenAmount, Me.chkDailyCollection, Me.chkPrintCashCount})
        flpwpOpenCounter.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label88, Me.chkOpenDrawerAfterClose, Me.chkCashCount, Me.chkDailySummary, Me.chkOpenDrawerAfterOpen, Me.BusinessCutOffTime, Me.lblBusinessTime})
        Me.wpOpenCounter.Controls.Add(flpwpOpenCounter)
        Dim flpwpMisc As New System.Windows.Forms.FlowLayoutPanel With {.Dock = System.Windows.Forms.DockStyle.Fill, .AutoScroll = True}
        flpwpMisc.Controls.AddRange(New System.Windows.Forms.Control() {Me.chkUseFloorPlan, Me.chkVisibleButton, Me.cboAuditTrack, Me.Label24, Me.cboKioskRefreshTime, Me.Label19, Me.chkKioskDisNotes, Me.chkEnqQty, Me.cboAfterReserveTime, Me.cboB4ReserverTime, Me.Label71, Me.Label72})
        flpwpMisc.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label70, Me.Label69, Me.chkAfterReserve, Me.chkB4Reserve, Me.chkSwipeOnly, Me.chkTAType, Me.chkTALoginPwdType, Me.chkAlertMemExpDate, Me.chkPointExcludeDiscount, Me.chkAllowPoint})
        Me.wpMisc.Controls.Add(flpwpMisc)
        Dim flpwpPromotion As New System.Windows.Forms.FlowLayoutPanel With {.Dock = System.Windows.Forms.DockStyle.Fill, .AutoScroll = True}
        flpwpPromotion.Controls.AddRange(New System.Windows.Forms.Control() {Me.chkAlertMinPriceMsg, Me.chkUseMinPrice, Me.chkMemDiscNBuy1Free1, Me.chkMemDiscNMixNMatch, Me.chkMemDiscNQtyDisc, Me.rgMemDiscNPWP1, Me.rgMemDiscNPWP3, Me.rgMemDiscNPWP2, Me.rgMemDiscNStkPromo1, Me.rgMemDiscNStkPromo3, Me.rgMemDiscNStkPromo2, Me.chkPwpSameItem})
        flpwpPromotion.Controls.AddRange(New System.Windows.Forms.Control() {Me.txtPwpDifferentQty, Me.Label44, Me.chkPwpAllowDifferent, Me.ChkIsMemConTrx, Me.Label73, Me.CboMemPurQty, Me.chkIsMemPurQty})
        Me.wpPromotion.Controls.Add(flpwpPromotion)
        Dim flpwpCashDrawer As New System.Windows.Forms.FlowLayoutPanel With {.Dock = System.Windows.Forms.DockStyle.Fill, .AutoScroll = True}
        flpwpCashDrawer.Controls.AddRange(New System.Windows.Forms.Control() {Me.chkDiscountReason, Me.chkDiscountScreen, Me.Label39, Me.chkDrawerCashCount, Me.chkDrawerCashInout, Me.chkDrawerCreditCard, Me.cboDrawerCommand, Me.btnTestDrawer, Me.cboDrawerPort, Me.chkLinkDrawer, Me.Label76, Me.Label78})
        flpwpCashDrawer.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label77, Me.Label38, Me.Label10, Me.Label33, Me.Label32, Me.CheckBox16, Me.Label5, Me.Label6, Me.ComboBox1, Me.ComboBox2, Me.ComboBox3, Me.Label7})
        flpwpCashDrawer.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label8, Me.Button1, Me.TextBox2, Me.Label9, Me.TextBox3, Me.RadioButton3, Me.RadioButton4, Me.CheckBox17, Me.ComboBox4, Me.TextBox4, Me.TextBox5, Me.Label14})
        flpwpCashDrawer.Controls.AddRange(New System.Windows.Forms.Control() {Me.TextBox6, Me.Button2, Me.TextBox7, Me.Label25, Me.CheckBox18})
        Me.wpCashDrawer.Controls.Add(flpwpCashDrawer)
        Dim flpwpGHL As New System.Windows.Forms.FlowLayoutPanel With {.Dock = System.Windows.Forms.DockStyle.Fill, .AutoScroll = True}
        flpwpGHL.Controls.AddRange(New System.Windows.Forms.Control() {Me.gvGHLCardType, Me.Label84, Me.Label83, Me.GHLTransactionResponseTimeout, Me.GHLBankCharges, Me.Label82, Me.Label81, Me.GHLFlowControl, Me.Label80, Me.GHLParity, Me.Label79, Me.GHLStopBits})
        flpwpGHL.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label75, Me.GHLDataBits, Me.Label85, Me.GHLBaudRate, Me.Label86, Me.Label87, Me.GHLComPort, Me.GHLCreditCardLink})
        Me.wpGHL.Controls.Add(flpwpGHL)
        Dim flpwpMagnetic As New System.Windows.Forms.FlowLayoutPanel With {.Dock = System.Windows.Forms.DockStyle.Fill, .AutoScroll = True}
        flpwpMagnetic.Controls.AddRange(New System.Windows.Forms.Control() {Me.btnTest, Me.Label91, Me.cboTrackNum, Me.Label92, Me.Label93, Me.cboUserStartedWith, Me.cboUserEndWith, Me.tbTestBox, Me.Label94, Me.cboUserColumn, Me.Label95, Me.cboColumnSeparator})
        flpwpMagnetic.Controls.AddRange(New System.Windows.Forms.Control() {Me.tbResult, Me.txtcardNum, Me.cboCardNameChar, Me.Label103, Me.cboCardNumChar, Me.Label104, Me.btnTestCreditCard, Me.txtcardName, Me.tbCreditCardInput, Me.chkMaskCardNum, Me.cboCreditCardEnd, Me.Label97})
        flpwpMagnetic.Controls.AddRange(New System.Windows.Forms.Control() {Me.chkdisplayscreen, Me.txtClose2, Me.txtClose1, Me.Label34, Me.txtDisplay2, Me.txtDisplay1, Me.Label36})
        Me.wpMagnetic.Controls.Add(flpwpMagnetic)
        Dim flpwpActivation As New System.Windows.Forms.FlowLayoutPanel With {.Dock = System.Windows.Forms.DockStyle.Fill, .AutoScroll = True}
        flpwpActivation.Controls.AddRange(New System.Windows.Forms.Control() {Me.btnCheckUpdates, Me.btnLicensedeactivate, Me.btnLicenseActive, Me.btnSave, Me.txtOpeningAmt, Me.Label66, Me.ToolStrip1, Me.TextBox9, Me.Label61, Me.TextBox1, Me.Label59, Me.txtManualReadTo})
        flpwpActivation.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label62, Me.txtManualReadFr, Me.Label60, Me.txtMManualReadTo, Me.Label63, Me.txtMManualReadFr, Me.Label65, Me.rgDepositType1, Me.rgDepositType0, Me.chkPrintEOD, Me.chkBillDiscExclItemDisc, Me.cboPrinter})
        flpwpActivation.Controls.AddRange(New System.Windows.Forms.Control() {Me.rbCCTVFile, Me.beFile, Me.rbCCTVPrinter, Me.chkCCTVFile})
        Me.wpActivation.Controls.Add(flpwpActivation)
        Dim flpwpIncard As New System.Windows.Forms.FlowLayoutPanel With {.Dock = System.Windows.Forms.DockStyle.Fill, .AutoScroll = True}
        flpwpIncard.Controls.AddRange(New System.Windows.Forms.Control() {Me.lblInCardSecureCode, Me.Label150, Me.Label149, Me.txtWeightM2QtyTo, Me.txtWeightM2QtyFrom, Me.txtWeightM2PrefixQtyWithoutDecimal, Me.txtWeightM2PrefixQtyWithDecimal, Me.Label147, Me.Label140, Me.Label106, Me.chkIsWeighingMethod2, Me.txtWeightM2AmtTo})
        flpwpIncard.Controls.AddRange(New System.Windows.Forms.Control() {Me.txtWeightM2AmtFrom, Me.txtWeightM2BarcodeTo, Me.txtWeightM2BarcodeFrom, Me.txtWeightM2PrefixTo, Me.txtWeightM2PrefixFrom, Me.Label159})
        Me.wpIncard.Controls.Add(flpwpIncard)
        Dim flpwpRevenueTerminal As New System.Windows.Forms.FlowLayoutPanel With {.Dock = System.Windows.Forms.DockStyle.Fill, .AutoScroll = True}
        flpwpRevenueTerminal.Controls.AddRange(New System.Windows.Forms.Control() {Me.lblRevenueCOMPort, Me.cboRevenueCOMPort, Me.Label160, Me.btnLogoPic, Me.txtLogoPicPath, Me.lblIncardRequestTime, Me.txtInCardRequestTime, Me.LinkLabel2, Me.LinkLabel1, Me.chkFingerPrint, Me.beSolvaDexSoundFile, Me.chkEnableSoundNotification})
        flpwpRevenueTerminal.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label164, Me.txtSolvaDexSoundFile, Me.txtSolvaDexLicenseID, Me.txtSolvaDexIdentity, Me.Label163, Me.cboRMSTouchNGoComport, Me.Button3, Me.LabelControl1, Me.cboPOSTheme, Me.Label162, Me.txtCashLimitAlert, Me.Label161})
        flpwpRevenueTerminal.Controls.AddRange(New System.Windows.Forms.Control() {Me.chkIsSubmitNonMemSales, Me.chkEnableINCardAPIRequestLog, Me.chkPrintCloseCounterSlip, Me.cboCreditCardStart, Me.Label96, Me.cboMemberEndWith, Me.Label102, Me.cboMemberTrackNum, Me.Label101, Me.Label100, Me.TbMemberResult, Me.cboMemberStartWith})
        flpwpRevenueTerminal.Controls.AddRange(New System.Windows.Forms.Control() {Me.cboMemberFieldSeparator, Me.btnMemberTest, Me.Label98, Me.tbMemberInput, Me.cboMemberColumn, Me.Label99})
        Me.wpRevenueTerminal.Controls.Add(flpwpRevenueTerminal)
        Dim flpwpWeighing As New System.Windows.Forms.FlowLayoutPanel With {.Dock = System.Windows.Forms.DockStyle.Fill, .AutoScroll = True}
        flpwpWeighing.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label42, Me.Label41, Me.txtWeightPreAmtDec, Me.txtWeightPreQtyDec, Me.Label40, Me.Label37, Me.txtWeightPreAmt, Me.txtWeightPreQty, Me.Label50, Me.Label51, Me.Label52, Me.Label53})
        flpwpWeighing.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label54, Me.Label55, Me.Label56, Me.txtWeightQtyAmtTo, Me.txtWeightBarcodeTo, Me.txtWeightPrefixTo, Me.txtWeightQtyAmtFrom, Me.txtWeightBarcodeFrom, Me.txtWeightPrefixFrom, Me.Label57, Me.chkIsWeighing, Me.chkSendItem})
        flpwpWeighing.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label58, Me.cboCatPrinter, Me.chkWaitLstSort, Me.cboKitchenPrgTime, Me.Label67, Me.Label64, Me.cboKitchenWaitTime})
        Me.wpWeighing.Controls.Add(flpwpWeighing)
        Dim flpWizardPage9 As New System.Windows.Forms.FlowLayoutPanel With {.Dock = System.Windows.Forms.DockStyle.Fill, .AutoScroll = True}
        flpWizardPage9.Controls.AddRange(New System.Windows.Forms.Control() {Me.ComboBox7})
        Me.WizardPage9.Controls.Add(flpWizardPage9)
        Dim flpwpDisplay As New System.Windows.Forms.FlowLayoutPanel With {.Dock = System.Windows.Forms.DockStyle.Fill, .AutoScroll = True}
        flpwpDisplay.Controls.AddRange(New System.Windows.Forms.Control() {Me.cboDisPoolManual, Me.Label26, Me.Label27, Me.cboBaudRate, Me.cboDataBit, Me.cboStopBit, Me.Label28, Me.cboDisplayport, Me.btnTestDisplay, Me.chkLinkDisplay, Me.Label29, Me.btnLogo})
        flpwpDisplay.Controls.AddRange(New System.Windows.Forms.Control() {Me.txtLogo, Me.Label30, Me.txtscroll, Me.rbright, Me.rbleft, Me.txtInCardSecureCode, Me.Label108, Me.txtInCardTerminalId, Me.txtInCardMerchantId, Me.Label107, Me.btnInCardRegister, Me.chkBillDiscount})
        flpwpDisplay.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label110, Me.cboDisplayParity, Me.rbInCardTesting, Me.Label111, Me.rbInCardProduction, Me.chkAllowTradeIn, Me.TextBox8, Me.Label114, Me.Label115, Me.TextBox10, Me.txtInCardProductionURL, Me.Label112})
        flpwpDisplay.Controls.AddRange(New System.Windows.Forms.Control() {Me.txtInCardTestingURL, Me.Label113, Me.rbInCardLifeStyle, Me.Label117, Me.TextBox12, Me.lblInCardActivate, Me.cboDefaultCardGroup, Me.Label116, Me.Label105, Me.cboMifareComPort, Me.cboDisplayLine1, Me.Label118})
        flpwpDisplay.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label109, Me.cboDisplayLine2, Me.txtGSTRegisterCode, Me.Label119, Me.ChkInCompleteSales, Me.chkPrnPointRedemption, Me.chkincardPointExcludeRedeem, Me.chkBlockMemExpDate, Me.Label121, Me.cboPointMethod, Me.chkIsEnableCreditSales, Me.Label122})
        flpwpDisplay.Controls.AddRange(New System.Windows.Forms.Control() {Me.txtMifareSiteCode, Me.chkSalesPerson, Me.chkUseCashDrawerCommand, Me.chkNowAllowDecimalQty})
        Me.wpDisplay.Controls.Add(flpwpDisplay)
        Dim flpwpMyegEIS As New System.Windows.Forms.FlowLayoutPanel With {.Dock = System.Windows.Forms.DockStyle.Fill, .AutoScroll = True}
        flpwpMyegEIS.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label31, Me.cboEISParity, Me.Label127, Me.Label128, Me.cboEISBaudRate, Me.cboEISDataBits, Me.cboEISStopBits, Me.Label129, Me.cboEISComport, Me.chkEISLink})
        Me.wpMyegEIS.Controls.Add(flpwpMyegEIS)
        Dim flpwpSolvaDex As New System.Windows.Forms.FlowLayoutPanel With {.Dock = System.Windows.Forms.DockStyle.Fill, .AutoScroll = True}
        flpwpSolvaDex.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label131, Me.cboSolvaDexTerminal, Me.txtAutoRefreshTimeFormat, Me.txtAutoRefreshIn, Me.chkAutoRefresh, Me.chkCreditCardPrintDuplicate, Me.Label136, Me.txtTouchNGoAccessCode, Me.Label134, Me.txtTouchNGoTerminalID, Me.Label135, Me.cboTouchNGoComport})
        flpwpSolvaDex.Controls.AddRange(New System.Windows.Forms.Control() {Me.GHLLinkToBank, Me.Label130})
        Me.wpSolvaDex.Controls.Add(flpwpSolvaDex)
        Dim flpwpGKash As New System.Windows.Forms.FlowLayoutPanel With {.Dock = System.Windows.Forms.DockStyle.Fill, .AutoScroll = True}
        flpwpGKash.Controls.AddRange(New System.Windows.Forms.Control() {Me.lblGKashDriver, Me.chkPrintFassPayMpos, Me.chkCashInOutOnNew})
        Me.wpGKash.Controls.Add(flpwpGKash)
        Dim flpwpGSTSST As New System.Windows.Forms.FlowLayoutPanel With {.Dock = System.Windows.Forms.DockStyle.Fill, .AutoScroll = True}
        flpwpGSTSST.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label146, Me.chkManualSSTActivation, Me.LookUpEdit2, Me.cboDefaultSSTTaxCode, Me.Label138, Me.Label141, Me.DateTimePicker2, Me.Label142, Me.DateTimePicker1, Me.Label143, Me.Label144, Me.txtSVTRegCode})
        flpwpGSTSST.Controls.AddRange(New System.Windows.Forms.Control() {Me.chkSVTEnable, Me.Label145, Me.txtSLTRegCode, Me.chkSLTEnable, Me.ComboBox5, Me.chkIsUseDefaultTaxCode, Me.Label120, Me.txtGSTEffectiveDate, Me.lblfGSTRate, Me.rbDisableGST, Me.rbEnableGST, Me.rbTax1NonCompoundTax})
        flpwpGSTSST.Controls.AddRange(New System.Windows.Forms.Control() {Me.rbTax1CompoundTax, Me.chkTax1TakeAway, Me.Label35, Me.Label48, Me.txtTax1, Me.chkItemIncludeTax, Me.Label43, Me.txtTax, Me.rbGoverBillTax, Me.rbGoverItemTax, Me.Label47, Me.chkOfflineStockBalance})
        flpwpGSTSST.Controls.AddRange(New System.Windows.Forms.Control() {Me.chkIsPriceSSTExclusive, Me.Label123, Me.cboFassPayComport, Me.chkEwalletMerchantSlip, Me.Label148, Me.edtMenuFontSize, Me.lblWeighingText, Me.cboWeighingComPort, Me.chkWeighingLink, Me.Label124, Me.Label126, Me.Label125})
        flpwpGSTSST.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label132, Me.txtWeighingDisplayResult, Me.txtWeighingQtyPositionTo, Me.txtWeighingQtyPositionFrom, Me.lblWeighingQtyResult, Me.btnWeighingQtyResult, Me.btnWeighingTestCon, Me.Label133})
        Me.wpGSTSST.Controls.Add(flpwpGSTSST)
        Dim flpwpPOSServer As New System.Windows.Forms.FlowLayoutPanel With {.Dock = System.Windows.Forms.DockStyle.Fill, .AutoScroll = True}
        flpwpPOSServer.Controls.AddRange(New System.Windows.Forms.Control() {Me.btnTestConnectionPOSServer, Me.chkIsPOSServer, Me.txtPOSServerDBName, Me.txtPOSServerDBInstance, Me.txtPOSServerClientSocketID, Me.lblPOSServerDBPassword, Me.lblPOSServerDBUserName, Me.lblPOSServerDBName, Me.lblPOSServerDBInstance, Me.txtPOSServerDBPassword, Me.txtPOSServerDBUserName, Me.lblPOSServerClientSocketID})
        flpwpPOSServer.Controls.AddRange(New System.Windows.Forms.Control() {Me.cboWeighingModel, Me.Label137, Me.chkPrintInDotMatrix, Me.Label139, Me.chkUseNewScreenDisplay, Me.lblInCardAPIEndPoint, Me.txtInCardAPIEndPointURL, Me.rbInCardServer2, Me.rbInCardServer1, Me.lblInCardServer, Me.cbTLS, Me.lblSecurityProtocol})
        flpwpPOSServer.Controls.AddRange(New System.Windows.Forms.Control() {Me.txtSolvaDexShippingUOM, Me.txtSolvaDexShippingStockID, Me.lblShippingUOM, Me.lblShippingStockID, Me.chkIsEnableSolvaDexDeliveryApp, Me.Label158, Me.Label157, Me.Label156, Me.txtWeightM2QtyDecimal, Me.txtWeightM2AmtDecimal, Me.Label155, Me.Label154})
        flpwpPOSServer.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label153, Me.Label152, Me.Label151})
        Me.wpPOSServer.Controls.Add(flpwpPOSServer)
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
        Me.Controls.Add(Me.WCSetting)
        Me.ClientSize = New System.Drawing.Size(960, 680)
        Me.Name = "frmSetupWizard"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Setup Wizard"
        Me.ResumeLayout(False)
    End Sub

End Class
