Partial Class frmPayment
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim EditorButtonImageOptions1 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject1 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject2 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject3 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject4 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim EditorButtonImageOptions2 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPayment))
        Dim SerializableAppearanceObject5 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject6 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject7 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject8 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Me.btnDiscount = New System.Windows.Forms.Button()
        Me.lblGovernmentTax = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.TimerClose = New System.Windows.Forms.Timer(Me.components)
        Me.lblDeposit = New System.Windows.Forms.Label()
        Me.btnServiceTax = New System.Windows.Forms.Button()
        Me.plMain = New System.Windows.Forms.Panel()
        Me.pnlLeftTabControl = New DevExpress.XtraTab.XtraTabControl()
        Me.tpLeftInfo = New DevExpress.XtraTab.XtraTabPage()
        Me.PlNewMain = New System.Windows.Forms.Panel()
        Me.pnlLeft = New DevExpress.XtraEditors.PanelControl()
        Me.PanelControl4 = New DevExpress.XtraEditors.PanelControl()
        Me.pnlPaymentGrid = New DevExpress.XtraEditors.PanelControl()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.BSAcCSMPayment = New System.Windows.Forms.BindingSource(Me.components)
        Me.FNBDataSet = New TouchFNB.FNBDataSet()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colDocumentNo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAcPaymentCode = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAmount = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCardNo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colApprovalCode = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colBankCharges = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAcPaymentDesc = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPaymentType = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colBankName = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.btnDel = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.btnDelete = New DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit()
        Me.grdCoupon = New DevExpress.XtraGrid.GridControl()
        Me.gvCoupon = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDel = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.btnDelCoupon = New DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit()
        Me.ColVoucherItemNo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemCheckEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.pnlRemarkDeposit = New DevExpress.XtraEditors.PanelControl()
        Me.PanelControl6 = New DevExpress.XtraEditors.PanelControl()
        Me.txtRemark2 = New DevExpress.XtraEditors.TextEdit()
        Me.btnDepositRemark = New System.Windows.Forms.Button()
        Me.PanelControl5 = New DevExpress.XtraEditors.PanelControl()
        Me.btnCreditSales = New System.Windows.Forms.Button()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.PanelControl9 = New DevExpress.XtraEditors.PanelControl()
        Me.chkNoAwardCoupon = New DevExpress.XtraEditors.CheckEdit()
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl()
        Me.lblChange = New System.Windows.Forms.Label()
        Me.lblPaymentBalance = New System.Windows.Forms.Label()
        Me.pnlRightBotButtons = New DevExpress.XtraEditors.PanelControl()
        Me.btnCancel2 = New System.Windows.Forms.Button()
        Me.btnPayDeposit = New System.Windows.Forms.Button()
        Me.btnPaymentOK2 = New System.Windows.Forms.Button()
        Me.gbCreditCard = New System.Windows.Forms.Panel()
        Me.btnBankCharges2 = New System.Windows.Forms.Button()
        Me.txtBankCharges2 = New System.Windows.Forms.TextBox()
        Me.txtApprovalCode2 = New DevExpress.XtraEditors.TextEdit()
        Me.txtCardNo2 = New DevExpress.XtraEditors.TextEdit()
        Me.txtBankName = New DevExpress.XtraEditors.TextEdit()
        Me.btnSwipe2 = New System.Windows.Forms.Button()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.lblPaymentType = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.cboPaymentType = New System.Windows.Forms.ComboBox()
        Me.BsAcPayment = New System.Windows.Forms.BindingSource(Me.components)
        Me.LookUpDataSet = New TouchFNB.LookUpDataSet()
        Me.txtPaymentAmount = New DevExpress.XtraEditors.TextEdit()
        Me.btnAdd = New System.Windows.Forms.Button()
        Me.pnlLeftTop = New DevExpress.XtraEditors.PanelControl()
        Me.txtBalance = New DevExpress.XtraEditors.LabelControl()
        Me.txtDeposit = New DevExpress.XtraEditors.LabelControl()
        Me.txtDiscount = New DevExpress.XtraEditors.LabelControl()
        Me.txtTax1Amt = New DevExpress.XtraEditors.LabelControl()
        Me.txtTax1Perc = New DevExpress.XtraEditors.LabelControl()
        Me.txtTaxAmt = New DevExpress.XtraEditors.LabelControl()
        Me.SeparatorControl1 = New DevExpress.XtraEditors.SeparatorControl()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lblBalance = New System.Windows.Forms.Label()
        Me.lblTotal = New System.Windows.Forms.Label()
        Me.tpHiddenInfo = New DevExpress.XtraTab.XtraTabPage()
        Me.Panel11 = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.plTop = New System.Windows.Forms.Panel()
        Me.lblAmount = New System.Windows.Forms.Label()
        Me.lbltxt = New System.Windows.Forms.Label()
        Me.PnlCreditControl = New System.Windows.Forms.Panel()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.txtCreditUsage = New System.Windows.Forms.Label()
        Me.txtCreditLimit = New System.Windows.Forms.Label()
        Me.txtUser = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.btncard1 = New System.Windows.Forms.Button()
        Me.btnPaymentOK = New System.Windows.Forms.Button()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.txtRemark = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.plcard = New System.Windows.Forms.Panel()
        Me.gbCard = New System.Windows.Forms.GroupBox()
        Me.txtCardAccount = New System.Windows.Forms.TextBox()
        Me.txtChargeType = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtApprovalCode = New System.Windows.Forms.TextBox()
        Me.cboCardType = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtBankCharges = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtCardNo = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtCard = New System.Windows.Forms.TextBox()
        Me.plEntertainment = New System.Windows.Forms.Panel()
        Me.txtEntertainment = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.plCash = New System.Windows.Forms.Panel()
        Me.txtCash = New System.Windows.Forms.TextBox()
        Me.txtOther = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.pnlRight = New DevExpress.XtraEditors.PanelControl()
        Me.pnlRightTop = New DevExpress.XtraEditors.PanelControl()
        Me.tbPaymentType = New DevExpress.XtraTab.XtraTabControl()
        Me.xtbPaymentType = New DevExpress.XtraTab.XtraTabPage()
        Me.pnlPaymentType = New System.Windows.Forms.Panel()
        Me.scPayment = New DevExpress.XtraEditors.SeparatorControl()
        Me.xtbPaymentTypeDeposit = New DevExpress.XtraTab.XtraTabPage()
        Me.pnlPaymentTypeDeposit = New System.Windows.Forms.Panel()
        Me.scPaymentDeposit = New DevExpress.XtraEditors.SeparatorControl()
        Me.PanelControl8 = New DevExpress.XtraEditors.PanelControl()
        Me.rdDeposit = New System.Windows.Forms.RadioButton()
        Me.rdPayment = New System.Windows.Forms.RadioButton()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.txtPaymentFilter = New DevExpress.XtraEditors.TextEdit()
        Me.Panel13 = New System.Windows.Forms.Panel()
        Me.btnEnter = New DevExpress.XtraEditors.SimpleButton()
        Me.FlowLayoutPanel5 = New System.Windows.Forms.FlowLayoutPanel()
        Me.btnDot = New DevExpress.XtraEditors.SimpleButton()
        Me.btn0 = New DevExpress.XtraEditors.SimpleButton()
        Me.PanelControl7 = New DevExpress.XtraEditors.PanelControl()
        Me.biKeyboard = New DevExpress.XtraEditors.LabelControl()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.FlowLayoutPanel6 = New System.Windows.Forms.FlowLayoutPanel()
        Me.btn1 = New DevExpress.XtraEditors.SimpleButton()
        Me.btn2 = New DevExpress.XtraEditors.SimpleButton()
        Me.btn3 = New DevExpress.XtraEditors.SimpleButton()
        Me.FlowLayoutPanel7 = New System.Windows.Forms.FlowLayoutPanel()
        Me.btn4 = New DevExpress.XtraEditors.SimpleButton()
        Me.btn5 = New DevExpress.XtraEditors.SimpleButton()
        Me.btn6 = New DevExpress.XtraEditors.SimpleButton()
        Me.buttonClear = New DevExpress.XtraEditors.SimpleButton()
        Me.FlowLayoutPanel8 = New System.Windows.Forms.FlowLayoutPanel()
        Me.btn7 = New DevExpress.XtraEditors.SimpleButton()
        Me.btn8 = New DevExpress.XtraEditors.SimpleButton()
        Me.btn9 = New DevExpress.XtraEditors.SimpleButton()
        Me.btnBackSpace = New DevExpress.XtraEditors.SimpleButton()
        Me.pnlAutoClose = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.pnlInnerAutoClose = New DevExpress.XtraEditors.PanelControl()
        Me.pnlPayInfo = New DevExpress.XtraEditors.PanelControl()
        Me.lblBillTotal = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.lblBillTotalAmount = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.btnAutoClose = New System.Windows.Forms.Button()
        Me.lblTotalPaidAmount = New DevExpress.XtraEditors.LabelControl()
        Me.lblChangeAmount = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.biReprintReceipt = New DevExpress.XtraEditors.SimpleButton()
        Me.btnkeyboard = New System.Windows.Forms.ToolStripButton()
        Me.btnReprintReceipt = New System.Windows.Forms.ToolStripButton()
        Me.PrintCutPaper = New System.Drawing.Printing.PrintDocument()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.AcPaymentTableAdapter = New TouchFNB.LookUpDataSetTableAdapters.AcPaymentTableAdapter()
        Me.AcCSMPaymentTableAdapter = New TouchFNB.FNBDataSetTableAdapters.AcCSMPaymentTableAdapter()
        Me.SysSettingBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SysSettingTableAdapter = New TouchFNB.FNBDataSetTableAdapters.SysSettingTableAdapter()
        Me.WaitReplyTimer = New System.Windows.Forms.Timer(Me.components)
        Me.SerialPort1 = New System.IO.Ports.SerialPort(Me.components)
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.tmIncardPassword = New System.Windows.Forms.Timer(Me.components)
        Me.plMain.SuspendLayout()
        CType(Me.pnlLeftTabControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlLeftTabControl.SuspendLayout()
        Me.tpLeftInfo.SuspendLayout()
        Me.PlNewMain.SuspendLayout()
        CType(Me.pnlLeft, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlLeft.SuspendLayout()
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl4.SuspendLayout()
        CType(Me.pnlPaymentGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlPaymentGrid.SuspendLayout()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BSAcCSMPayment, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FNBDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnDelete, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdCoupon, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvCoupon, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnDelCoupon, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pnlRemarkDeposit, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlRemarkDeposit.SuspendLayout()
        CType(Me.PanelControl6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl6.SuspendLayout()
        CType(Me.txtRemark2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl9.SuspendLayout()
        CType(Me.chkNoAwardCoupon.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        CType(Me.pnlRightBotButtons, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlRightBotButtons.SuspendLayout()
        Me.gbCreditCard.SuspendLayout()
        CType(Me.txtApprovalCode2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCardNo2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBankName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel10.SuspendLayout()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.BsAcPayment, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LookUpDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPaymentAmount.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pnlLeftTop, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlLeftTop.SuspendLayout()
        CType(Me.SeparatorControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tpHiddenInfo.SuspendLayout()
        Me.Panel11.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.plTop.SuspendLayout()
        Me.PnlCreditControl.SuspendLayout()
        Me.plcard.SuspendLayout()
        Me.gbCard.SuspendLayout()
        Me.plEntertainment.SuspendLayout()
        Me.plCash.SuspendLayout()
        CType(Me.pnlRight, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlRight.SuspendLayout()
        CType(Me.pnlRightTop, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlRightTop.SuspendLayout()
        CType(Me.tbPaymentType, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tbPaymentType.SuspendLayout()
        Me.xtbPaymentType.SuspendLayout()
        Me.pnlPaymentType.SuspendLayout()
        CType(Me.scPayment, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.xtbPaymentTypeDeposit.SuspendLayout()
        Me.pnlPaymentTypeDeposit.SuspendLayout()
        CType(Me.scPaymentDeposit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl8.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.txtPaymentFilter.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel13.SuspendLayout()
        Me.FlowLayoutPanel5.SuspendLayout()
        CType(Me.PanelControl7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl7.SuspendLayout()
        Me.FlowLayoutPanel6.SuspendLayout()
        Me.FlowLayoutPanel7.SuspendLayout()
        Me.FlowLayoutPanel8.SuspendLayout()
        CType(Me.pnlAutoClose, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlAutoClose.SuspendLayout()
        CType(Me.pnlInnerAutoClose, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlInnerAutoClose.SuspendLayout()
        CType(Me.pnlPayInfo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlPayInfo.SuspendLayout()
        CType(Me.SysSettingBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnDiscount
        '
        Me.btnDiscount.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.btnDiscount.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnDiscount.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDiscount.ForeColor = System.Drawing.Color.Black
        Me.btnDiscount.Location = New System.Drawing.Point(15, 59)
        Me.btnDiscount.Name = "btnDiscount"
        Me.btnDiscount.Size = New System.Drawing.Size(71, 23)
        Me.btnDiscount.TabIndex = 113
        Me.btnDiscount.TabStop = False
        Me.btnDiscount.Text = "Discount"
        Me.ToolTip1.SetToolTip(Me.btnDiscount, "F7")
        Me.btnDiscount.UseVisualStyleBackColor = False
        Me.btnDiscount.Visible = False
        '
        'lblGovernmentTax
        '
        Me.lblGovernmentTax.AutoSize = True
        Me.lblGovernmentTax.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblGovernmentTax.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.lblGovernmentTax.ForeColor = System.Drawing.Color.FromArgb(CType(CType(166, Byte), Integer), CType(CType(187, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.lblGovernmentTax.Location = New System.Drawing.Point(11, 87)
        Me.lblGovernmentTax.Name = "lblGovernmentTax"
        Me.lblGovernmentTax.Size = New System.Drawing.Size(26, 15)
        Me.lblGovernmentTax.TabIndex = 115
        Me.lblGovernmentTax.Text = "SST"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label12.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(166, Byte), Integer), CType(CType(187, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.Label12.Location = New System.Drawing.Point(162, 61)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(85, 15)
        Me.Label12.TabIndex = 117
        Me.Label12.Text = "Service Charge"
        Me.Label12.Visible = False
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label14.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(166, Byte), Integer), CType(CType(187, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.Label14.Location = New System.Drawing.Point(426, 61)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(17, 15)
        Me.Label14.TabIndex = 119
        Me.Label14.Text = "%"
        Me.Label14.Visible = False
        '
        'TimerClose
        '
        Me.TimerClose.Interval = 1000
        '
        'lblDeposit
        '
        Me.lblDeposit.AutoSize = True
        Me.lblDeposit.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblDeposit.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.lblDeposit.ForeColor = System.Drawing.Color.FromArgb(CType(CType(166, Byte), Integer), CType(CType(187, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.lblDeposit.Location = New System.Drawing.Point(203, 87)
        Me.lblDeposit.Name = "lblDeposit"
        Me.lblDeposit.Size = New System.Drawing.Size(47, 15)
        Me.lblDeposit.TabIndex = 124
        Me.lblDeposit.Text = "Deposit"
        Me.lblDeposit.Visible = False
        '
        'btnServiceTax
        '
        Me.btnServiceTax.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.btnServiceTax.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnServiceTax.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnServiceTax.ForeColor = System.Drawing.Color.Black
        Me.btnServiceTax.Location = New System.Drawing.Point(498, 56)
        Me.btnServiceTax.Name = "btnServiceTax"
        Me.btnServiceTax.Size = New System.Drawing.Size(50, 27)
        Me.btnServiceTax.TabIndex = 122
        Me.btnServiceTax.TabStop = False
        Me.btnServiceTax.Text = "0 Tax"
        Me.ToolTip1.SetToolTip(Me.btnServiceTax, "F5")
        Me.btnServiceTax.UseVisualStyleBackColor = False
        Me.btnServiceTax.Visible = False
        '
        'plMain
        '
        Me.plMain.Controls.Add(Me.pnlLeftTabControl)
        Me.plMain.Controls.Add(Me.pnlRight)
        Me.plMain.Dock = System.Windows.Forms.DockStyle.Fill
        Me.plMain.Location = New System.Drawing.Point(0, 0)
        Me.plMain.Name = "plMain"
        Me.plMain.Size = New System.Drawing.Size(1024, 768)
        Me.plMain.TabIndex = 127
        Me.plMain.Visible = False
        '
        'pnlLeftTabControl
        '
        Me.pnlLeftTabControl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlLeftTabControl.HeaderButtonsShowMode = DevExpress.XtraTab.TabButtonShowMode.WhenNeeded
        Me.pnlLeftTabControl.HeaderLocation = DevExpress.XtraTab.TabHeaderLocation.Top
        Me.pnlLeftTabControl.Location = New System.Drawing.Point(0, 0)
        Me.pnlLeftTabControl.Name = "pnlLeftTabControl"
        Me.pnlLeftTabControl.SelectedTabPage = Me.tpLeftInfo
        Me.pnlLeftTabControl.ShowTabHeader = DevExpress.Utils.DefaultBoolean.[False]
        Me.pnlLeftTabControl.Size = New System.Drawing.Size(555, 768)
        Me.pnlLeftTabControl.TabIndex = 135
        Me.pnlLeftTabControl.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.tpLeftInfo, Me.tpHiddenInfo})
        '
        'tpLeftInfo
        '
        Me.tpLeftInfo.Appearance.PageClient.BackColor = System.Drawing.Color.White
        Me.tpLeftInfo.Appearance.PageClient.Options.UseBackColor = True
        Me.tpLeftInfo.Controls.Add(Me.PlNewMain)
        Me.tpLeftInfo.Name = "tpLeftInfo"
        Me.tpLeftInfo.Size = New System.Drawing.Size(553, 766)
        Me.tpLeftInfo.Text = "XtraTabPage4"
        '
        'PlNewMain
        '
        Me.PlNewMain.BackColor = System.Drawing.Color.White
        Me.PlNewMain.Controls.Add(Me.pnlLeft)
        Me.PlNewMain.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PlNewMain.Location = New System.Drawing.Point(0, 0)
        Me.PlNewMain.Name = "PlNewMain"
        Me.PlNewMain.Size = New System.Drawing.Size(553, 766)
        Me.PlNewMain.TabIndex = 0
        '
        'pnlLeft
        '
        Me.pnlLeft.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pnlLeft.Controls.Add(Me.PanelControl4)
        Me.pnlLeft.Controls.Add(Me.pnlLeftTop)
        Me.pnlLeft.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlLeft.Location = New System.Drawing.Point(0, 0)
        Me.pnlLeft.Name = "pnlLeft"
        Me.pnlLeft.Size = New System.Drawing.Size(553, 766)
        Me.pnlLeft.TabIndex = 132
        '
        'PanelControl4
        '
        Me.PanelControl4.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl4.Controls.Add(Me.pnlPaymentGrid)
        Me.PanelControl4.Controls.Add(Me.PanelControl3)
        Me.PanelControl4.Controls.Add(Me.pnlRightBotButtons)
        Me.PanelControl4.Controls.Add(Me.gbCreditCard)
        Me.PanelControl4.Controls.Add(Me.Panel10)
        Me.PanelControl4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl4.Location = New System.Drawing.Point(0, 120)
        Me.PanelControl4.Name = "PanelControl4"
        Me.PanelControl4.Size = New System.Drawing.Size(553, 646)
        Me.PanelControl4.TabIndex = 106
        '
        'pnlPaymentGrid
        '
        Me.pnlPaymentGrid.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.pnlPaymentGrid.Appearance.Options.UseBackColor = True
        Me.pnlPaymentGrid.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pnlPaymentGrid.Controls.Add(Me.GridControl1)
        Me.pnlPaymentGrid.Controls.Add(Me.grdCoupon)
        Me.pnlPaymentGrid.Controls.Add(Me.pnlRemarkDeposit)
        Me.pnlPaymentGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlPaymentGrid.Location = New System.Drawing.Point(0, 156)
        Me.pnlPaymentGrid.Name = "pnlPaymentGrid"
        Me.pnlPaymentGrid.Padding = New System.Windows.Forms.Padding(10)
        Me.pnlPaymentGrid.Size = New System.Drawing.Size(553, 333)
        Me.pnlPaymentGrid.TabIndex = 134
        '
        'GridControl1
        '
        Me.GridControl1.DataSource = Me.BSAcCSMPayment
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.EmbeddedNavigator.Appearance.Font = New System.Drawing.Font("Arial", 25.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridControl1.EmbeddedNavigator.Appearance.Options.UseFont = True
        Me.GridControl1.EmbeddedNavigator.Buttons.Append.Visible = False
        Me.GridControl1.EmbeddedNavigator.Buttons.CancelEdit.Visible = False
        Me.GridControl1.EmbeddedNavigator.Buttons.Edit.Visible = False
        Me.GridControl1.EmbeddedNavigator.Buttons.EndEdit.Visible = False
        Me.GridControl1.EmbeddedNavigator.Buttons.First.Visible = False
        Me.GridControl1.EmbeddedNavigator.Buttons.Last.Visible = False
        Me.GridControl1.EmbeddedNavigator.Buttons.Next.Visible = False
        Me.GridControl1.EmbeddedNavigator.Buttons.NextPage.Visible = False
        Me.GridControl1.EmbeddedNavigator.Buttons.Prev.Visible = False
        Me.GridControl1.EmbeddedNavigator.Buttons.PrevPage.Visible = False
        Me.GridControl1.EmbeddedNavigator.TextStringFormat = ""
        Me.GridControl1.Location = New System.Drawing.Point(10, 10)
        Me.GridControl1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GridControl1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.btnDelete})
        Me.GridControl1.Size = New System.Drawing.Size(533, 114)
        Me.GridControl1.TabIndex = 130
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'BSAcCSMPayment
        '
        Me.BSAcCSMPayment.DataMember = "AcCSMPayment"
        Me.BSAcCSMPayment.DataSource = Me.FNBDataSet
        '
        'FNBDataSet
        '
        Me.FNBDataSet.DataSetName = "FNBDataSet"
        Me.FNBDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GridView1
        '
        Me.GridView1.Appearance.ColumnFilterButton.BackColor = System.Drawing.Color.BurlyWood
        Me.GridView1.Appearance.ColumnFilterButton.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.GridView1.Appearance.ColumnFilterButton.BorderColor = System.Drawing.Color.BurlyWood
        Me.GridView1.Appearance.ColumnFilterButton.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView1.Appearance.ColumnFilterButton.ForeColor = System.Drawing.Color.Gray
        Me.GridView1.Appearance.ColumnFilterButton.Options.UseBackColor = True
        Me.GridView1.Appearance.ColumnFilterButton.Options.UseBorderColor = True
        Me.GridView1.Appearance.ColumnFilterButton.Options.UseFont = True
        Me.GridView1.Appearance.ColumnFilterButton.Options.UseForeColor = True
        Me.GridView1.Appearance.ColumnFilterButtonActive.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.GridView1.Appearance.ColumnFilterButtonActive.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(218, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.GridView1.Appearance.ColumnFilterButtonActive.BorderColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.GridView1.Appearance.ColumnFilterButtonActive.ForeColor = System.Drawing.Color.Blue
        Me.GridView1.Appearance.ColumnFilterButtonActive.Options.UseBackColor = True
        Me.GridView1.Appearance.ColumnFilterButtonActive.Options.UseBorderColor = True
        Me.GridView1.Appearance.ColumnFilterButtonActive.Options.UseForeColor = True
        Me.GridView1.Appearance.Empty.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.GridView1.Appearance.Empty.Options.UseBackColor = True
        Me.GridView1.Appearance.FilterCloseButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView1.Appearance.FilterCloseButton.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.GridView1.Appearance.FilterCloseButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView1.Appearance.FilterCloseButton.ForeColor = System.Drawing.Color.Black
        Me.GridView1.Appearance.FilterCloseButton.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.GridView1.Appearance.FilterCloseButton.Options.UseBackColor = True
        Me.GridView1.Appearance.FilterCloseButton.Options.UseBorderColor = True
        Me.GridView1.Appearance.FilterCloseButton.Options.UseForeColor = True
        Me.GridView1.Appearance.FilterPanel.BackColor = System.Drawing.Color.SaddleBrown
        Me.GridView1.Appearance.FilterPanel.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView1.Appearance.FilterPanel.ForeColor = System.Drawing.Color.White
        Me.GridView1.Appearance.FilterPanel.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.GridView1.Appearance.FilterPanel.Options.UseBackColor = True
        Me.GridView1.Appearance.FilterPanel.Options.UseForeColor = True
        Me.GridView1.Appearance.FixedLine.BackColor = System.Drawing.Color.Transparent
        Me.GridView1.Appearance.FixedLine.Options.UseBackColor = True
        Me.GridView1.Appearance.FocusedCell.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GridView1.Appearance.FocusedCell.ForeColor = System.Drawing.Color.Black
        Me.GridView1.Appearance.FocusedCell.Options.UseBackColor = True
        Me.GridView1.Appearance.FocusedCell.Options.UseForeColor = True
        Me.GridView1.Appearance.FocusedRow.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GridView1.Appearance.FocusedRow.ForeColor = System.Drawing.Color.Black
        Me.GridView1.Appearance.FocusedRow.Options.UseBackColor = True
        Me.GridView1.Appearance.FocusedRow.Options.UseForeColor = True
        Me.GridView1.Appearance.FooterPanel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GridView1.Appearance.FooterPanel.BorderColor = System.Drawing.Color.WhiteSmoke
        Me.GridView1.Appearance.FooterPanel.ForeColor = System.Drawing.Color.Black
        Me.GridView1.Appearance.FooterPanel.Options.UseBackColor = True
        Me.GridView1.Appearance.FooterPanel.Options.UseBorderColor = True
        Me.GridView1.Appearance.FooterPanel.Options.UseForeColor = True
        Me.GridView1.Appearance.GroupButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(195, Byte), Integer))
        Me.GridView1.Appearance.GroupButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(195, Byte), Integer))
        Me.GridView1.Appearance.GroupButton.ForeColor = System.Drawing.Color.Black
        Me.GridView1.Appearance.GroupButton.Options.UseBackColor = True
        Me.GridView1.Appearance.GroupButton.Options.UseBorderColor = True
        Me.GridView1.Appearance.GroupButton.Options.UseForeColor = True
        Me.GridView1.Appearance.GroupFooter.BackColor = System.Drawing.Color.FromArgb(CType(CType(232, Byte), Integer), CType(CType(194, Byte), Integer), CType(CType(145, Byte), Integer))
        Me.GridView1.Appearance.GroupFooter.BorderColor = System.Drawing.Color.FromArgb(CType(CType(232, Byte), Integer), CType(CType(194, Byte), Integer), CType(CType(145, Byte), Integer))
        Me.GridView1.Appearance.GroupFooter.ForeColor = System.Drawing.Color.Black
        Me.GridView1.Appearance.GroupFooter.Options.UseBackColor = True
        Me.GridView1.Appearance.GroupFooter.Options.UseBorderColor = True
        Me.GridView1.Appearance.GroupFooter.Options.UseForeColor = True
        Me.GridView1.Appearance.GroupPanel.BackColor = System.Drawing.Color.SaddleBrown
        Me.GridView1.Appearance.GroupPanel.BackColor2 = System.Drawing.Color.White
        Me.GridView1.Appearance.GroupPanel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView1.Appearance.GroupPanel.ForeColor = System.Drawing.Color.White
        Me.GridView1.Appearance.GroupPanel.Options.UseBackColor = True
        Me.GridView1.Appearance.GroupPanel.Options.UseFont = True
        Me.GridView1.Appearance.GroupPanel.Options.UseForeColor = True
        Me.GridView1.Appearance.GroupRow.BackColor = System.Drawing.Color.PeachPuff
        Me.GridView1.Appearance.GroupRow.ForeColor = System.Drawing.Color.Black
        Me.GridView1.Appearance.GroupRow.Options.UseBackColor = True
        Me.GridView1.Appearance.GroupRow.Options.UseForeColor = True
        Me.GridView1.Appearance.HeaderPanel.BackColor = System.Drawing.Color.White
        Me.GridView1.Appearance.HeaderPanel.BorderColor = System.Drawing.Color.White
        Me.GridView1.Appearance.HeaderPanel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView1.Appearance.HeaderPanel.ForeColor = System.Drawing.Color.Black
        Me.GridView1.Appearance.HeaderPanel.Options.UseBackColor = True
        Me.GridView1.Appearance.HeaderPanel.Options.UseBorderColor = True
        Me.GridView1.Appearance.HeaderPanel.Options.UseFont = True
        Me.GridView1.Appearance.HeaderPanel.Options.UseForeColor = True
        Me.GridView1.Appearance.HideSelectionRow.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GridView1.Appearance.HideSelectionRow.ForeColor = System.Drawing.Color.Black
        Me.GridView1.Appearance.HideSelectionRow.Options.UseBackColor = True
        Me.GridView1.Appearance.HideSelectionRow.Options.UseForeColor = True
        Me.GridView1.Appearance.HorzLine.BackColor = System.Drawing.Color.Transparent
        Me.GridView1.Appearance.HorzLine.Options.UseBackColor = True
        Me.GridView1.Appearance.Preview.BackColor = System.Drawing.Color.White
        Me.GridView1.Appearance.Preview.ForeColor = System.Drawing.Color.SaddleBrown
        Me.GridView1.Appearance.Preview.Options.UseBackColor = True
        Me.GridView1.Appearance.Preview.Options.UseForeColor = True
        Me.GridView1.Appearance.RowSeparator.BackColor = System.Drawing.Color.White
        Me.GridView1.Appearance.RowSeparator.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.GridView1.Appearance.RowSeparator.Options.UseBackColor = True
        Me.GridView1.Appearance.SelectedRow.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GridView1.Appearance.SelectedRow.ForeColor = System.Drawing.Color.Black
        Me.GridView1.Appearance.SelectedRow.Options.UseBackColor = True
        Me.GridView1.Appearance.SelectedRow.Options.UseForeColor = True
        Me.GridView1.Appearance.TopNewRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(253, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(236, Byte), Integer))
        Me.GridView1.Appearance.TopNewRow.ForeColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(221, Byte), Integer))
        Me.GridView1.Appearance.TopNewRow.Options.UseBackColor = True
        Me.GridView1.Appearance.TopNewRow.Options.UseForeColor = True
        Me.GridView1.Appearance.VertLine.BackColor = System.Drawing.Color.Transparent
        Me.GridView1.Appearance.VertLine.Options.UseBackColor = True
        Me.GridView1.ColumnPanelRowHeight = 30
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colDocumentNo, Me.colAcPaymentCode, Me.colAmount, Me.colCardNo, Me.colApprovalCode, Me.colBankCharges, Me.colAcPaymentDesc, Me.colPaymentType, Me.colBankName, Me.btnDel})
        Me.GridView1.CustomizationFormBounds = New System.Drawing.Rectangle(808, 425, 216, 199)
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.GroupSummary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "Amount", Me.colAmount, "(Amount: {0:0.##})"), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Count, "CardNo", Me.colCardNo, "(Number: Count={0})")})
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsBehavior.AllowAddRows = DevExpress.Utils.DefaultBoolean.[False]
        Me.GridView1.OptionsMenu.EnableColumnMenu = False
        Me.GridView1.OptionsView.ShowFooter = True
        Me.GridView1.OptionsView.ShowGroupPanel = False
        Me.GridView1.OptionsView.ShowIndicator = False
        Me.GridView1.RowHeight = 30
        Me.GridView1.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colBankCharges, DevExpress.Data.ColumnSortOrder.Ascending)})
        '
        'colDocumentNo
        '
        Me.colDocumentNo.FieldName = "DocumentNo"
        Me.colDocumentNo.Name = "colDocumentNo"
        Me.colDocumentNo.OptionsColumn.AllowEdit = False
        Me.colDocumentNo.OptionsColumn.ReadOnly = True
        '
        'colAcPaymentCode
        '
        Me.colAcPaymentCode.FieldName = "AcPaymentCode"
        Me.colAcPaymentCode.Name = "colAcPaymentCode"
        Me.colAcPaymentCode.OptionsColumn.AllowEdit = False
        Me.colAcPaymentCode.OptionsColumn.ReadOnly = True
        '
        'colAmount
        '
        Me.colAmount.AppearanceCell.Options.UseTextOptions = True
        Me.colAmount.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colAmount.DisplayFormat.FormatString = "n2"
        Me.colAmount.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.colAmount.FieldName = "Amount"
        Me.colAmount.Name = "colAmount"
        Me.colAmount.OptionsColumn.AllowEdit = False
        Me.colAmount.OptionsColumn.ReadOnly = True
        Me.colAmount.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "Amount", "{0:n2}")})
        Me.colAmount.Visible = True
        Me.colAmount.VisibleIndex = 2
        Me.colAmount.Width = 54
        '
        'colCardNo
        '
        Me.colCardNo.Caption = "Number"
        Me.colCardNo.CustomizationCaption = "Number"
        Me.colCardNo.FieldName = "CardNo"
        Me.colCardNo.Name = "colCardNo"
        Me.colCardNo.OptionsColumn.AllowEdit = False
        Me.colCardNo.OptionsColumn.ReadOnly = True
        Me.colCardNo.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Count, "CardNo", "{0}")})
        Me.colCardNo.Visible = True
        Me.colCardNo.VisibleIndex = 3
        Me.colCardNo.Width = 151
        '
        'colApprovalCode
        '
        Me.colApprovalCode.FieldName = "ApprovalCode"
        Me.colApprovalCode.Name = "colApprovalCode"
        Me.colApprovalCode.OptionsColumn.AllowEdit = False
        Me.colApprovalCode.OptionsColumn.ReadOnly = True
        Me.colApprovalCode.Visible = True
        Me.colApprovalCode.VisibleIndex = 4
        Me.colApprovalCode.Width = 82
        '
        'colBankCharges
        '
        Me.colBankCharges.FieldName = "BankCharges"
        Me.colBankCharges.Name = "colBankCharges"
        Me.colBankCharges.OptionsColumn.AllowEdit = False
        Me.colBankCharges.OptionsColumn.ReadOnly = True
        Me.colBankCharges.Width = 169
        '
        'colAcPaymentDesc
        '
        Me.colAcPaymentDesc.Caption = "Payment Type"
        Me.colAcPaymentDesc.CustomizationCaption = "Payment Type"
        Me.colAcPaymentDesc.FieldName = "AcPaymentDesc"
        Me.colAcPaymentDesc.Name = "colAcPaymentDesc"
        Me.colAcPaymentDesc.OptionsColumn.AllowEdit = False
        Me.colAcPaymentDesc.OptionsColumn.ReadOnly = True
        Me.colAcPaymentDesc.Visible = True
        Me.colAcPaymentDesc.VisibleIndex = 1
        Me.colAcPaymentDesc.Width = 108
        '
        'colPaymentType
        '
        Me.colPaymentType.FieldName = "PaymentType"
        Me.colPaymentType.Name = "colPaymentType"
        Me.colPaymentType.OptionsColumn.AllowEdit = False
        Me.colPaymentType.OptionsColumn.ReadOnly = True
        Me.colPaymentType.Width = 83
        '
        'colBankName
        '
        Me.colBankName.FieldName = "BankName"
        Me.colBankName.Name = "colBankName"
        Me.colBankName.OptionsColumn.AllowEdit = False
        Me.colBankName.Visible = True
        Me.colBankName.VisibleIndex = 5
        '
        'btnDel
        '
        Me.btnDel.Caption = "Delete"
        Me.btnDel.ColumnEdit = Me.btnDelete
        Me.btnDel.Fixed = DevExpress.XtraGrid.Columns.FixedStyle.Left
        Me.btnDel.Name = "btnDel"
        Me.btnDel.OptionsColumn.FixedWidth = True
        Me.btnDel.Visible = True
        Me.btnDel.VisibleIndex = 0
        Me.btnDel.Width = 40
        '
        'btnDelete
        '
        Me.btnDelete.AutoHeight = False
        EditorButtonImageOptions1.Image = My.Resources.Resources.icons8_delete_24_grey
        Me.btnDelete.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "", -1, True, True, False, EditorButtonImageOptions1, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject1, SerializableAppearanceObject2, SerializableAppearanceObject3, SerializableAppearanceObject4, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.[Default])})
        Me.btnDelete.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        '
        'grdCoupon
        '
        Me.grdCoupon.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.grdCoupon.EmbeddedNavigator.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[True]
        Me.grdCoupon.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.grdCoupon.EmbeddedNavigator.TextLocation = DevExpress.XtraEditors.NavigatorButtonsTextLocation.Center
        Me.grdCoupon.EmbeddedNavigator.ToolTipIconType = DevExpress.Utils.ToolTipIconType.None
        Me.grdCoupon.Location = New System.Drawing.Point(10, 124)
        Me.grdCoupon.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.grdCoupon.LookAndFeel.UseDefaultLookAndFeel = False
        Me.grdCoupon.MainView = Me.gvCoupon
        Me.grdCoupon.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.grdCoupon.Name = "grdCoupon"
        Me.grdCoupon.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemCheckEdit1, Me.btnDelCoupon})
        Me.grdCoupon.Size = New System.Drawing.Size(533, 129)
        Me.grdCoupon.TabIndex = 133
        Me.grdCoupon.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvCoupon})
        '
        'gvCoupon
        '
        Me.gvCoupon.Appearance.ColumnFilterButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.gvCoupon.Appearance.ColumnFilterButton.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(171, Byte), Integer), CType(CType(228, Byte), Integer))
        Me.gvCoupon.Appearance.ColumnFilterButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.gvCoupon.Appearance.ColumnFilterButton.ForeColor = System.Drawing.Color.Black
        Me.gvCoupon.Appearance.ColumnFilterButton.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.gvCoupon.Appearance.ColumnFilterButton.Options.UseBackColor = True
        Me.gvCoupon.Appearance.ColumnFilterButton.Options.UseBorderColor = True
        Me.gvCoupon.Appearance.ColumnFilterButton.Options.UseForeColor = True
        Me.gvCoupon.Appearance.ColumnFilterButtonActive.BackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.gvCoupon.Appearance.ColumnFilterButtonActive.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(154, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.gvCoupon.Appearance.ColumnFilterButtonActive.BorderColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.gvCoupon.Appearance.ColumnFilterButtonActive.ForeColor = System.Drawing.Color.Black
        Me.gvCoupon.Appearance.ColumnFilterButtonActive.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.gvCoupon.Appearance.ColumnFilterButtonActive.Options.UseBackColor = True
        Me.gvCoupon.Appearance.ColumnFilterButtonActive.Options.UseBorderColor = True
        Me.gvCoupon.Appearance.ColumnFilterButtonActive.Options.UseForeColor = True
        Me.gvCoupon.Appearance.Empty.BackColor = System.Drawing.Color.White
        Me.gvCoupon.Appearance.Empty.Options.UseBackColor = True
        Me.gvCoupon.Appearance.EvenRow.BackColor = System.Drawing.Color.White
        Me.gvCoupon.Appearance.EvenRow.ForeColor = System.Drawing.Color.Black
        Me.gvCoupon.Appearance.EvenRow.Options.UseBackColor = True
        Me.gvCoupon.Appearance.EvenRow.Options.UseForeColor = True
        Me.gvCoupon.Appearance.FilterCloseButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.gvCoupon.Appearance.FilterCloseButton.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(171, Byte), Integer), CType(CType(228, Byte), Integer))
        Me.gvCoupon.Appearance.FilterCloseButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.gvCoupon.Appearance.FilterCloseButton.ForeColor = System.Drawing.Color.Black
        Me.gvCoupon.Appearance.FilterCloseButton.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.gvCoupon.Appearance.FilterCloseButton.Options.UseBackColor = True
        Me.gvCoupon.Appearance.FilterCloseButton.Options.UseBorderColor = True
        Me.gvCoupon.Appearance.FilterCloseButton.Options.UseForeColor = True
        Me.gvCoupon.Appearance.FilterPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(62, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.gvCoupon.Appearance.FilterPanel.ForeColor = System.Drawing.Color.White
        Me.gvCoupon.Appearance.FilterPanel.Options.UseBackColor = True
        Me.gvCoupon.Appearance.FilterPanel.Options.UseForeColor = True
        Me.gvCoupon.Appearance.FixedLine.BackColor = System.Drawing.Color.Transparent
        Me.gvCoupon.Appearance.FixedLine.Options.UseBackColor = True
        Me.gvCoupon.Appearance.FocusedCell.BackColor = System.Drawing.Color.WhiteSmoke
        Me.gvCoupon.Appearance.FocusedCell.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gvCoupon.Appearance.FocusedCell.ForeColor = System.Drawing.Color.Black
        Me.gvCoupon.Appearance.FocusedCell.Options.UseBackColor = True
        Me.gvCoupon.Appearance.FocusedCell.Options.UseFont = True
        Me.gvCoupon.Appearance.FocusedCell.Options.UseForeColor = True
        Me.gvCoupon.Appearance.FocusedRow.BackColor = System.Drawing.Color.WhiteSmoke
        Me.gvCoupon.Appearance.FocusedRow.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gvCoupon.Appearance.FocusedRow.ForeColor = System.Drawing.Color.Black
        Me.gvCoupon.Appearance.FocusedRow.Options.UseBackColor = True
        Me.gvCoupon.Appearance.FocusedRow.Options.UseFont = True
        Me.gvCoupon.Appearance.FocusedRow.Options.UseForeColor = True
        Me.gvCoupon.Appearance.FooterPanel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.gvCoupon.Appearance.FooterPanel.BorderColor = System.Drawing.Color.WhiteSmoke
        Me.gvCoupon.Appearance.FooterPanel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gvCoupon.Appearance.FooterPanel.Options.UseBackColor = True
        Me.gvCoupon.Appearance.FooterPanel.Options.UseBorderColor = True
        Me.gvCoupon.Appearance.FooterPanel.Options.UseFont = True
        Me.gvCoupon.Appearance.GroupButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.gvCoupon.Appearance.GroupButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.gvCoupon.Appearance.GroupButton.ForeColor = System.Drawing.Color.Black
        Me.gvCoupon.Appearance.GroupButton.Options.UseBackColor = True
        Me.gvCoupon.Appearance.GroupButton.Options.UseBorderColor = True
        Me.gvCoupon.Appearance.GroupButton.Options.UseForeColor = True
        Me.gvCoupon.Appearance.GroupFooter.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.gvCoupon.Appearance.GroupFooter.BorderColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.gvCoupon.Appearance.GroupFooter.ForeColor = System.Drawing.Color.Black
        Me.gvCoupon.Appearance.GroupFooter.Options.UseBackColor = True
        Me.gvCoupon.Appearance.GroupFooter.Options.UseBorderColor = True
        Me.gvCoupon.Appearance.GroupFooter.Options.UseForeColor = True
        Me.gvCoupon.Appearance.GroupPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.gvCoupon.Appearance.GroupPanel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(143, Byte), Integer), CType(CType(148, Byte), Integer))
        Me.gvCoupon.Appearance.GroupPanel.Options.UseBackColor = True
        Me.gvCoupon.Appearance.GroupPanel.Options.UseForeColor = True
        Me.gvCoupon.Appearance.GroupRow.BackColor = System.Drawing.Color.White
        Me.gvCoupon.Appearance.GroupRow.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gvCoupon.Appearance.GroupRow.ForeColor = System.Drawing.Color.Black
        Me.gvCoupon.Appearance.GroupRow.Options.UseBackColor = True
        Me.gvCoupon.Appearance.GroupRow.Options.UseFont = True
        Me.gvCoupon.Appearance.GroupRow.Options.UseForeColor = True
        Me.gvCoupon.Appearance.HeaderPanel.BackColor = System.Drawing.Color.White
        Me.gvCoupon.Appearance.HeaderPanel.BorderColor = System.Drawing.Color.White
        Me.gvCoupon.Appearance.HeaderPanel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gvCoupon.Appearance.HeaderPanel.ForeColor = System.Drawing.Color.Black
        Me.gvCoupon.Appearance.HeaderPanel.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.gvCoupon.Appearance.HeaderPanel.Options.UseBackColor = True
        Me.gvCoupon.Appearance.HeaderPanel.Options.UseBorderColor = True
        Me.gvCoupon.Appearance.HeaderPanel.Options.UseFont = True
        Me.gvCoupon.Appearance.HeaderPanel.Options.UseForeColor = True
        Me.gvCoupon.Appearance.HideSelectionRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(232, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.gvCoupon.Appearance.HideSelectionRow.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gvCoupon.Appearance.HideSelectionRow.ForeColor = System.Drawing.Color.Black
        Me.gvCoupon.Appearance.HideSelectionRow.Options.UseBackColor = True
        Me.gvCoupon.Appearance.HideSelectionRow.Options.UseFont = True
        Me.gvCoupon.Appearance.HideSelectionRow.Options.UseForeColor = True
        Me.gvCoupon.Appearance.HorzLine.BackColor = System.Drawing.Color.Transparent
        Me.gvCoupon.Appearance.HorzLine.Options.UseBackColor = True
        Me.gvCoupon.Appearance.OddRow.BackColor = System.Drawing.Color.White
        Me.gvCoupon.Appearance.OddRow.ForeColor = System.Drawing.Color.Black
        Me.gvCoupon.Appearance.OddRow.Options.UseBackColor = True
        Me.gvCoupon.Appearance.OddRow.Options.UseForeColor = True
        Me.gvCoupon.Appearance.Preview.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.gvCoupon.Appearance.Preview.ForeColor = System.Drawing.Color.FromArgb(CType(CType(88, Byte), Integer), CType(CType(129, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.gvCoupon.Appearance.Preview.Options.UseBackColor = True
        Me.gvCoupon.Appearance.Preview.Options.UseForeColor = True
        Me.gvCoupon.Appearance.Row.BackColor = System.Drawing.Color.White
        Me.gvCoupon.Appearance.Row.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gvCoupon.Appearance.Row.ForeColor = System.Drawing.Color.Black
        Me.gvCoupon.Appearance.Row.Options.UseBackColor = True
        Me.gvCoupon.Appearance.Row.Options.UseFont = True
        Me.gvCoupon.Appearance.Row.Options.UseForeColor = True
        Me.gvCoupon.Appearance.RowSeparator.BackColor = System.Drawing.Color.White
        Me.gvCoupon.Appearance.RowSeparator.Options.UseBackColor = True
        Me.gvCoupon.Appearance.SelectedRow.BackColor = System.Drawing.Color.WhiteSmoke
        Me.gvCoupon.Appearance.SelectedRow.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gvCoupon.Appearance.SelectedRow.ForeColor = System.Drawing.Color.Black
        Me.gvCoupon.Appearance.SelectedRow.Options.UseBackColor = True
        Me.gvCoupon.Appearance.SelectedRow.Options.UseFont = True
        Me.gvCoupon.Appearance.SelectedRow.Options.UseForeColor = True
        Me.gvCoupon.Appearance.VertLine.BackColor = System.Drawing.Color.Transparent
        Me.gvCoupon.Appearance.VertLine.Options.UseBackColor = True
        Me.gvCoupon.ColumnPanelRowHeight = 30
        Me.gvCoupon.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn1, Me.GridColumn2, Me.GridColumn3, Me.colDel, Me.ColVoucherItemNo})
        Me.gvCoupon.GridControl = Me.grdCoupon
        Me.gvCoupon.GroupSummary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "Value", Me.GridColumn2, "(Value: SUM={0:0.##})"), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Count, "Decription", Me.GridColumn1, "")})
        Me.gvCoupon.Name = "gvCoupon"
        Me.gvCoupon.OptionsBehavior.AutoSelectAllInEditor = False
        Me.gvCoupon.OptionsCustomization.AllowColumnMoving = False
        Me.gvCoupon.OptionsCustomization.AllowColumnResizing = False
        Me.gvCoupon.OptionsCustomization.AllowFilter = False
        Me.gvCoupon.OptionsCustomization.AllowGroup = False
        Me.gvCoupon.OptionsCustomization.AllowQuickHideColumns = False
        Me.gvCoupon.OptionsCustomization.AllowSort = False
        Me.gvCoupon.OptionsMenu.EnableColumnMenu = False
        Me.gvCoupon.OptionsSelection.MultiSelect = True
        Me.gvCoupon.OptionsView.EnableAppearanceEvenRow = True
        Me.gvCoupon.OptionsView.EnableAppearanceOddRow = True
        Me.gvCoupon.OptionsView.ShowFooter = True
        Me.gvCoupon.OptionsView.ShowGroupPanel = False
        Me.gvCoupon.OptionsView.ShowIndicator = False
        Me.gvCoupon.RowHeight = 30
        '
        'GridColumn1
        '
        Me.GridColumn1.Caption = "Coupon Number"
        Me.GridColumn1.FieldName = "PromotionBatchID"
        Me.GridColumn1.MinWidth = 19
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.OptionsColumn.AllowEdit = False
        Me.GridColumn1.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Count, "PromotionBatchID", "{0}")})
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 1
        Me.GridColumn1.Width = 161
        '
        'GridColumn2
        '
        Me.GridColumn2.Caption = "Value"
        Me.GridColumn2.FieldName = "Value"
        Me.GridColumn2.MinWidth = 19
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.OptionsColumn.AllowEdit = False
        Me.GridColumn2.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "Value", "{0:0.##}")})
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 3
        Me.GridColumn2.Width = 77
        '
        'GridColumn3
        '
        Me.GridColumn3.Caption = "Description"
        Me.GridColumn3.FieldName = "Description"
        Me.GridColumn3.MinWidth = 19
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.OptionsColumn.AllowEdit = False
        Me.GridColumn3.Visible = True
        Me.GridColumn3.VisibleIndex = 2
        Me.GridColumn3.Width = 249
        '
        'colDel
        '
        Me.colDel.Caption = "Delete"
        Me.colDel.ColumnEdit = Me.btnDelCoupon
        Me.colDel.Fixed = DevExpress.XtraGrid.Columns.FixedStyle.Left
        Me.colDel.Name = "colDel"
        Me.colDel.OptionsColumn.FixedWidth = True
        Me.colDel.Visible = True
        Me.colDel.VisibleIndex = 0
        Me.colDel.Width = 40
        '
        'btnDelCoupon
        '
        Me.btnDelCoupon.AutoHeight = False
        EditorButtonImageOptions2.Image = CType(resources.GetObject("EditorButtonImageOptions2.Image"), System.Drawing.Image)
        Me.btnDelCoupon.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "", -1, True, True, False, EditorButtonImageOptions2, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject5, SerializableAppearanceObject6, SerializableAppearanceObject7, SerializableAppearanceObject8, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.[Default])})
        Me.btnDelCoupon.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnDelCoupon.Name = "btnDelCoupon"
        Me.btnDelCoupon.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        '
        'ColVoucherItemNo
        '
        Me.ColVoucherItemNo.Caption = "VoucherItemNo"
        Me.ColVoucherItemNo.FieldName = "VoucherItemNo"
        Me.ColVoucherItemNo.Name = "ColVoucherItemNo"
        '
        'RepositoryItemCheckEdit1
        '
        Me.RepositoryItemCheckEdit1.Name = "RepositoryItemCheckEdit1"
        '
        'pnlRemarkDeposit
        '
        Me.pnlRemarkDeposit.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pnlRemarkDeposit.Controls.Add(Me.PanelControl6)
        Me.pnlRemarkDeposit.Controls.Add(Me.PanelControl5)
        Me.pnlRemarkDeposit.Controls.Add(Me.btnCreditSales)
        Me.pnlRemarkDeposit.Controls.Add(Me.PanelControl2)
        Me.pnlRemarkDeposit.Controls.Add(Me.PanelControl9)
        Me.pnlRemarkDeposit.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnlRemarkDeposit.Location = New System.Drawing.Point(10, 253)
        Me.pnlRemarkDeposit.Name = "pnlRemarkDeposit"
        Me.pnlRemarkDeposit.Padding = New System.Windows.Forms.Padding(0, 10, 0, 0)
        Me.pnlRemarkDeposit.Size = New System.Drawing.Size(533, 70)
        Me.pnlRemarkDeposit.TabIndex = 131
        '
        'PanelControl6
        '
        Me.PanelControl6.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl6.Controls.Add(Me.txtRemark2)
        Me.PanelControl6.Controls.Add(Me.btnDepositRemark)
        Me.PanelControl6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl6.Location = New System.Drawing.Point(128, 10)
        Me.PanelControl6.Name = "PanelControl6"
        Me.PanelControl6.Size = New System.Drawing.Size(227, 60)
        Me.PanelControl6.TabIndex = 115
        '
        'txtRemark2
        '
        Me.txtRemark2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtRemark2.Location = New System.Drawing.Point(0, 0)
        Me.txtRemark2.Name = "txtRemark2"
        Me.txtRemark2.Properties.AdvancedModeOptions.Label = "Remark (100 characters only)"
        Me.txtRemark2.Properties.AutoHeight = False
        Me.txtRemark2.Properties.MaxLength = 100
        Me.txtRemark2.Properties.UseAdvancedMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.txtRemark2.Size = New System.Drawing.Size(141, 60)
        Me.txtRemark2.TabIndex = 135
        '
        'btnDepositRemark
        '
        Me.btnDepositRemark.AutoSize = True
        Me.btnDepositRemark.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.btnDepositRemark.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnDepositRemark.FlatAppearance.BorderSize = 0
        Me.btnDepositRemark.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnDepositRemark.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDepositRemark.ForeColor = System.Drawing.Color.Black
        Me.btnDepositRemark.Location = New System.Drawing.Point(141, 0)
        Me.btnDepositRemark.Name = "btnDepositRemark"
        Me.btnDepositRemark.Size = New System.Drawing.Size(86, 60)
        Me.btnDepositRemark.TabIndex = 111
        Me.btnDepositRemark.TabStop = False
        Me.btnDepositRemark.Text = "Deposit " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Remark"
        Me.btnDepositRemark.UseVisualStyleBackColor = False
        Me.btnDepositRemark.Visible = False
        '
        'PanelControl5
        '
        Me.PanelControl5.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl5.Dock = System.Windows.Forms.DockStyle.Left
        Me.PanelControl5.Location = New System.Drawing.Point(118, 10)
        Me.PanelControl5.Name = "PanelControl5"
        Me.PanelControl5.Size = New System.Drawing.Size(10, 60)
        Me.PanelControl5.TabIndex = 114
        '
        'btnCreditSales
        '
        Me.btnCreditSales.AutoSize = True
        Me.btnCreditSales.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.btnCreditSales.Dock = System.Windows.Forms.DockStyle.Left
        Me.btnCreditSales.FlatAppearance.BorderSize = 0
        Me.btnCreditSales.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCreditSales.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCreditSales.ForeColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(91, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnCreditSales.Location = New System.Drawing.Point(0, 10)
        Me.btnCreditSales.Name = "btnCreditSales"
        Me.btnCreditSales.Size = New System.Drawing.Size(118, 60)
        Me.btnCreditSales.TabIndex = 112
        Me.btnCreditSales.TabStop = False
        Me.btnCreditSales.Text = "Credit Sales"
        Me.btnCreditSales.UseVisualStyleBackColor = False
        Me.btnCreditSales.Visible = False
        '
        'PanelControl2
        '
        Me.PanelControl2.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Right
        Me.PanelControl2.Location = New System.Drawing.Point(355, 10)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(10, 60)
        Me.PanelControl2.TabIndex = 113
        '
        'PanelControl9
        '
        Me.PanelControl9.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl9.Controls.Add(Me.chkNoAwardCoupon)
        Me.PanelControl9.Dock = System.Windows.Forms.DockStyle.Right
        Me.PanelControl9.Location = New System.Drawing.Point(365, 10)
        Me.PanelControl9.Name = "PanelControl9"
        Me.PanelControl9.Size = New System.Drawing.Size(168, 60)
        Me.PanelControl9.TabIndex = 116
        '
        'chkNoAwardCoupon
        '
        Me.chkNoAwardCoupon.Dock = System.Windows.Forms.DockStyle.Fill
        Me.chkNoAwardCoupon.Location = New System.Drawing.Point(0, 0)
        Me.chkNoAwardCoupon.Name = "chkNoAwardCoupon"
        Me.chkNoAwardCoupon.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkNoAwardCoupon.Properties.Appearance.Options.UseFont = True
        Me.chkNoAwardCoupon.Properties.Appearance.Options.UseTextOptions = True
        Me.chkNoAwardCoupon.Properties.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.chkNoAwardCoupon.Properties.Caption = "Do Not Award Coupon"
        Me.chkNoAwardCoupon.Properties.ContentAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.chkNoAwardCoupon.Size = New System.Drawing.Size(168, 60)
        Me.chkNoAwardCoupon.TabIndex = 0
        '
        'PanelControl3
        '
        Me.PanelControl3.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(232, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.PanelControl3.Appearance.Options.UseBackColor = True
        Me.PanelControl3.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl3.Controls.Add(Me.lblChange)
        Me.PanelControl3.Controls.Add(Me.lblPaymentBalance)
        Me.PanelControl3.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl3.Location = New System.Drawing.Point(0, 489)
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(553, 60)
        Me.PanelControl3.TabIndex = 105
        '
        'lblChange
        '
        Me.lblChange.AutoSize = True
        Me.lblChange.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblChange.Dock = System.Windows.Forms.DockStyle.Right
        Me.lblChange.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblChange.ForeColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(93, Byte), Integer), CType(CType(96, Byte), Integer))
        Me.lblChange.Location = New System.Drawing.Point(474, 0)
        Me.lblChange.Name = "lblChange"
        Me.lblChange.Padding = New System.Windows.Forms.Padding(0, 15, 20, 0)
        Me.lblChange.Size = New System.Drawing.Size(79, 44)
        Me.lblChange.TabIndex = 99
        Me.lblChange.Text = "0.00"
        Me.lblChange.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPaymentBalance
        '
        Me.lblPaymentBalance.AutoSize = True
        Me.lblPaymentBalance.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblPaymentBalance.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPaymentBalance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(93, Byte), Integer), CType(CType(96, Byte), Integer))
        Me.lblPaymentBalance.Location = New System.Drawing.Point(11, 18)
        Me.lblPaymentBalance.Name = "lblPaymentBalance"
        Me.lblPaymentBalance.Size = New System.Drawing.Size(101, 29)
        Me.lblPaymentBalance.TabIndex = 98
        Me.lblPaymentBalance.Text = "Change"
        '
        'pnlRightBotButtons
        '
        Me.pnlRightBotButtons.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.pnlRightBotButtons.Appearance.Options.UseBackColor = True
        Me.pnlRightBotButtons.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pnlRightBotButtons.Controls.Add(Me.btnCancel2)
        Me.pnlRightBotButtons.Controls.Add(Me.btnPayDeposit)
        Me.pnlRightBotButtons.Controls.Add(Me.btnPaymentOK2)
        Me.pnlRightBotButtons.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnlRightBotButtons.Location = New System.Drawing.Point(0, 549)
        Me.pnlRightBotButtons.Name = "pnlRightBotButtons"
        Me.pnlRightBotButtons.Size = New System.Drawing.Size(553, 97)
        Me.pnlRightBotButtons.TabIndex = 133
        '
        'btnCancel2
        '
        Me.btnCancel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(66, Byte), Integer), CType(CType(78, Byte), Integer))
        Me.btnCancel2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCancel2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCancel2.ForeColor = System.Drawing.Color.White
        Me.btnCancel2.Location = New System.Drawing.Point(11, 11)
        Me.btnCancel2.Name = "btnCancel2"
        Me.btnCancel2.Size = New System.Drawing.Size(135, 77)
        Me.btnCancel2.TabIndex = 105
        Me.btnCancel2.TabStop = False
        Me.btnCancel2.Text = "Cancel"
        Me.ToolTip1.SetToolTip(Me.btnCancel2, "Esc")
        Me.btnCancel2.UseVisualStyleBackColor = False
        '
        'btnPayDeposit
        '
        Me.btnPayDeposit.AutoSize = True
        Me.btnPayDeposit.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.btnPayDeposit.FlatAppearance.BorderSize = 0
        Me.btnPayDeposit.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnPayDeposit.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.btnPayDeposit.ForeColor = System.Drawing.Color.White
        Me.btnPayDeposit.Location = New System.Drawing.Point(-1000, 11)
        Me.btnPayDeposit.Name = "btnPayDeposit"
        Me.btnPayDeposit.Size = New System.Drawing.Size(132, 84)
        Me.btnPayDeposit.TabIndex = 110
        Me.btnPayDeposit.TabStop = False
        Me.btnPayDeposit.Text = "Deposit"
        Me.ToolTip1.SetToolTip(Me.btnPayDeposit, "Ctrl + 8")
        Me.btnPayDeposit.UseVisualStyleBackColor = False
        '
        'btnPaymentOK2
        '
        Me.btnPaymentOK2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPaymentOK2.AutoSize = True
        Me.btnPaymentOK2.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(91, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnPaymentOK2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnPaymentOK2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPaymentOK2.ForeColor = System.Drawing.Color.White
        Me.btnPaymentOK2.Location = New System.Drawing.Point(333, 11)
        Me.btnPaymentOK2.Name = "btnPaymentOK2"
        Me.btnPaymentOK2.Size = New System.Drawing.Size(209, 77)
        Me.btnPaymentOK2.TabIndex = 107
        Me.btnPaymentOK2.TabStop = False
        Me.btnPaymentOK2.Text = "OK [F9]"
        Me.ToolTip1.SetToolTip(Me.btnPaymentOK2, "F9")
        Me.btnPaymentOK2.UseVisualStyleBackColor = False
        '
        'gbCreditCard
        '
        Me.gbCreditCard.BackColor = System.Drawing.Color.FromArgb(CType(CType(175, Byte), Integer), CType(CType(187, Byte), Integer), CType(CType(213, Byte), Integer))
        Me.gbCreditCard.Controls.Add(Me.btnBankCharges2)
        Me.gbCreditCard.Controls.Add(Me.txtBankCharges2)
        Me.gbCreditCard.Controls.Add(Me.txtApprovalCode2)
        Me.gbCreditCard.Controls.Add(Me.txtCardNo2)
        Me.gbCreditCard.Controls.Add(Me.txtBankName)
        Me.gbCreditCard.Controls.Add(Me.btnSwipe2)
        Me.gbCreditCard.Dock = System.Windows.Forms.DockStyle.Top
        Me.gbCreditCard.Location = New System.Drawing.Point(0, 80)
        Me.gbCreditCard.Name = "gbCreditCard"
        Me.gbCreditCard.Size = New System.Drawing.Size(553, 76)
        Me.gbCreditCard.TabIndex = 131
        Me.gbCreditCard.Visible = False
        '
        'btnBankCharges2
        '
        Me.btnBankCharges2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnBankCharges2.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBankCharges2.ForeColor = System.Drawing.Color.Black
        Me.btnBankCharges2.Location = New System.Drawing.Point(144, 67)
        Me.btnBankCharges2.Name = "btnBankCharges2"
        Me.btnBankCharges2.Size = New System.Drawing.Size(163, 38)
        Me.btnBankCharges2.TabIndex = 115
        Me.btnBankCharges2.TabStop = False
        Me.btnBankCharges2.Text = "Bank Charges"
        Me.ToolTip1.SetToolTip(Me.btnBankCharges2, "F8")
        Me.btnBankCharges2.UseVisualStyleBackColor = False
        Me.btnBankCharges2.Visible = False
        '
        'txtBankCharges2
        '
        Me.txtBankCharges2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtBankCharges2.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.txtBankCharges2.Location = New System.Drawing.Point(313, 67)
        Me.txtBankCharges2.Name = "txtBankCharges2"
        Me.txtBankCharges2.ReadOnly = True
        Me.txtBankCharges2.Size = New System.Drawing.Size(104, 39)
        Me.txtBankCharges2.TabIndex = 114
        Me.txtBankCharges2.TabStop = False
        Me.txtBankCharges2.Visible = False
        '
        'txtApprovalCode2
        '
        Me.txtApprovalCode2.Location = New System.Drawing.Point(270, 6)
        Me.txtApprovalCode2.Name = "txtApprovalCode2"
        Me.txtApprovalCode2.Properties.AdvancedModeOptions.Label = "Approval Code"
        Me.txtApprovalCode2.Properties.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtApprovalCode2.Properties.Appearance.Options.UseFont = True
        Me.txtApprovalCode2.Properties.AutoHeight = False
        Me.txtApprovalCode2.Properties.MaxLength = 50
        Me.txtApprovalCode2.Properties.UseAdvancedMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.txtApprovalCode2.Size = New System.Drawing.Size(272, 60)
        Me.txtApprovalCode2.TabIndex = 2
        '
        'txtCardNo2
        '
        Me.txtCardNo2.Location = New System.Drawing.Point(10, 6)
        Me.txtCardNo2.Name = "txtCardNo2"
        Me.txtCardNo2.Properties.AdvancedModeOptions.Label = "Number"
        Me.txtCardNo2.Properties.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCardNo2.Properties.Appearance.Options.UseFont = True
        Me.txtCardNo2.Properties.AutoHeight = False
        Me.txtCardNo2.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.txtCardNo2.Properties.MaxLength = 20
        Me.txtCardNo2.Properties.UseAdvancedMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.txtCardNo2.Properties.UseMaskAsDisplayFormat = True
        Me.txtCardNo2.Size = New System.Drawing.Size(254, 60)
        Me.txtCardNo2.TabIndex = 1
        '
        'txtBankName
        '
        Me.txtBankName.Location = New System.Drawing.Point(14, 68)
        Me.txtBankName.Name = "txtBankName"
        Me.txtBankName.Properties.AdvancedModeOptions.Label = "Bank Name"
        Me.txtBankName.Properties.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBankName.Properties.Appearance.Options.UseFont = True
        Me.txtBankName.Properties.AutoHeight = False
        Me.txtBankName.Properties.UseAdvancedMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.txtBankName.Size = New System.Drawing.Size(127, 60)
        Me.txtBankName.TabIndex = 0
        Me.txtBankName.Visible = False
        '
        'btnSwipe2
        '
        Me.btnSwipe2.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(91, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnSwipe2.FlatAppearance.BorderSize = 0
        Me.btnSwipe2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSwipe2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSwipe2.ForeColor = System.Drawing.Color.White
        Me.btnSwipe2.Location = New System.Drawing.Point(473, 66)
        Me.btnSwipe2.Name = "btnSwipe2"
        Me.btnSwipe2.Size = New System.Drawing.Size(75, 60)
        Me.btnSwipe2.TabIndex = 117
        Me.btnSwipe2.TabStop = False
        Me.btnSwipe2.Text = "Swipe Card"
        Me.ToolTip1.SetToolTip(Me.btnSwipe2, "F6")
        Me.btnSwipe2.UseVisualStyleBackColor = False
        Me.btnSwipe2.Visible = False
        '
        'Panel10
        '
        Me.Panel10.BackColor = System.Drawing.Color.FromArgb(CType(CType(175, Byte), Integer), CType(CType(187, Byte), Integer), CType(CType(213, Byte), Integer))
        Me.Panel10.Controls.Add(Me.PanelControl1)
        Me.Panel10.Controls.Add(Me.txtPaymentAmount)
        Me.Panel10.Controls.Add(Me.btnAdd)
        Me.Panel10.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel10.Location = New System.Drawing.Point(0, 0)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(553, 80)
        Me.Panel10.TabIndex = 127
        '
        'PanelControl1
        '
        Me.PanelControl1.Appearance.BackColor = System.Drawing.Color.White
        Me.PanelControl1.Appearance.Options.UseBackColor = True
        Me.PanelControl1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl1.Controls.Add(Me.lblPaymentType)
        Me.PanelControl1.Controls.Add(Me.LabelControl2)
        Me.PanelControl1.Controls.Add(Me.cboPaymentType)
        Me.PanelControl1.Location = New System.Drawing.Point(11, 10)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(145, 60)
        Me.PanelControl1.TabIndex = 136
        '
        'lblPaymentType
        '
        Me.lblPaymentType.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.lblPaymentType.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPaymentType.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.lblPaymentType.Appearance.Options.UseBackColor = True
        Me.lblPaymentType.Appearance.Options.UseFont = True
        Me.lblPaymentType.Appearance.Options.UseForeColor = True
        Me.lblPaymentType.Location = New System.Drawing.Point(6, 34)
        Me.lblPaymentType.MaximumSize = New System.Drawing.Size(145, 0)
        Me.lblPaymentType.Name = "lblPaymentType"
        Me.lblPaymentType.Size = New System.Drawing.Size(45, 18)
        Me.lblPaymentType.TabIndex = 137
        Me.lblPaymentType.Text = "CASH"
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(120, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(120, Byte), Integer))
        Me.LabelControl2.Appearance.Options.UseBackColor = True
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Appearance.Options.UseForeColor = True
        Me.LabelControl2.Location = New System.Drawing.Point(4, 4)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(34, 18)
        Me.LabelControl2.TabIndex = 136
        Me.LabelControl2.Text = "Type"
        '
        'cboPaymentType
        '
        Me.cboPaymentType.DataSource = Me.BsAcPayment
        Me.cboPaymentType.DisplayMember = "DisplayButtonText"
        Me.cboPaymentType.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.cboPaymentType.Enabled = False
        Me.cboPaymentType.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cboPaymentType.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboPaymentType.FormattingEnabled = True
        Me.cboPaymentType.IntegralHeight = False
        Me.cboPaymentType.ItemHeight = 18
        Me.cboPaymentType.Location = New System.Drawing.Point(0, 34)
        Me.cboPaymentType.Name = "cboPaymentType"
        Me.cboPaymentType.Size = New System.Drawing.Size(145, 26)
        Me.cboPaymentType.TabIndex = 135
        Me.cboPaymentType.ValueMember = "AcPaymentCode"
        Me.cboPaymentType.Visible = False
        '
        'BsAcPayment
        '
        Me.BsAcPayment.DataMember = "AcPayment"
        Me.BsAcPayment.DataSource = Me.LookUpDataSet
        '
        'LookUpDataSet
        '
        Me.LookUpDataSet.DataSetName = "LookUpDataSet"
        Me.LookUpDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'txtPaymentAmount
        '
        Me.txtPaymentAmount.Location = New System.Drawing.Point(165, 10)
        Me.txtPaymentAmount.Name = "txtPaymentAmount"
        Me.txtPaymentAmount.Properties.AdvancedModeOptions.Label = "Amount"
        Me.txtPaymentAmount.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.txtPaymentAmount.Properties.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPaymentAmount.Properties.Appearance.Options.UseBackColor = True
        Me.txtPaymentAmount.Properties.Appearance.Options.UseFont = True
        Me.txtPaymentAmount.Properties.AutoHeight = False
        Me.txtPaymentAmount.Properties.UseAdvancedMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.txtPaymentAmount.Size = New System.Drawing.Size(302, 60)
        Me.txtPaymentAmount.TabIndex = 0
        '
        'btnAdd
        '
        Me.btnAdd.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(91, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnAdd.FlatAppearance.BorderSize = 0
        Me.btnAdd.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAdd.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAdd.ForeColor = System.Drawing.Color.White
        Me.btnAdd.Location = New System.Drawing.Point(465, 10)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(78, 60)
        Me.btnAdd.TabIndex = 127
        Me.btnAdd.TabStop = False
        Me.btnAdd.Text = "Add"
        Me.ToolTip1.SetToolTip(Me.btnAdd, "F5")
        Me.btnAdd.UseVisualStyleBackColor = False
        '
        'pnlLeftTop
        '
        Me.pnlLeftTop.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(11, Byte), Integer), CType(CType(41, Byte), Integer), CType(CType(101, Byte), Integer))
        Me.pnlLeftTop.Appearance.Options.UseBackColor = True
        Me.pnlLeftTop.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pnlLeftTop.Controls.Add(Me.txtBalance)
        Me.pnlLeftTop.Controls.Add(Me.txtDeposit)
        Me.pnlLeftTop.Controls.Add(Me.txtDiscount)
        Me.pnlLeftTop.Controls.Add(Me.txtTax1Amt)
        Me.pnlLeftTop.Controls.Add(Me.txtTax1Perc)
        Me.pnlLeftTop.Controls.Add(Me.txtTaxAmt)
        Me.pnlLeftTop.Controls.Add(Me.SeparatorControl1)
        Me.pnlLeftTop.Controls.Add(Me.Label1)
        Me.pnlLeftTop.Controls.Add(Me.lblBalance)
        Me.pnlLeftTop.Controls.Add(Me.lblTotal)
        Me.pnlLeftTop.Controls.Add(Me.lblGovernmentTax)
        Me.pnlLeftTop.Controls.Add(Me.btnServiceTax)
        Me.pnlLeftTop.Controls.Add(Me.Label12)
        Me.pnlLeftTop.Controls.Add(Me.Label14)
        Me.pnlLeftTop.Controls.Add(Me.btnDiscount)
        Me.pnlLeftTop.Controls.Add(Me.lblDeposit)
        Me.pnlLeftTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlLeftTop.Location = New System.Drawing.Point(0, 0)
        Me.pnlLeftTop.Name = "pnlLeftTop"
        Me.pnlLeftTop.Size = New System.Drawing.Size(553, 120)
        Me.pnlLeftTop.TabIndex = 104
        '
        'txtBalance
        '
        Me.txtBalance.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBalance.Appearance.ForeColor = System.Drawing.Color.White
        Me.txtBalance.Appearance.Options.UseFont = True
        Me.txtBalance.Appearance.Options.UseForeColor = True
        Me.txtBalance.Location = New System.Drawing.Point(461, 88)
        Me.txtBalance.Name = "txtBalance"
        Me.txtBalance.Size = New System.Drawing.Size(24, 15)
        Me.txtBalance.TabIndex = 134
        Me.txtBalance.Text = "0.00"
        Me.txtBalance.Visible = False
        '
        'txtDeposit
        '
        Me.txtDeposit.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDeposit.Appearance.ForeColor = System.Drawing.Color.White
        Me.txtDeposit.Appearance.Options.UseFont = True
        Me.txtDeposit.Appearance.Options.UseForeColor = True
        Me.txtDeposit.Location = New System.Drawing.Point(259, 88)
        Me.txtDeposit.Name = "txtDeposit"
        Me.txtDeposit.Size = New System.Drawing.Size(24, 15)
        Me.txtDeposit.TabIndex = 133
        Me.txtDeposit.Text = "0.00"
        Me.txtDeposit.Visible = False
        '
        'txtDiscount
        '
        Me.txtDiscount.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDiscount.Appearance.ForeColor = System.Drawing.Color.White
        Me.txtDiscount.Appearance.Options.UseFont = True
        Me.txtDiscount.Appearance.Options.UseForeColor = True
        Me.txtDiscount.Location = New System.Drawing.Point(93, 64)
        Me.txtDiscount.Name = "txtDiscount"
        Me.txtDiscount.Size = New System.Drawing.Size(24, 15)
        Me.txtDiscount.TabIndex = 132
        Me.txtDiscount.Text = "0.00"
        Me.txtDiscount.Visible = False
        '
        'txtTax1Amt
        '
        Me.txtTax1Amt.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTax1Amt.Appearance.ForeColor = System.Drawing.Color.White
        Me.txtTax1Amt.Appearance.Options.UseFont = True
        Me.txtTax1Amt.Appearance.Options.UseForeColor = True
        Me.txtTax1Amt.Location = New System.Drawing.Point(461, 64)
        Me.txtTax1Amt.Name = "txtTax1Amt"
        Me.txtTax1Amt.Size = New System.Drawing.Size(24, 15)
        Me.txtTax1Amt.TabIndex = 131
        Me.txtTax1Amt.Text = "0.00"
        Me.txtTax1Amt.Visible = False
        '
        'txtTax1Perc
        '
        Me.txtTax1Perc.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTax1Perc.Appearance.ForeColor = System.Drawing.Color.White
        Me.txtTax1Perc.Appearance.Options.UseFont = True
        Me.txtTax1Perc.Appearance.Options.UseForeColor = True
        Me.txtTax1Perc.Location = New System.Drawing.Point(259, 61)
        Me.txtTax1Perc.Name = "txtTax1Perc"
        Me.txtTax1Perc.Size = New System.Drawing.Size(24, 15)
        Me.txtTax1Perc.TabIndex = 130
        Me.txtTax1Perc.Text = "0.00"
        Me.txtTax1Perc.Visible = False
        '
        'txtTaxAmt
        '
        Me.txtTaxAmt.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTaxAmt.Appearance.ForeColor = System.Drawing.Color.White
        Me.txtTaxAmt.Appearance.Options.UseFont = True
        Me.txtTaxAmt.Appearance.Options.UseForeColor = True
        Me.txtTaxAmt.Location = New System.Drawing.Point(87, 88)
        Me.txtTaxAmt.Name = "txtTaxAmt"
        Me.txtTaxAmt.Size = New System.Drawing.Size(24, 15)
        Me.txtTaxAmt.TabIndex = 129
        Me.txtTaxAmt.Text = "0.00"
        '
        'SeparatorControl1
        '
        Me.SeparatorControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SeparatorControl1.LineColor = System.Drawing.Color.FromArgb(CType(CType(129, Byte), Integer), CType(CType(151, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SeparatorControl1.LineThickness = 2
        Me.SeparatorControl1.Location = New System.Drawing.Point(0, 65)
        Me.SeparatorControl1.Name = "SeparatorControl1"
        Me.SeparatorControl1.Padding = New System.Windows.Forms.Padding(3, 0, 3, 0)
        Me.SeparatorControl1.Size = New System.Drawing.Size(554, 15)
        Me.SeparatorControl1.TabIndex = 128
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label1.Font = New System.Drawing.Font("Arial", 28.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(7, 20)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(121, 47)
        Me.Label1.TabIndex = 98
        Me.Label1.Text = "Total "
        '
        'lblBalance
        '
        Me.lblBalance.AutoSize = True
        Me.lblBalance.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblBalance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.lblBalance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(166, Byte), Integer), CType(CType(187, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.lblBalance.Location = New System.Drawing.Point(393, 87)
        Me.lblBalance.Name = "lblBalance"
        Me.lblBalance.Size = New System.Drawing.Size(48, 15)
        Me.lblBalance.TabIndex = 126
        Me.lblBalance.Text = "Balance"
        Me.lblBalance.Visible = False
        '
        'lblTotal
        '
        Me.lblTotal.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblTotal.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblTotal.Font = New System.Drawing.Font("Arial", 28.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotal.ForeColor = System.Drawing.Color.White
        Me.lblTotal.Location = New System.Drawing.Point(295, 20)
        Me.lblTotal.Name = "lblTotal"
        Me.lblTotal.Size = New System.Drawing.Size(241, 46)
        Me.lblTotal.TabIndex = 97
        Me.lblTotal.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tpHiddenInfo
        '
        Me.tpHiddenInfo.Controls.Add(Me.Panel11)
        Me.tpHiddenInfo.Name = "tpHiddenInfo"
        Me.tpHiddenInfo.Size = New System.Drawing.Size(553, 766)
        Me.tpHiddenInfo.Text = "XtraTabPage3"
        '
        'Panel11
        '
        Me.Panel11.Controls.Add(Me.Panel2)
        Me.Panel11.Controls.Add(Me.plcard)
        Me.Panel11.Controls.Add(Me.plCash)
        Me.Panel11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel11.Location = New System.Drawing.Point(0, 0)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(553, 766)
        Me.Panel11.TabIndex = 125
        '
        'Panel2
        '
        Me.Panel2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel2.AutoSize = True
        Me.Panel2.Controls.Add(Me.plTop)
        Me.Panel2.Controls.Add(Me.btncard1)
        Me.Panel2.Controls.Add(Me.btnPaymentOK)
        Me.Panel2.Controls.Add(Me.btnCancel)
        Me.Panel2.Controls.Add(Me.txtRemark)
        Me.Panel2.Controls.Add(Me.Label9)
        Me.Panel2.Location = New System.Drawing.Point(-34, 460)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(621, 218)
        Me.Panel2.TabIndex = 129
        '
        'plTop
        '
        Me.plTop.BackColor = System.Drawing.Color.Blue
        Me.plTop.BackgroundImage = CType(resources.GetObject("plTop.BackgroundImage"), System.Drawing.Image)
        Me.plTop.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.plTop.Controls.Add(Me.lblAmount)
        Me.plTop.Controls.Add(Me.lbltxt)
        Me.plTop.Controls.Add(Me.PnlCreditControl)
        Me.plTop.Location = New System.Drawing.Point(148, 138)
        Me.plTop.Name = "plTop"
        Me.plTop.Size = New System.Drawing.Size(448, 74)
        Me.plTop.TabIndex = 103
        Me.plTop.Visible = False
        '
        'lblAmount
        '
        Me.lblAmount.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblAmount.Font = New System.Drawing.Font("Verdana", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAmount.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblAmount.Location = New System.Drawing.Point(246, 9)
        Me.lblAmount.Name = "lblAmount"
        Me.lblAmount.Size = New System.Drawing.Size(126, 25)
        Me.lblAmount.TabIndex = 102
        Me.lblAmount.Text = "txt"
        Me.lblAmount.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblAmount.Visible = False
        '
        'lbltxt
        '
        Me.lbltxt.AutoSize = True
        Me.lbltxt.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lbltxt.Font = New System.Drawing.Font("Verdana", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbltxt.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lbltxt.Location = New System.Drawing.Point(129, 9)
        Me.lbltxt.Name = "lbltxt"
        Me.lbltxt.Size = New System.Drawing.Size(138, 25)
        Me.lbltxt.TabIndex = 101
        Me.lbltxt.Text = "Sub Total :" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.lbltxt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbltxt.Visible = False
        '
        'PnlCreditControl
        '
        Me.PnlCreditControl.BackColor = System.Drawing.Color.Transparent
        Me.PnlCreditControl.Controls.Add(Me.Label19)
        Me.PnlCreditControl.Controls.Add(Me.Label18)
        Me.PnlCreditControl.Controls.Add(Me.Label17)
        Me.PnlCreditControl.Controls.Add(Me.txtCreditUsage)
        Me.PnlCreditControl.Controls.Add(Me.txtCreditLimit)
        Me.PnlCreditControl.Controls.Add(Me.txtUser)
        Me.PnlCreditControl.Controls.Add(Me.Label16)
        Me.PnlCreditControl.Controls.Add(Me.Label15)
        Me.PnlCreditControl.Controls.Add(Me.Label13)
        Me.PnlCreditControl.Dock = System.Windows.Forms.DockStyle.Left
        Me.PnlCreditControl.Location = New System.Drawing.Point(0, 0)
        Me.PnlCreditControl.Name = "PnlCreditControl"
        Me.PnlCreditControl.Size = New System.Drawing.Size(179, 74)
        Me.PnlCreditControl.TabIndex = 100
        Me.PnlCreditControl.Visible = False
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.Orange
        Me.Label19.Location = New System.Drawing.Point(87, 9)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(10, 14)
        Me.Label19.TabIndex = 8
        Me.Label19.Text = ":"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.Orange
        Me.Label18.Location = New System.Drawing.Point(87, 31)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(10, 14)
        Me.Label18.TabIndex = 7
        Me.Label18.Text = ":"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.Orange
        Me.Label17.Location = New System.Drawing.Point(87, 55)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(10, 14)
        Me.Label17.TabIndex = 6
        Me.Label17.Text = ":"
        '
        'txtCreditUsage
        '
        Me.txtCreditUsage.AutoSize = True
        Me.txtCreditUsage.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCreditUsage.ForeColor = System.Drawing.Color.Orange
        Me.txtCreditUsage.Location = New System.Drawing.Point(100, 55)
        Me.txtCreditUsage.Name = "txtCreditUsage"
        Me.txtCreditUsage.Size = New System.Drawing.Size(0, 14)
        Me.txtCreditUsage.TabIndex = 5
        '
        'txtCreditLimit
        '
        Me.txtCreditLimit.AutoSize = True
        Me.txtCreditLimit.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCreditLimit.ForeColor = System.Drawing.Color.Orange
        Me.txtCreditLimit.Location = New System.Drawing.Point(100, 31)
        Me.txtCreditLimit.Name = "txtCreditLimit"
        Me.txtCreditLimit.Size = New System.Drawing.Size(0, 14)
        Me.txtCreditLimit.TabIndex = 4
        '
        'txtUser
        '
        Me.txtUser.AutoSize = True
        Me.txtUser.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtUser.ForeColor = System.Drawing.Color.Orange
        Me.txtUser.Location = New System.Drawing.Point(100, 9)
        Me.txtUser.Name = "txtUser"
        Me.txtUser.Size = New System.Drawing.Size(0, 14)
        Me.txtUser.TabIndex = 3
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.Orange
        Me.Label16.Location = New System.Drawing.Point(12, 55)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(78, 14)
        Me.Label16.TabIndex = 2
        Me.Label16.Text = "Credit Usage"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.Orange
        Me.Label15.Location = New System.Drawing.Point(12, 31)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(72, 14)
        Me.Label15.TabIndex = 1
        Me.Label15.Text = "Credit Limit"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Orange
        Me.Label13.Location = New System.Drawing.Point(12, 9)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(33, 14)
        Me.Label13.TabIndex = 0
        Me.Label13.Text = "User"
        '
        'btncard1
        '
        Me.btncard1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btncard1.Location = New System.Drawing.Point(45, 83)
        Me.btncard1.Name = "btncard1"
        Me.btncard1.Size = New System.Drawing.Size(87, 50)
        Me.btncard1.TabIndex = 110
        Me.btncard1.TabStop = False
        Me.btncard1.UseVisualStyleBackColor = True
        Me.btncard1.Visible = False
        '
        'btnPaymentOK
        '
        Me.btnPaymentOK.AutoSize = True
        Me.btnPaymentOK.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnPaymentOK.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPaymentOK.ForeColor = System.Drawing.Color.Black
        Me.btnPaymentOK.Location = New System.Drawing.Point(238, 44)
        Me.btnPaymentOK.Name = "btnPaymentOK"
        Me.btnPaymentOK.Size = New System.Drawing.Size(145, 65)
        Me.btnPaymentOK.TabIndex = 107
        Me.btnPaymentOK.TabStop = False
        Me.btnPaymentOK.Text = "OK [F9]"
        Me.ToolTip1.SetToolTip(Me.btnPaymentOK, "F9")
        Me.btnPaymentOK.UseVisualStyleBackColor = True
        '
        'btnCancel
        '
        Me.btnCancel.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnCancel.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCancel.ForeColor = System.Drawing.Color.Black
        Me.btnCancel.Location = New System.Drawing.Point(106, 44)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(120, 65)
        Me.btnCancel.TabIndex = 105
        Me.btnCancel.TabStop = False
        Me.btnCancel.Text = "Cancel"
        Me.ToolTip1.SetToolTip(Me.btnCancel, "Esc")
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'txtRemark
        '
        Me.txtRemark.BackColor = System.Drawing.Color.White
        Me.txtRemark.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.txtRemark.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.txtRemark.Location = New System.Drawing.Point(200, 3)
        Me.txtRemark.Name = "txtRemark"
        Me.txtRemark.Size = New System.Drawing.Size(309, 35)
        Me.txtRemark.TabIndex = 4
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label9.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Black
        Me.Label9.Location = New System.Drawing.Point(56, 9)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(88, 30)
        Me.Label9.TabIndex = 109
        Me.Label9.Text = "Remark"
        '
        'plcard
        '
        Me.plcard.AutoSize = True
        Me.plcard.Controls.Add(Me.gbCard)
        Me.plcard.Controls.Add(Me.plEntertainment)
        Me.plcard.Dock = System.Windows.Forms.DockStyle.Top
        Me.plcard.Location = New System.Drawing.Point(0, 106)
        Me.plcard.Name = "plcard"
        Me.plcard.Size = New System.Drawing.Size(553, 337)
        Me.plcard.TabIndex = 128
        '
        'gbCard
        '
        Me.gbCard.Controls.Add(Me.txtCardAccount)
        Me.gbCard.Controls.Add(Me.txtChargeType)
        Me.gbCard.Controls.Add(Me.Label5)
        Me.gbCard.Controls.Add(Me.txtApprovalCode)
        Me.gbCard.Controls.Add(Me.cboCardType)
        Me.gbCard.Controls.Add(Me.Label2)
        Me.gbCard.Controls.Add(Me.txtBankCharges)
        Me.gbCard.Controls.Add(Me.Label4)
        Me.gbCard.Controls.Add(Me.txtCardNo)
        Me.gbCard.Controls.Add(Me.Label3)
        Me.gbCard.Controls.Add(Me.txtCard)
        Me.gbCard.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbCard.Location = New System.Drawing.Point(27, 71)
        Me.gbCard.Name = "gbCard"
        Me.gbCard.Size = New System.Drawing.Size(497, 263)
        Me.gbCard.TabIndex = 2
        Me.gbCard.TabStop = False
        Me.gbCard.Text = "Credit Card"
        '
        'txtCardAccount
        '
        Me.txtCardAccount.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtCardAccount.Enabled = False
        Me.txtCardAccount.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.txtCardAccount.Location = New System.Drawing.Point(402, 0)
        Me.txtCardAccount.Name = "txtCardAccount"
        Me.txtCardAccount.ReadOnly = True
        Me.txtCardAccount.Size = New System.Drawing.Size(89, 39)
        Me.txtCardAccount.TabIndex = 125
        Me.txtCardAccount.Visible = False
        '
        'txtChargeType
        '
        Me.txtChargeType.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtChargeType.Enabled = False
        Me.txtChargeType.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.txtChargeType.Location = New System.Drawing.Point(360, 88)
        Me.txtChargeType.Name = "txtChargeType"
        Me.txtChargeType.ReadOnly = True
        Me.txtChargeType.Size = New System.Drawing.Size(131, 39)
        Me.txtChargeType.TabIndex = 126
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label5.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(8, 217)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(159, 30)
        Me.Label5.TabIndex = 119
        Me.Label5.Text = "Approval Code"
        '
        'txtApprovalCode
        '
        Me.txtApprovalCode.BackColor = System.Drawing.Color.White
        Me.txtApprovalCode.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.txtApprovalCode.Location = New System.Drawing.Point(182, 214)
        Me.txtApprovalCode.MaxLength = 50
        Me.txtApprovalCode.Name = "txtApprovalCode"
        Me.txtApprovalCode.Size = New System.Drawing.Size(309, 39)
        Me.txtApprovalCode.TabIndex = 3
        '
        'cboCardType
        '
        Me.cboCardType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboCardType.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboCardType.FormattingEnabled = True
        Me.cboCardType.Location = New System.Drawing.Point(182, 176)
        Me.cboCardType.Name = "cboCardType"
        Me.cboCardType.Size = New System.Drawing.Size(309, 30)
        Me.cboCardType.TabIndex = 4
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label2.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(8, 182)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(111, 30)
        Me.Label2.TabIndex = 116
        Me.Label2.Text = "Card Type"
        '
        'txtBankCharges
        '
        Me.txtBankCharges.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtBankCharges.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.txtBankCharges.Location = New System.Drawing.Point(182, 88)
        Me.txtBankCharges.Name = "txtBankCharges"
        Me.txtBankCharges.ReadOnly = True
        Me.txtBankCharges.Size = New System.Drawing.Size(172, 39)
        Me.txtBankCharges.TabIndex = 114
        Me.txtBankCharges.TabStop = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label4.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(8, 132)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(94, 30)
        Me.Label4.TabIndex = 106
        Me.Label4.Text = "Card No"
        '
        'txtCardNo
        '
        Me.txtCardNo.BackColor = System.Drawing.Color.White
        Me.txtCardNo.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.txtCardNo.Location = New System.Drawing.Point(182, 132)
        Me.txtCardNo.Name = "txtCardNo"
        Me.txtCardNo.Size = New System.Drawing.Size(309, 39)
        Me.txtCardNo.TabIndex = 2
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label3.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(7, 44)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(94, 30)
        Me.Label3.TabIndex = 104
        Me.Label3.Text = "Amount"
        '
        'txtCard
        '
        Me.txtCard.BackColor = System.Drawing.Color.White
        Me.txtCard.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.txtCard.Location = New System.Drawing.Point(182, 44)
        Me.txtCard.Name = "txtCard"
        Me.txtCard.Size = New System.Drawing.Size(172, 39)
        Me.txtCard.TabIndex = 1
        '
        'plEntertainment
        '
        Me.plEntertainment.Controls.Add(Me.txtEntertainment)
        Me.plEntertainment.Controls.Add(Me.Label6)
        Me.plEntertainment.Dock = System.Windows.Forms.DockStyle.Top
        Me.plEntertainment.Location = New System.Drawing.Point(0, 0)
        Me.plEntertainment.Name = "plEntertainment"
        Me.plEntertainment.Size = New System.Drawing.Size(553, 50)
        Me.plEntertainment.TabIndex = 3
        '
        'txtEntertainment
        '
        Me.txtEntertainment.BackColor = System.Drawing.Color.White
        Me.txtEntertainment.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.txtEntertainment.Location = New System.Drawing.Point(200, 6)
        Me.txtEntertainment.Name = "txtEntertainment"
        Me.txtEntertainment.Size = New System.Drawing.Size(309, 39)
        Me.txtEntertainment.TabIndex = 108
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label6.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(26, 8)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(153, 30)
        Me.Label6.TabIndex = 109
        Me.Label6.Text = "Entertainment"
        '
        'plCash
        '
        Me.plCash.Controls.Add(Me.txtCash)
        Me.plCash.Controls.Add(Me.txtOther)
        Me.plCash.Controls.Add(Me.Label10)
        Me.plCash.Controls.Add(Me.Label8)
        Me.plCash.Dock = System.Windows.Forms.DockStyle.Top
        Me.plCash.Location = New System.Drawing.Point(0, 0)
        Me.plCash.Name = "plCash"
        Me.plCash.Size = New System.Drawing.Size(553, 106)
        Me.plCash.TabIndex = 127
        '
        'txtCash
        '
        Me.txtCash.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtCash.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.txtCash.Location = New System.Drawing.Point(192, 58)
        Me.txtCash.Name = "txtCash"
        Me.txtCash.Size = New System.Drawing.Size(267, 39)
        Me.txtCash.TabIndex = 1
        '
        'txtOther
        '
        Me.txtOther.BackColor = System.Drawing.Color.White
        Me.txtOther.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.txtOther.Location = New System.Drawing.Point(192, 15)
        Me.txtOther.Name = "txtOther"
        Me.txtOther.Size = New System.Drawing.Size(267, 39)
        Me.txtOther.TabIndex = 0
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label10.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Black
        Me.Label10.Location = New System.Drawing.Point(26, 58)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(59, 30)
        Me.Label10.TabIndex = 112
        Me.Label10.Text = "Cash"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label8.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(22, 15)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(160, 30)
        Me.Label8.TabIndex = 107
        Me.Label8.Text = "Other/Voucher"
        '
        'pnlRight
        '
        Me.pnlRight.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.pnlRight.Appearance.Options.UseBackColor = True
        Me.pnlRight.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pnlRight.Controls.Add(Me.pnlRightTop)
        Me.pnlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.pnlRight.Location = New System.Drawing.Point(555, 0)
        Me.pnlRight.Name = "pnlRight"
        Me.pnlRight.Size = New System.Drawing.Size(469, 768)
        Me.pnlRight.TabIndex = 134
        '
        'pnlRightTop
        '
        Me.pnlRightTop.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.pnlRightTop.Appearance.Options.UseBackColor = True
        Me.pnlRightTop.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pnlRightTop.Controls.Add(Me.tbPaymentType)
        Me.pnlRightTop.Controls.Add(Me.PanelControl8)
        Me.pnlRightTop.Controls.Add(Me.Panel1)
        Me.pnlRightTop.Controls.Add(Me.Panel13)
        Me.pnlRightTop.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlRightTop.Location = New System.Drawing.Point(0, 0)
        Me.pnlRightTop.Name = "pnlRightTop"
        Me.pnlRightTop.Size = New System.Drawing.Size(469, 768)
        Me.pnlRightTop.TabIndex = 103
        '
        'tbPaymentType
        '
        Me.tbPaymentType.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tbPaymentType.Location = New System.Drawing.Point(0, 105)
        Me.tbPaymentType.Name = "tbPaymentType"
        Me.tbPaymentType.SelectedTabPage = Me.xtbPaymentType
        Me.tbPaymentType.ShowTabHeader = DevExpress.Utils.DefaultBoolean.[False]
        Me.tbPaymentType.Size = New System.Drawing.Size(469, 355)
        Me.tbPaymentType.TabIndex = 133
        Me.tbPaymentType.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.xtbPaymentType, Me.xtbPaymentTypeDeposit})
        '
        'xtbPaymentType
        '
        Me.xtbPaymentType.AlwaysScrollActiveControlIntoView = False
        Me.xtbPaymentType.AutoScroll = True
        Me.xtbPaymentType.Controls.Add(Me.pnlPaymentType)
        Me.xtbPaymentType.Name = "xtbPaymentType"
        Me.xtbPaymentType.Size = New System.Drawing.Size(467, 353)
        Me.xtbPaymentType.Text = "PaymentType"
        '
        'pnlPaymentType
        '
        Me.pnlPaymentType.AutoScroll = True
        Me.pnlPaymentType.BackColor = System.Drawing.Color.White
        Me.pnlPaymentType.Controls.Add(Me.scPayment)
        Me.pnlPaymentType.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlPaymentType.Location = New System.Drawing.Point(0, 0)
        Me.pnlPaymentType.Name = "pnlPaymentType"
        Me.pnlPaymentType.Size = New System.Drawing.Size(467, 353)
        Me.pnlPaymentType.TabIndex = 131
        '
        'scPayment
        '
        Me.scPayment.LineColor = System.Drawing.Color.FromArgb(CType(CType(227, Byte), Integer), CType(CType(229, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.scPayment.LineThickness = 2
        Me.scPayment.Location = New System.Drawing.Point(0, 111)
        Me.scPayment.Name = "scPayment"
        Me.scPayment.Padding = New System.Windows.Forms.Padding(9, 0, 9, 0)
        Me.scPayment.Size = New System.Drawing.Size(465, 15)
        Me.scPayment.TabIndex = 0
        Me.scPayment.Visible = False
        '
        'xtbPaymentTypeDeposit
        '
        Me.xtbPaymentTypeDeposit.Controls.Add(Me.pnlPaymentTypeDeposit)
        Me.xtbPaymentTypeDeposit.Name = "xtbPaymentTypeDeposit"
        Me.xtbPaymentTypeDeposit.Size = New System.Drawing.Size(467, 353)
        Me.xtbPaymentTypeDeposit.Text = "PaymentTypeDeposit"
        '
        'pnlPaymentTypeDeposit
        '
        Me.pnlPaymentTypeDeposit.AutoScroll = True
        Me.pnlPaymentTypeDeposit.BackColor = System.Drawing.Color.White
        Me.pnlPaymentTypeDeposit.Controls.Add(Me.scPaymentDeposit)
        Me.pnlPaymentTypeDeposit.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlPaymentTypeDeposit.Location = New System.Drawing.Point(0, 0)
        Me.pnlPaymentTypeDeposit.Name = "pnlPaymentTypeDeposit"
        Me.pnlPaymentTypeDeposit.Size = New System.Drawing.Size(467, 353)
        Me.pnlPaymentTypeDeposit.TabIndex = 132
        '
        'scPaymentDeposit
        '
        Me.scPaymentDeposit.LineColor = System.Drawing.Color.FromArgb(CType(CType(227, Byte), Integer), CType(CType(229, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.scPaymentDeposit.LineThickness = 2
        Me.scPaymentDeposit.Location = New System.Drawing.Point(0, 111)
        Me.scPaymentDeposit.Name = "scPaymentDeposit"
        Me.scPaymentDeposit.Padding = New System.Windows.Forms.Padding(9, 0, 9, 0)
        Me.scPaymentDeposit.Size = New System.Drawing.Size(465, 15)
        Me.scPaymentDeposit.TabIndex = 0
        Me.scPaymentDeposit.Visible = False
        '
        'PanelControl8
        '
        Me.PanelControl8.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl8.Controls.Add(Me.rdDeposit)
        Me.PanelControl8.Controls.Add(Me.rdPayment)
        Me.PanelControl8.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl8.Location = New System.Drawing.Point(0, 56)
        Me.PanelControl8.Name = "PanelControl8"
        Me.PanelControl8.Size = New System.Drawing.Size(469, 49)
        Me.PanelControl8.TabIndex = 132
        '
        'rdDeposit
        '
        Me.rdDeposit.Appearance = System.Windows.Forms.Appearance.Button
        Me.rdDeposit.AutoEllipsis = True
        Me.rdDeposit.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.rdDeposit.FlatAppearance.BorderSize = 0
        Me.rdDeposit.FlatAppearance.CheckedBackColor = System.Drawing.Color.White
        Me.rdDeposit.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rdDeposit.ForeColor = System.Drawing.Color.Black
        Me.rdDeposit.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.rdDeposit.ImageIndex = 0
        Me.rdDeposit.Location = New System.Drawing.Point(234, 0)
        Me.rdDeposit.Name = "rdDeposit"
        Me.rdDeposit.Size = New System.Drawing.Size(235, 49)
        Me.rdDeposit.TabIndex = 17
        Me.rdDeposit.Text = "Deposit"
        Me.rdDeposit.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rdDeposit.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.rdDeposit.UseVisualStyleBackColor = False
        '
        'rdPayment
        '
        Me.rdPayment.Appearance = System.Windows.Forms.Appearance.Button
        Me.rdPayment.AutoEllipsis = True
        Me.rdPayment.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.rdPayment.Checked = True
        Me.rdPayment.FlatAppearance.BorderSize = 0
        Me.rdPayment.FlatAppearance.CheckedBackColor = System.Drawing.Color.White
        Me.rdPayment.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rdPayment.ForeColor = System.Drawing.Color.Black
        Me.rdPayment.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.rdPayment.ImageIndex = 0
        Me.rdPayment.Location = New System.Drawing.Point(0, 0)
        Me.rdPayment.Name = "rdPayment"
        Me.rdPayment.Size = New System.Drawing.Size(234, 49)
        Me.rdPayment.TabIndex = 18
        Me.rdPayment.TabStop = True
        Me.rdPayment.Text = "Payment"
        Me.rdPayment.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rdPayment.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.rdPayment.UseVisualStyleBackColor = False
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.Controls.Add(Me.txtPaymentFilter)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(469, 56)
        Me.Panel1.TabIndex = 128
        '
        'txtPaymentFilter
        '
        Me.txtPaymentFilter.Location = New System.Drawing.Point(19, 10)
        Me.txtPaymentFilter.Name = "txtPaymentFilter"
        Me.txtPaymentFilter.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtPaymentFilter.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPaymentFilter.Properties.Appearance.Options.UseBackColor = True
        Me.txtPaymentFilter.Properties.Appearance.Options.UseFont = True
        Me.txtPaymentFilter.Properties.Appearance.Options.UseTextOptions = True
        Me.txtPaymentFilter.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtPaymentFilter.Properties.AutoHeight = False
        Me.txtPaymentFilter.Properties.ContextImageOptions.Image = My.Resources.Resources.icons8_search_32_grey
        Me.txtPaymentFilter.Properties.NullValuePrompt = "Search Payment"
        Me.txtPaymentFilter.Size = New System.Drawing.Size(432, 36)
        Me.txtPaymentFilter.TabIndex = 100
        '
        'Panel13
        '
        Me.Panel13.BackColor = System.Drawing.Color.FromArgb(CType(CType(175, Byte), Integer), CType(CType(187, Byte), Integer), CType(CType(213, Byte), Integer))
        Me.Panel13.Controls.Add(Me.btnEnter)
        Me.Panel13.Controls.Add(Me.FlowLayoutPanel5)
        Me.Panel13.Controls.Add(Me.FlowLayoutPanel6)
        Me.Panel13.Controls.Add(Me.FlowLayoutPanel7)
        Me.Panel13.Controls.Add(Me.FlowLayoutPanel8)
        Me.Panel13.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel13.Location = New System.Drawing.Point(0, 460)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(469, 308)
        Me.Panel13.TabIndex = 130
        '
        'btnEnter
        '
        Me.btnEnter.AllowFocus = False
        Me.btnEnter.Appearance.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnEnter.Appearance.ForeColor = System.Drawing.Color.White
        Me.btnEnter.Appearance.Options.UseFont = True
        Me.btnEnter.Appearance.Options.UseForeColor = True
        Me.btnEnter.BackgroundImage = My.Resources.Resources.bluebox112x180
        Me.btnEnter.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnEnter.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.btnEnter.Location = New System.Drawing.Point(348, 156)
        Me.btnEnter.Margin = New System.Windows.Forms.Padding(0, 3, 8, 3)
        Me.btnEnter.Name = "btnEnter"
        Me.btnEnter.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.btnEnter.Size = New System.Drawing.Size(107, 140)
        Me.btnEnter.TabIndex = 67
        Me.btnEnter.Tag = "{ENTER}"
        Me.btnEnter.Text = "Enter"
        '
        'FlowLayoutPanel5
        '
        Me.FlowLayoutPanel5.Controls.Add(Me.btnDot)
        Me.FlowLayoutPanel5.Controls.Add(Me.btn0)
        Me.FlowLayoutPanel5.Controls.Add(Me.PanelControl7)
        Me.FlowLayoutPanel5.Location = New System.Drawing.Point(11, 229)
        Me.FlowLayoutPanel5.Name = "FlowLayoutPanel5"
        Me.FlowLayoutPanel5.Size = New System.Drawing.Size(335, 70)
        Me.FlowLayoutPanel5.TabIndex = 71
        '
        'btnDot
        '
        Me.btnDot.AllowFocus = False
        Me.btnDot.Appearance.BackColor = System.Drawing.Color.White
        Me.btnDot.Appearance.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDot.Appearance.Options.UseBackColor = True
        Me.btnDot.Appearance.Options.UseFont = True
        Me.btnDot.BackgroundImage = CType(resources.GetObject("btnDot.BackgroundImage"), System.Drawing.Image)
        Me.btnDot.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnDot.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.btnDot.Location = New System.Drawing.Point(0, 3)
        Me.btnDot.Margin = New System.Windows.Forms.Padding(0, 3, 5, 3)
        Me.btnDot.Name = "btnDot"
        Me.btnDot.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.btnDot.Size = New System.Drawing.Size(107, 60)
        Me.btnDot.TabIndex = 2
        Me.btnDot.Tag = "."
        Me.btnDot.Text = "."
        '
        'btn0
        '
        Me.btn0.AllowFocus = False
        Me.btn0.Appearance.BackColor = System.Drawing.Color.White
        Me.btn0.Appearance.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn0.Appearance.Options.UseBackColor = True
        Me.btn0.Appearance.Options.UseFont = True
        Me.btn0.BackgroundImage = My.Resources.Resources.box219x60___roundedwhite
        Me.btn0.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btn0.Location = New System.Drawing.Point(112, 3)
        Me.btn0.Margin = New System.Windows.Forms.Padding(0, 3, 5, 3)
        Me.btn0.Name = "btn0"
        Me.btn0.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.btn0.Size = New System.Drawing.Size(107, 60)
        Me.btn0.TabIndex = 0
        Me.btn0.Tag = "0"
        Me.btn0.Text = "0"
        '
        'PanelControl7
        '
        Me.PanelControl7.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl7.ContentImage = CType(resources.GetObject("PanelControl7.ContentImage"), System.Drawing.Image)
        Me.PanelControl7.Controls.Add(Me.biKeyboard)
        Me.PanelControl7.Controls.Add(Me.Button1)
        Me.PanelControl7.Location = New System.Drawing.Point(227, 3)
        Me.PanelControl7.Name = "PanelControl7"
        Me.PanelControl7.Padding = New System.Windows.Forms.Padding(3)
        Me.PanelControl7.Size = New System.Drawing.Size(104, 61)
        Me.PanelControl7.TabIndex = 101
        '
        'biKeyboard
        '
        Me.biKeyboard.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.biKeyboard.ImageOptions.Image = CType(resources.GetObject("biKeyboard.ImageOptions.Image"), System.Drawing.Image)
        Me.biKeyboard.Location = New System.Drawing.Point(7, 0)
        Me.biKeyboard.Name = "biKeyboard"
        Me.biKeyboard.Size = New System.Drawing.Size(91, 61)
        Me.biKeyboard.TabIndex = 98
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.Transparent
        Me.Button1.BackgroundImage = CType(resources.GetObject("Button1.BackgroundImage"), System.Drawing.Image)
        Me.Button1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button1.FlatAppearance.BorderSize = 0
        Me.Button1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.Button1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.Black
        Me.Button1.Location = New System.Drawing.Point(0, 0)
        Me.Button1.Margin = New System.Windows.Forms.Padding(2)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(87, 87)
        Me.Button1.TabIndex = 97
        Me.Button1.TabStop = False
        Me.Button1.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Button1.UseVisualStyleBackColor = False
        '
        'FlowLayoutPanel6
        '
        Me.FlowLayoutPanel6.Controls.Add(Me.btn1)
        Me.FlowLayoutPanel6.Controls.Add(Me.btn2)
        Me.FlowLayoutPanel6.Controls.Add(Me.btn3)
        Me.FlowLayoutPanel6.Location = New System.Drawing.Point(11, 156)
        Me.FlowLayoutPanel6.Name = "FlowLayoutPanel6"
        Me.FlowLayoutPanel6.Size = New System.Drawing.Size(335, 70)
        Me.FlowLayoutPanel6.TabIndex = 70
        '
        'btn1
        '
        Me.btn1.AllowFocus = False
        Me.btn1.Appearance.BackColor = System.Drawing.Color.White
        Me.btn1.Appearance.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn1.Appearance.Options.UseBackColor = True
        Me.btn1.Appearance.Options.UseFont = True
        Me.btn1.BackgroundImage = CType(resources.GetObject("btn1.BackgroundImage"), System.Drawing.Image)
        Me.btn1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btn1.Location = New System.Drawing.Point(0, 3)
        Me.btn1.Margin = New System.Windows.Forms.Padding(0, 3, 5, 3)
        Me.btn1.Name = "btn1"
        Me.btn1.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.btn1.Size = New System.Drawing.Size(107, 60)
        Me.btn1.TabIndex = 3
        Me.btn1.Tag = "1"
        Me.btn1.Text = "1"
        '
        'btn2
        '
        Me.btn2.AllowFocus = False
        Me.btn2.Appearance.BackColor = System.Drawing.Color.White
        Me.btn2.Appearance.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn2.Appearance.Options.UseBackColor = True
        Me.btn2.Appearance.Options.UseFont = True
        Me.btn2.BackgroundImage = CType(resources.GetObject("btn2.BackgroundImage"), System.Drawing.Image)
        Me.btn2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btn2.Location = New System.Drawing.Point(112, 3)
        Me.btn2.Margin = New System.Windows.Forms.Padding(0, 3, 5, 3)
        Me.btn2.Name = "btn2"
        Me.btn2.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.btn2.Size = New System.Drawing.Size(107, 60)
        Me.btn2.TabIndex = 4
        Me.btn2.Tag = "2"
        Me.btn2.Text = "2"
        '
        'btn3
        '
        Me.btn3.AllowFocus = False
        Me.btn3.Appearance.BackColor = System.Drawing.Color.White
        Me.btn3.Appearance.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn3.Appearance.Options.UseBackColor = True
        Me.btn3.Appearance.Options.UseFont = True
        Me.btn3.BackgroundImage = CType(resources.GetObject("btn3.BackgroundImage"), System.Drawing.Image)
        Me.btn3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btn3.Location = New System.Drawing.Point(224, 3)
        Me.btn3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.btn3.Name = "btn3"
        Me.btn3.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.btn3.Size = New System.Drawing.Size(107, 60)
        Me.btn3.TabIndex = 5
        Me.btn3.Tag = "3"
        Me.btn3.Text = "3"
        '
        'FlowLayoutPanel7
        '
        Me.FlowLayoutPanel7.BackColor = System.Drawing.Color.Transparent
        Me.FlowLayoutPanel7.Controls.Add(Me.btn4)
        Me.FlowLayoutPanel7.Controls.Add(Me.btn5)
        Me.FlowLayoutPanel7.Controls.Add(Me.btn6)
        Me.FlowLayoutPanel7.Controls.Add(Me.buttonClear)
        Me.FlowLayoutPanel7.Location = New System.Drawing.Point(11, 84)
        Me.FlowLayoutPanel7.Name = "FlowLayoutPanel7"
        Me.FlowLayoutPanel7.Size = New System.Drawing.Size(448, 70)
        Me.FlowLayoutPanel7.TabIndex = 69
        '
        'btn4
        '
        Me.btn4.AllowFocus = False
        Me.btn4.Appearance.BackColor = System.Drawing.Color.White
        Me.btn4.Appearance.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn4.Appearance.Options.UseBackColor = True
        Me.btn4.Appearance.Options.UseFont = True
        Me.btn4.BackgroundImage = CType(resources.GetObject("btn4.BackgroundImage"), System.Drawing.Image)
        Me.btn4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btn4.Location = New System.Drawing.Point(0, 3)
        Me.btn4.Margin = New System.Windows.Forms.Padding(0, 3, 5, 3)
        Me.btn4.Name = "btn4"
        Me.btn4.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.btn4.Size = New System.Drawing.Size(107, 60)
        Me.btn4.TabIndex = 6
        Me.btn4.Tag = "4"
        Me.btn4.Text = "4"
        '
        'btn5
        '
        Me.btn5.AllowFocus = False
        Me.btn5.Appearance.BackColor = System.Drawing.Color.White
        Me.btn5.Appearance.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn5.Appearance.Options.UseBackColor = True
        Me.btn5.Appearance.Options.UseFont = True
        Me.btn5.BackgroundImage = CType(resources.GetObject("btn5.BackgroundImage"), System.Drawing.Image)
        Me.btn5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btn5.Location = New System.Drawing.Point(112, 3)
        Me.btn5.Margin = New System.Windows.Forms.Padding(0, 3, 5, 3)
        Me.btn5.Name = "btn5"
        Me.btn5.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.btn5.Size = New System.Drawing.Size(107, 60)
        Me.btn5.TabIndex = 7
        Me.btn5.Tag = "5"
        Me.btn5.Text = "5"
        '
        'btn6
        '
        Me.btn6.AllowFocus = False
        Me.btn6.Appearance.BackColor = System.Drawing.Color.White
        Me.btn6.Appearance.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn6.Appearance.Options.UseBackColor = True
        Me.btn6.Appearance.Options.UseFont = True
        Me.btn6.BackgroundImage = CType(resources.GetObject("btn6.BackgroundImage"), System.Drawing.Image)
        Me.btn6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btn6.Location = New System.Drawing.Point(224, 3)
        Me.btn6.Margin = New System.Windows.Forms.Padding(0, 3, 5, 3)
        Me.btn6.Name = "btn6"
        Me.btn6.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.btn6.Size = New System.Drawing.Size(107, 60)
        Me.btn6.TabIndex = 8
        Me.btn6.Tag = "6"
        Me.btn6.Text = "6"
        '
        'buttonClear
        '
        Me.buttonClear.AllowFocus = False
        Me.buttonClear.Appearance.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.buttonClear.Appearance.Options.UseFont = True
        Me.buttonClear.BackgroundImage = My.Resources.Resources.box107x60___roundedgrey2
        Me.buttonClear.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.buttonClear.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.buttonClear.Location = New System.Drawing.Point(336, 3)
        Me.buttonClear.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.buttonClear.Name = "buttonClear"
        Me.buttonClear.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.buttonClear.Size = New System.Drawing.Size(107, 60)
        Me.buttonClear.TabIndex = 68
        Me.buttonClear.Text = "Clear"
        '
        'FlowLayoutPanel8
        '
        Me.FlowLayoutPanel8.Controls.Add(Me.btn7)
        Me.FlowLayoutPanel8.Controls.Add(Me.btn8)
        Me.FlowLayoutPanel8.Controls.Add(Me.btn9)
        Me.FlowLayoutPanel8.Controls.Add(Me.btnBackSpace)
        Me.FlowLayoutPanel8.Location = New System.Drawing.Point(11, 14)
        Me.FlowLayoutPanel8.Name = "FlowLayoutPanel8"
        Me.FlowLayoutPanel8.Size = New System.Drawing.Size(448, 70)
        Me.FlowLayoutPanel8.TabIndex = 68
        '
        'btn7
        '
        Me.btn7.AllowFocus = False
        Me.btn7.Appearance.BackColor = System.Drawing.Color.White
        Me.btn7.Appearance.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn7.Appearance.Options.UseBackColor = True
        Me.btn7.Appearance.Options.UseFont = True
        Me.btn7.BackgroundImage = My.Resources.Resources.box107x60___roundedwhite2
        Me.btn7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btn7.Location = New System.Drawing.Point(0, 3)
        Me.btn7.Margin = New System.Windows.Forms.Padding(0, 3, 5, 3)
        Me.btn7.Name = "btn7"
        Me.btn7.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.btn7.Size = New System.Drawing.Size(107, 60)
        Me.btn7.TabIndex = 6
        Me.btn7.Tag = "7"
        Me.btn7.Text = "7"
        '
        'btn8
        '
        Me.btn8.AllowFocus = False
        Me.btn8.Appearance.BackColor = System.Drawing.Color.White
        Me.btn8.Appearance.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn8.Appearance.Options.UseBackColor = True
        Me.btn8.Appearance.Options.UseFont = True
        Me.btn8.BackgroundImage = CType(resources.GetObject("btn8.BackgroundImage"), System.Drawing.Image)
        Me.btn8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btn8.Location = New System.Drawing.Point(112, 3)
        Me.btn8.Margin = New System.Windows.Forms.Padding(0, 3, 5, 3)
        Me.btn8.Name = "btn8"
        Me.btn8.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.btn8.Size = New System.Drawing.Size(107, 60)
        Me.btn8.TabIndex = 7
        Me.btn8.Tag = "8"
        Me.btn8.Text = "8"
        '
        'btn9
        '
        Me.btn9.AllowFocus = False
        Me.btn9.Appearance.BackColor = System.Drawing.Color.White
        Me.btn9.Appearance.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn9.Appearance.Options.UseBackColor = True
        Me.btn9.Appearance.Options.UseFont = True
        Me.btn9.BackgroundImage = CType(resources.GetObject("btn9.BackgroundImage"), System.Drawing.Image)
        Me.btn9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btn9.Location = New System.Drawing.Point(224, 3)
        Me.btn9.Margin = New System.Windows.Forms.Padding(0, 3, 5, 3)
        Me.btn9.Name = "btn9"
        Me.btn9.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.btn9.Size = New System.Drawing.Size(107, 60)
        Me.btn9.TabIndex = 8
        Me.btn9.Tag = "9"
        Me.btn9.Text = "9"
        '
        'btnBackSpace
        '
        Me.btnBackSpace.AllowFocus = False
        Me.btnBackSpace.Appearance.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBackSpace.Appearance.Options.UseFont = True
        Me.btnBackSpace.BackgroundImage = My.Resources.Resources.box107x60___roundedgrey2
        Me.btnBackSpace.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnBackSpace.ImageOptions.Image = CType(resources.GetObject("btnBackSpace.ImageOptions.Image"), System.Drawing.Image)
        Me.btnBackSpace.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.btnBackSpace.Location = New System.Drawing.Point(336, 3)
        Me.btnBackSpace.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.btnBackSpace.Name = "btnBackSpace"
        Me.btnBackSpace.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.btnBackSpace.Size = New System.Drawing.Size(107, 60)
        Me.btnBackSpace.TabIndex = 9
        Me.btnBackSpace.Tag = "{BACKSPACE}"
        '
        'pnlAutoClose
        '
        Me.pnlAutoClose.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(11, Byte), Integer), CType(CType(41, Byte), Integer), CType(CType(101, Byte), Integer))
        Me.pnlAutoClose.Appearance.Options.UseBackColor = True
        Me.pnlAutoClose.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pnlAutoClose.Controls.Add(Me.LabelControl1)
        Me.pnlAutoClose.Controls.Add(Me.pnlInnerAutoClose)
        Me.pnlAutoClose.Location = New System.Drawing.Point(-1000, 56)
        Me.pnlAutoClose.Name = "pnlAutoClose"
        Me.pnlAutoClose.Padding = New System.Windows.Forms.Padding(10, 60, 10, 10)
        Me.pnlAutoClose.Size = New System.Drawing.Size(717, 700)
        Me.pnlAutoClose.TabIndex = 108
        Me.pnlAutoClose.Visible = False
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.White
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Appearance.Options.UseForeColor = True
        Me.LabelControl1.Location = New System.Drawing.Point(28, 15)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(121, 34)
        Me.LabelControl1.TabIndex = 107
        Me.LabelControl1.Text = "Payment"
        '
        'pnlInnerAutoClose
        '
        Me.pnlInnerAutoClose.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(232, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.pnlInnerAutoClose.Appearance.Options.UseBackColor = True
        Me.pnlInnerAutoClose.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pnlInnerAutoClose.Controls.Add(Me.pnlPayInfo)
        Me.pnlInnerAutoClose.Controls.Add(Me.biReprintReceipt)
        Me.pnlInnerAutoClose.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlInnerAutoClose.Location = New System.Drawing.Point(10, 60)
        Me.pnlInnerAutoClose.Name = "pnlInnerAutoClose"
        Me.pnlInnerAutoClose.Size = New System.Drawing.Size(697, 630)
        Me.pnlInnerAutoClose.TabIndex = 107
        '
        'pnlPayInfo
        '
        Me.pnlPayInfo.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pnlPayInfo.Controls.Add(Me.lblBillTotal)
        Me.pnlPayInfo.Controls.Add(Me.LabelControl5)
        Me.pnlPayInfo.Controls.Add(Me.lblBillTotalAmount)
        Me.pnlPayInfo.Controls.Add(Me.LabelControl4)
        Me.pnlPayInfo.Controls.Add(Me.btnAutoClose)
        Me.pnlPayInfo.Controls.Add(Me.lblTotalPaidAmount)
        Me.pnlPayInfo.Controls.Add(Me.lblChangeAmount)
        Me.pnlPayInfo.Controls.Add(Me.LabelControl3)
        Me.pnlPayInfo.Location = New System.Drawing.Point(30, 16)
        Me.pnlPayInfo.Name = "pnlPayInfo"
        Me.pnlPayInfo.Size = New System.Drawing.Size(628, 610)
        Me.pnlPayInfo.TabIndex = 108
        '
        'lblBillTotal
        '
        Me.lblBillTotal.Appearance.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBillTotal.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.lblBillTotal.Appearance.Options.UseFont = True
        Me.lblBillTotal.Appearance.Options.UseForeColor = True
        Me.lblBillTotal.Location = New System.Drawing.Point(231, 37)
        Me.lblBillTotal.Name = "lblBillTotal"
        Me.lblBillTotal.Size = New System.Drawing.Size(172, 34)
        Me.lblBillTotal.TabIndex = 101
        Me.lblBillTotal.Text = "Grand Total "
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.BackColor = System.Drawing.Color.White
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl5.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl5.Appearance.Options.UseBackColor = True
        Me.LabelControl5.Appearance.Options.UseFont = True
        Me.LabelControl5.Appearance.Options.UseForeColor = True
        Me.LabelControl5.Location = New System.Drawing.Point(175, 544)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(294, 24)
        Me.LabelControl5.TabIndex = 107
        Me.LabelControl5.Text = "Press ENTER for NEXT SALES"
        '
        'lblBillTotalAmount
        '
        Me.lblBillTotalAmount.Appearance.BackColor = System.Drawing.Color.Black
        Me.lblBillTotalAmount.Appearance.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBillTotalAmount.Appearance.ForeColor = System.Drawing.Color.White
        Me.lblBillTotalAmount.Appearance.Options.UseBackColor = True
        Me.lblBillTotalAmount.Appearance.Options.UseFont = True
        Me.lblBillTotalAmount.Appearance.Options.UseForeColor = True
        Me.lblBillTotalAmount.Appearance.Options.UseTextOptions = True
        Me.lblBillTotalAmount.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblBillTotalAmount.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblBillTotalAmount.Location = New System.Drawing.Point(164, 77)
        Me.lblBillTotalAmount.Name = "lblBillTotalAmount"
        Me.lblBillTotalAmount.Padding = New System.Windows.Forms.Padding(20)
        Me.lblBillTotalAmount.Size = New System.Drawing.Size(291, 84)
        Me.lblBillTotalAmount.TabIndex = 104
        Me.lblBillTotalAmount.Text = "LabelControl5"
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Bold)
        Me.LabelControl4.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.LabelControl4.Appearance.Options.UseFont = True
        Me.LabelControl4.Appearance.Options.UseForeColor = True
        Me.LabelControl4.Location = New System.Drawing.Point(253, 344)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(115, 34)
        Me.LabelControl4.TabIndex = 103
        Me.LabelControl4.Text = "Change "
        '
        'btnAutoClose
        '
        Me.btnAutoClose.BackColor = System.Drawing.Color.White
        Me.btnAutoClose.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnAutoClose.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAutoClose.ForeColor = System.Drawing.Color.Black
        Me.btnAutoClose.Location = New System.Drawing.Point(50, 516)
        Me.btnAutoClose.Name = "btnAutoClose"
        Me.btnAutoClose.Size = New System.Drawing.Size(535, 77)
        Me.btnAutoClose.TabIndex = 99
        Me.btnAutoClose.TabStop = False
        Me.btnAutoClose.Text = "60s"
        Me.btnAutoClose.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnAutoClose.UseVisualStyleBackColor = False
        '
        'lblTotalPaidAmount
        '
        Me.lblTotalPaidAmount.Appearance.BackColor = System.Drawing.Color.Black
        Me.lblTotalPaidAmount.Appearance.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotalPaidAmount.Appearance.ForeColor = System.Drawing.Color.White
        Me.lblTotalPaidAmount.Appearance.Options.UseBackColor = True
        Me.lblTotalPaidAmount.Appearance.Options.UseFont = True
        Me.lblTotalPaidAmount.Appearance.Options.UseForeColor = True
        Me.lblTotalPaidAmount.Appearance.Options.UseTextOptions = True
        Me.lblTotalPaidAmount.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblTotalPaidAmount.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblTotalPaidAmount.Location = New System.Drawing.Point(164, 231)
        Me.lblTotalPaidAmount.Name = "lblTotalPaidAmount"
        Me.lblTotalPaidAmount.Padding = New System.Windows.Forms.Padding(20)
        Me.lblTotalPaidAmount.Size = New System.Drawing.Size(291, 84)
        Me.lblTotalPaidAmount.TabIndex = 105
        Me.lblTotalPaidAmount.Text = "LabelControl6"
        '
        'lblChangeAmount
        '
        Me.lblChangeAmount.Appearance.BackColor = System.Drawing.Color.White
        Me.lblChangeAmount.Appearance.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblChangeAmount.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblChangeAmount.Appearance.Options.UseBackColor = True
        Me.lblChangeAmount.Appearance.Options.UseFont = True
        Me.lblChangeAmount.Appearance.Options.UseForeColor = True
        Me.lblChangeAmount.Appearance.Options.UseTextOptions = True
        Me.lblChangeAmount.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblChangeAmount.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblChangeAmount.Location = New System.Drawing.Point(164, 384)
        Me.lblChangeAmount.Name = "lblChangeAmount"
        Me.lblChangeAmount.Padding = New System.Windows.Forms.Padding(20)
        Me.lblChangeAmount.Size = New System.Drawing.Size(291, 84)
        Me.lblChangeAmount.TabIndex = 106
        Me.lblChangeAmount.Text = "LabelControl7"
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Bold)
        Me.LabelControl3.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.Appearance.Options.UseForeColor = True
        Me.LabelControl3.Location = New System.Drawing.Point(231, 193)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(147, 34)
        Me.LabelControl3.TabIndex = 102
        Me.LabelControl3.Text = "Total Paid "
        '
        'biReprintReceipt
        '
        Me.biReprintReceipt.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.biReprintReceipt.Appearance.Options.UseFont = True
        Me.biReprintReceipt.ImageOptions.Image = CType(resources.GetObject("biReprintReceipt.ImageOptions.Image"), System.Drawing.Image)
        Me.biReprintReceipt.ImageOptions.ImageToTextAlignment = DevExpress.XtraEditors.ImageAlignToText.TopCenter
        Me.biReprintReceipt.Location = New System.Drawing.Point(26, 603)
        Me.biReprintReceipt.Name = "biReprintReceipt"
        Me.biReprintReceipt.Size = New System.Drawing.Size(98, 78)
        Me.biReprintReceipt.TabIndex = 100
        Me.biReprintReceipt.Text = "&Reprint Receipt"
        Me.biReprintReceipt.Visible = False
        '
        'btnkeyboard
        '
        Me.btnkeyboard.ForeColor = System.Drawing.Color.White
        Me.btnkeyboard.Image = CType(resources.GetObject("btnkeyboard.Image"), System.Drawing.Image)
        Me.btnkeyboard.ImageTransparentColor = System.Drawing.Color.Red
        Me.btnkeyboard.Name = "btnkeyboard"
        Me.btnkeyboard.Size = New System.Drawing.Size(141, 71)
        Me.btnkeyboard.Text = "Keyboard"
        Me.btnkeyboard.ToolTipText = "Keyboard (Ctl + B)"
        '
        'btnReprintReceipt
        '
        Me.btnReprintReceipt.ForeColor = System.Drawing.Color.White
        Me.btnReprintReceipt.Image = CType(resources.GetObject("btnReprintReceipt.Image"), System.Drawing.Image)
        Me.btnReprintReceipt.ImageTransparentColor = System.Drawing.Color.Red
        Me.btnReprintReceipt.Name = "btnReprintReceipt"
        Me.btnReprintReceipt.Size = New System.Drawing.Size(171, 71)
        Me.btnReprintReceipt.Text = "Reprint Receipt"
        Me.btnReprintReceipt.ToolTipText = "Reprint Receipt (Ctrl + P)"
        '
        'AcPaymentTableAdapter
        '
        Me.AcPaymentTableAdapter.ClearBeforeFill = True
        '
        'AcCSMPaymentTableAdapter
        '
        Me.AcCSMPaymentTableAdapter.ClearBeforeFill = True
        '
        'SysSettingBindingSource
        '
        Me.SysSettingBindingSource.DataMember = "SysSetting"
        Me.SysSettingBindingSource.DataSource = Me.FNBDataSet
        '
        'SysSettingTableAdapter
        '
        Me.SysSettingTableAdapter.ClearBeforeFill = True
        '
        'SerialPort1
        '
        Me.SerialPort1.BaudRate = 115200
        '
        'ImageList1
        '
        Me.ImageList1.ColorDepth = System.Windows.Forms.ColorDepth.Depth8Bit
        Me.ImageList1.ImageSize = New System.Drawing.Size(16, 16)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        '
        'tmIncardPassword
        '
        Me.tmIncardPassword.Interval = 1500000
        '
        'frmPayment
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1024, 768)
        Me.Controls.Add(Me.pnlAutoClose)
        Me.Controls.Add(Me.plMain)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.KeyPreview = True
        Me.Name = "frmPayment"
        Me.Opacity = 0.99R
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Payment"
        Me.TransparencyKey = System.Drawing.Color.MintCream
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.plMain.ResumeLayout(False)
        CType(Me.pnlLeftTabControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlLeftTabControl.ResumeLayout(False)
        Me.tpLeftInfo.ResumeLayout(False)
        Me.PlNewMain.ResumeLayout(False)
        CType(Me.pnlLeft, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlLeft.ResumeLayout(False)
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl4.ResumeLayout(False)
        CType(Me.pnlPaymentGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlPaymentGrid.ResumeLayout(False)
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BSAcCSMPayment, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FNBDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnDelete, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdCoupon, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvCoupon, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnDelCoupon, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pnlRemarkDeposit, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlRemarkDeposit.ResumeLayout(False)
        Me.pnlRemarkDeposit.PerformLayout()
        CType(Me.PanelControl6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl6.ResumeLayout(False)
        Me.PanelControl6.PerformLayout()
        CType(Me.txtRemark2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl9.ResumeLayout(False)
        CType(Me.chkNoAwardCoupon.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        Me.PanelControl3.PerformLayout()
        CType(Me.pnlRightBotButtons, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlRightBotButtons.ResumeLayout(False)
        Me.pnlRightBotButtons.PerformLayout()
        Me.gbCreditCard.ResumeLayout(False)
        Me.gbCreditCard.PerformLayout()
        CType(Me.txtApprovalCode2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCardNo2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBankName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel10.ResumeLayout(False)
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.PanelControl1.PerformLayout()
        CType(Me.BsAcPayment, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LookUpDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPaymentAmount.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pnlLeftTop, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlLeftTop.ResumeLayout(False)
        Me.pnlLeftTop.PerformLayout()
        CType(Me.SeparatorControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tpHiddenInfo.ResumeLayout(False)
        Me.Panel11.ResumeLayout(False)
        Me.Panel11.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.plTop.ResumeLayout(False)
        Me.plTop.PerformLayout()
        Me.PnlCreditControl.ResumeLayout(False)
        Me.PnlCreditControl.PerformLayout()
        Me.plcard.ResumeLayout(False)
        Me.gbCard.ResumeLayout(False)
        Me.gbCard.PerformLayout()
        Me.plEntertainment.ResumeLayout(False)
        Me.plEntertainment.PerformLayout()
        Me.plCash.ResumeLayout(False)
        Me.plCash.PerformLayout()
        CType(Me.pnlRight, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlRight.ResumeLayout(False)
        CType(Me.pnlRightTop, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlRightTop.ResumeLayout(False)
        CType(Me.tbPaymentType, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tbPaymentType.ResumeLayout(False)
        Me.xtbPaymentType.ResumeLayout(False)
        Me.pnlPaymentType.ResumeLayout(False)
        CType(Me.scPayment, System.ComponentModel.ISupportInitialize).EndInit()
        Me.xtbPaymentTypeDeposit.ResumeLayout(False)
        Me.pnlPaymentTypeDeposit.ResumeLayout(False)
        CType(Me.scPaymentDeposit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl8.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        CType(Me.txtPaymentFilter.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel13.ResumeLayout(False)
        Me.FlowLayoutPanel5.ResumeLayout(False)
        CType(Me.PanelControl7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl7.ResumeLayout(False)
        Me.FlowLayoutPanel6.ResumeLayout(False)
        Me.FlowLayoutPanel7.ResumeLayout(False)
        Me.FlowLayoutPanel8.ResumeLayout(False)
        CType(Me.pnlAutoClose, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlAutoClose.ResumeLayout(False)
        Me.pnlAutoClose.PerformLayout()
        CType(Me.pnlInnerAutoClose, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlInnerAutoClose.ResumeLayout(False)
        CType(Me.pnlPayInfo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlPayInfo.ResumeLayout(False)
        Me.pnlPayInfo.PerformLayout()
        CType(Me.SysSettingBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
