Partial Class frmSmartRMSList
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.pnlTop = New System.Windows.Forms.Panel()
        Me.btnClose = New DevExpress.XtraEditors.SimpleButton()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.pnlLeft = New DevExpress.XtraEditors.PanelControl()
        Me.btnCheckBalance = New DevExpress.XtraEditors.SimpleButton()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.txtCash = New DevExpress.XtraEditors.LabelControl()
        Me.txtChange = New DevExpress.XtraEditors.LabelControl()
        Me.lblChange = New DevExpress.XtraEditors.LabelControl()
        Me.lblCash = New DevExpress.XtraEditors.LabelControl()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.btnPayment = New DevExpress.XtraEditors.SimpleButton()
        Me.Amount = New DevExpress.XtraEditors.TextEdit()
        Me.txtAccount = New DevExpress.XtraEditors.TextEdit()
        Me.txtService = New DevExpress.XtraEditors.TextEdit()
        Me.txtServiceProvider = New DevExpress.XtraEditors.TextEdit()
        Me.pnlTNGChkBalance = New System.Windows.Forms.Panel()
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl()
        Me.btnChkBalance = New DevExpress.XtraEditors.SimpleButton()
        Me.btnCloseChkBalance = New DevExpress.XtraEditors.SimpleButton()
        Me.txtCardID = New DevExpress.XtraEditors.TextEdit()
        Me.txtCardBalance = New DevExpress.XtraEditors.TextEdit()
        Me.pnlRight = New DevExpress.XtraEditors.PanelControl()
        Me.pnlButtonListFrame = New DevExpress.XtraEditors.PanelControl()
        Me.pnlButtonListing2 = New System.Windows.Forms.Panel()
        Me.pnlFillInfo = New DevExpress.XtraEditors.PanelControl()
        Me.txtProductCode = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.lblMaxAmount = New DevExpress.XtraEditors.LabelControl()
        Me.lblMinAmount = New DevExpress.XtraEditors.LabelControl()
        Me.txtAmount = New DevExpress.XtraEditors.TextEdit()
        Me.btnVerify = New DevExpress.XtraEditors.SimpleButton()
        Me.txtReference1Conf = New DevExpress.XtraEditors.TextEdit()
        Me.txtReference4 = New DevExpress.XtraEditors.TextEdit()
        Me.txtReference3 = New DevExpress.XtraEditors.TextEdit()
        Me.txtReference2 = New DevExpress.XtraEditors.TextEdit()
        Me.txtReference1 = New DevExpress.XtraEditors.TextEdit()
        Me.btnCancelBiller = New DevExpress.XtraEditors.SimpleButton()
        Me.pnlRightContainer = New DevExpress.XtraEditors.PanelControl()
        Me.pnlButtonListing3 = New System.Windows.Forms.Panel()
        Me.pnlRightContainerTitle = New DevExpress.XtraEditors.PanelControl()
        Me.lblRightTitle = New DevExpress.XtraEditors.LabelControl()
        Me.pnlTouchNGoStatus = New System.Windows.Forms.Panel()
        Me.picTNG = New DevExpress.XtraEditors.PictureEdit()
        Me.lblTouchNGo1 = New DevExpress.XtraEditors.LabelControl()
        Me.lblListType = New DevExpress.XtraEditors.LabelControl()
        Me.pnlButtonListing = New System.Windows.Forms.Panel()
        Me.SerialPort1 = New System.IO.Ports.SerialPort(Me.components)
        Me.tmTNGReload = New System.Windows.Forms.Timer(Me.components)
        Me.pnlTop.SuspendLayout()
        CType(Me.pnlLeft, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlLeft.SuspendLayout()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.Amount.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAccount.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtService.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtServiceProvider.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlTNGChkBalance.SuspendLayout()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        CType(Me.txtCardID.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCardBalance.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pnlRight, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlRight.SuspendLayout()
        CType(Me.pnlButtonListFrame, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlButtonListFrame.SuspendLayout()
        CType(Me.pnlFillInfo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlFillInfo.SuspendLayout()
        CType(Me.txtProductCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAmount.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtReference1Conf.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtReference4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtReference3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtReference2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtReference1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pnlRightContainer, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlRightContainer.SuspendLayout()
        CType(Me.pnlRightContainerTitle, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlRightContainerTitle.SuspendLayout()
        Me.pnlTouchNGoStatus.SuspendLayout()
        CType(Me.picTNG.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pnlTop
        '
        Me.pnlTop.BackColor = System.Drawing.Color.FromArgb(CType(CType(11, Byte), Integer), CType(CType(41, Byte), Integer), CType(CType(101, Byte), Integer))
        Me.pnlTop.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pnlTop.Controls.Add(Me.btnClose)
        Me.pnlTop.Controls.Add(Me.Label1)
        Me.pnlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlTop.Location = New System.Drawing.Point(0, 0)
        Me.pnlTop.Name = "pnlTop"
        Me.pnlTop.Size = New System.Drawing.Size(1024, 71)
        Me.pnlTop.TabIndex = 43
        '
        'btnClose
        '
        Me.btnClose.Appearance.Font = New System.Drawing.Font("Tahoma", 24.0!)
        Me.btnClose.Appearance.ForeColor = System.Drawing.Color.White
        Me.btnClose.Appearance.Options.UseFont = True
        Me.btnClose.Appearance.Options.UseForeColor = True
        Me.btnClose.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnClose.ImageOptions.Image = My.Resources.Resources.iconclose
        Me.btnClose.ImageOptions.ImageToTextAlignment = DevExpress.XtraEditors.ImageAlignToText.BottomCenter
        Me.btnClose.Location = New System.Drawing.Point(949, 0)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.btnClose.Size = New System.Drawing.Size(75, 71)
        Me.btnClose.TabIndex = 130
        Me.btnClose.ToolTip = "Close (Esc)"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(34, 19)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(391, 38)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Razer Merchant Service"
        '
        'pnlLeft
        '
        Me.pnlLeft.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pnlLeft.Controls.Add(Me.btnCheckBalance)
        Me.pnlLeft.Controls.Add(Me.PanelControl2)
        Me.pnlLeft.Controls.Add(Me.PanelControl1)
        Me.pnlLeft.Controls.Add(Me.btnPayment)
        Me.pnlLeft.Controls.Add(Me.Amount)
        Me.pnlLeft.Controls.Add(Me.txtAccount)
        Me.pnlLeft.Controls.Add(Me.txtService)
        Me.pnlLeft.Controls.Add(Me.txtServiceProvider)
        Me.pnlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.pnlLeft.Location = New System.Drawing.Point(0, 71)
        Me.pnlLeft.Name = "pnlLeft"
        Me.pnlLeft.Size = New System.Drawing.Size(321, 697)
        Me.pnlLeft.TabIndex = 44
        '
        'btnCheckBalance
        '
        Me.btnCheckBalance.Location = New System.Drawing.Point(76, 404)
        Me.btnCheckBalance.Name = "btnCheckBalance"
        Me.btnCheckBalance.Size = New System.Drawing.Size(131, 23)
        Me.btnCheckBalance.TabIndex = 8
        Me.btnCheckBalance.Text = "Process SAM Marries"
        Me.btnCheckBalance.Visible = False
        '
        'PanelControl2
        '
        Me.PanelControl2.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl2.Controls.Add(Me.txtCash)
        Me.PanelControl2.Controls.Add(Me.txtChange)
        Me.PanelControl2.Controls.Add(Me.lblChange)
        Me.PanelControl2.Controls.Add(Me.lblCash)
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl2.Location = New System.Drawing.Point(0, 501)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(321, 116)
        Me.PanelControl2.TabIndex = 7
        '
        'txtCash
        '
        Me.txtCash.Appearance.BackColor = System.Drawing.Color.White
        Me.txtCash.Appearance.Font = New System.Drawing.Font("Tahoma", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCash.Appearance.Options.UseBackColor = True
        Me.txtCash.Appearance.Options.UseFont = True
        Me.txtCash.Appearance.Options.UseTextOptions = True
        Me.txtCash.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtCash.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.txtCash.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.txtCash.Location = New System.Drawing.Point(93, 20)
        Me.txtCash.Name = "txtCash"
        Me.txtCash.Size = New System.Drawing.Size(213, 39)
        Me.txtCash.TabIndex = 3
        '
        'txtChange
        '
        Me.txtChange.Appearance.BackColor = System.Drawing.Color.White
        Me.txtChange.Appearance.Font = New System.Drawing.Font("Tahoma", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtChange.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(31, Byte), Integer), CType(CType(91, Byte), Integer), CType(CType(213, Byte), Integer))
        Me.txtChange.Appearance.Options.UseBackColor = True
        Me.txtChange.Appearance.Options.UseFont = True
        Me.txtChange.Appearance.Options.UseForeColor = True
        Me.txtChange.Appearance.Options.UseTextOptions = True
        Me.txtChange.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtChange.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.txtChange.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.txtChange.Location = New System.Drawing.Point(93, 66)
        Me.txtChange.Name = "txtChange"
        Me.txtChange.Size = New System.Drawing.Size(213, 39)
        Me.txtChange.TabIndex = 2
        '
        'lblChange
        '
        Me.lblChange.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblChange.Appearance.Options.UseFont = True
        Me.lblChange.Location = New System.Drawing.Point(9, 71)
        Me.lblChange.Name = "lblChange"
        Me.lblChange.Size = New System.Drawing.Size(64, 23)
        Me.lblChange.TabIndex = 1
        Me.lblChange.Text = "Change"
        '
        'lblCash
        '
        Me.lblCash.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCash.Appearance.Options.UseFont = True
        Me.lblCash.Location = New System.Drawing.Point(9, 25)
        Me.lblCash.Name = "lblCash"
        Me.lblCash.Size = New System.Drawing.Size(40, 23)
        Me.lblCash.TabIndex = 0
        Me.lblCash.Text = "Cash"
        '
        'PanelControl1
        '
        Me.PanelControl1.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.PanelControl1.Appearance.Options.UseBackColor = True
        Me.PanelControl1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl1.Controls.Add(Me.LabelControl1)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl1.Location = New System.Drawing.Point(0, 617)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(321, 80)
        Me.PanelControl1.TabIndex = 6
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(12, 14)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(108, 52)
        Me.LabelControl1.TabIndex = 0
        Me.LabelControl1.Text = "CASH Only" &Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"No Regular Member" &Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"No Voucher / Coupon" &Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"No Refund / Exchange"
        '
        'btnPayment
        '
        Me.btnPayment.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(91, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnPayment.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPayment.Appearance.Options.UseBackColor = True
        Me.btnPayment.Appearance.Options.UseFont = True
        Me.btnPayment.Enabled = False
        Me.btnPayment.Location = New System.Drawing.Point(40, 280)
        Me.btnPayment.Name = "btnPayment"
        Me.btnPayment.Size = New System.Drawing.Size(251, 52)
        Me.btnPayment.TabIndex = 5
        Me.btnPayment.Text = "Pay [F9]"
        '
        'Amount
        '
        Me.Amount.Location = New System.Drawing.Point(40, 192)
        Me.Amount.Name = "Amount"
        Me.Amount.Properties.AdvancedModeOptions.Label = "Amount"
        Me.Amount.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Amount.Properties.Appearance.Options.UseFont = True
        Me.Amount.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.Amount.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.Amount.Properties.MaskSettings.Set("mask", "f")
        Me.Amount.Properties.ReadOnly = True
        Me.Amount.Properties.UseAdvancedMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.Amount.Properties.UseMaskAsDisplayFormat = True
        Me.Amount.Properties.UseReadOnlyAppearance = False
        Me.Amount.Size = New System.Drawing.Size(251, 74)
        Me.Amount.TabIndex = 4
        '
        'txtAccount
        '
        Me.txtAccount.Location = New System.Drawing.Point(40, 140)
        Me.txtAccount.Name = "txtAccount"
        Me.txtAccount.Properties.AdvancedModeOptions.Label = "Account"
        Me.txtAccount.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAccount.Properties.Appearance.Options.UseFont = True
        Me.txtAccount.Properties.ReadOnly = True
        Me.txtAccount.Properties.UseAdvancedMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.txtAccount.Properties.UseReadOnlyAppearance = False
        Me.txtAccount.Size = New System.Drawing.Size(251, 46)
        Me.txtAccount.TabIndex = 3
        '
        'txtService
        '
        Me.txtService.Location = New System.Drawing.Point(40, 34)
        Me.txtService.Name = "txtService"
        Me.txtService.Properties.AdvancedModeOptions.Label = "Service "
        Me.txtService.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtService.Properties.Appearance.Options.UseFont = True
        Me.txtService.Properties.ReadOnly = True
        Me.txtService.Properties.UseAdvancedMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.txtService.Properties.UseReadOnlyAppearance = False
        Me.txtService.Size = New System.Drawing.Size(251, 46)
        Me.txtService.TabIndex = 1
        '
        'txtServiceProvider
        '
        Me.txtServiceProvider.Location = New System.Drawing.Point(40, 88)
        Me.txtServiceProvider.Name = "txtServiceProvider"
        Me.txtServiceProvider.Properties.AdvancedModeOptions.Label = "Service Provider"
        Me.txtServiceProvider.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtServiceProvider.Properties.Appearance.Options.UseFont = True
        Me.txtServiceProvider.Properties.ReadOnly = True
        Me.txtServiceProvider.Properties.UseAdvancedMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.txtServiceProvider.Properties.UseReadOnlyAppearance = False
        Me.txtServiceProvider.Size = New System.Drawing.Size(251, 46)
        Me.txtServiceProvider.TabIndex = 0
        '
        'pnlTNGChkBalance
        '
        Me.pnlTNGChkBalance.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlTNGChkBalance.BackColor = System.Drawing.Color.FromArgb(CType(CType(175, Byte), Integer), CType(CType(187, Byte), Integer), CType(CType(213, Byte), Integer))
        Me.pnlTNGChkBalance.Controls.Add(Me.PanelControl3)
        Me.pnlTNGChkBalance.Location = New System.Drawing.Point(381, 39)
        Me.pnlTNGChkBalance.Name = "pnlTNGChkBalance"
        Me.pnlTNGChkBalance.Padding = New System.Windows.Forms.Padding(3)
        Me.pnlTNGChkBalance.Size = New System.Drawing.Size(311, 198)
        Me.pnlTNGChkBalance.TabIndex = 9
        '
        'PanelControl3
        '
        Me.PanelControl3.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.PanelControl3.Appearance.Options.UseBackColor = True
        Me.PanelControl3.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl3.Controls.Add(Me.btnChkBalance)
        Me.PanelControl3.Controls.Add(Me.btnCloseChkBalance)
        Me.PanelControl3.Controls.Add(Me.txtCardID)
        Me.PanelControl3.Controls.Add(Me.txtCardBalance)
        Me.PanelControl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl3.Location = New System.Drawing.Point(3, 3)
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(305, 192)
        Me.PanelControl3.TabIndex = 13
        '
        'btnChkBalance
        '
        Me.btnChkBalance.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(91, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnChkBalance.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnChkBalance.Appearance.Options.UseBackColor = True
        Me.btnChkBalance.Appearance.Options.UseFont = True
        Me.btnChkBalance.Location = New System.Drawing.Point(12, 11)
        Me.btnChkBalance.Name = "btnChkBalance"
        Me.btnChkBalance.Size = New System.Drawing.Size(229, 37)
        Me.btnChkBalance.TabIndex = 3
        Me.btnChkBalance.Text = "Check TouchNGo Card Balance"
        '
        'btnCloseChkBalance
        '
        Me.btnCloseChkBalance.Appearance.BorderColor = System.Drawing.Color.White
        Me.btnCloseChkBalance.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCloseChkBalance.Appearance.Options.UseBorderColor = True
        Me.btnCloseChkBalance.Appearance.Options.UseFont = True
        Me.btnCloseChkBalance.Location = New System.Drawing.Point(255, 13)
        Me.btnCloseChkBalance.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnCloseChkBalance.Name = "btnCloseChkBalance"
        Me.btnCloseChkBalance.ShowFocusRectangle = DevExpress.Utils.DefaultBoolean.[False]
        Me.btnCloseChkBalance.Size = New System.Drawing.Size(37, 37)
        Me.btnCloseChkBalance.TabIndex = 2
        Me.btnCloseChkBalance.Text = "X"
        '
        'txtCardID
        '
        Me.txtCardID.Location = New System.Drawing.Point(12, 56)
        Me.txtCardID.Name = "txtCardID"
        Me.txtCardID.Properties.AdvancedModeOptions.Label = "Card ID"
        Me.txtCardID.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCardID.Properties.Appearance.Options.UseFont = True
        Me.txtCardID.Properties.ReadOnly = True
        Me.txtCardID.Properties.UseAdvancedMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.txtCardID.Properties.UseReadOnlyAppearance = False
        Me.txtCardID.Size = New System.Drawing.Size(280, 54)
        Me.txtCardID.TabIndex = 0
        '
        'txtCardBalance
        '
        Me.txtCardBalance.Location = New System.Drawing.Point(12, 123)
        Me.txtCardBalance.Name = "txtCardBalance"
        Me.txtCardBalance.Properties.AdvancedModeOptions.Label = "Card Balance"
        Me.txtCardBalance.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCardBalance.Properties.Appearance.Options.UseFont = True
        Me.txtCardBalance.Properties.ReadOnly = True
        Me.txtCardBalance.Properties.UseAdvancedMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.txtCardBalance.Properties.UseReadOnlyAppearance = False
        Me.txtCardBalance.Size = New System.Drawing.Size(280, 54)
        Me.txtCardBalance.TabIndex = 1
        '
        'pnlRight
        '
        Me.pnlRight.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pnlRight.Controls.Add(Me.pnlButtonListFrame)
        Me.pnlRight.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlRight.Location = New System.Drawing.Point(321, 71)
        Me.pnlRight.Name = "pnlRight"
        Me.pnlRight.Size = New System.Drawing.Size(703, 697)
        Me.pnlRight.TabIndex = 45
        '
        'pnlButtonListFrame
        '
        Me.pnlButtonListFrame.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pnlButtonListFrame.Controls.Add(Me.pnlButtonListing2)
        Me.pnlButtonListFrame.Controls.Add(Me.pnlTNGChkBalance)
        Me.pnlButtonListFrame.Controls.Add(Me.pnlFillInfo)
        Me.pnlButtonListFrame.Controls.Add(Me.pnlRightContainer)
        Me.pnlButtonListFrame.Controls.Add(Me.pnlTouchNGoStatus)
        Me.pnlButtonListFrame.Controls.Add(Me.lblListType)
        Me.pnlButtonListFrame.Controls.Add(Me.pnlButtonListing)
        Me.pnlButtonListFrame.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlButtonListFrame.Location = New System.Drawing.Point(0, 0)
        Me.pnlButtonListFrame.Name = "pnlButtonListFrame"
        Me.pnlButtonListFrame.Padding = New System.Windows.Forms.Padding(10, 40, 10, 10)
        Me.pnlButtonListFrame.Size = New System.Drawing.Size(703, 697)
        Me.pnlButtonListFrame.TabIndex = 0
        '
        'pnlButtonListing2
        '
        Me.pnlButtonListing2.AutoScroll = True
        Me.pnlButtonListing2.BackColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(233, Byte), Integer))
        Me.pnlButtonListing2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlButtonListing2.Location = New System.Drawing.Point(129, 40)
        Me.pnlButtonListing2.Name = "pnlButtonListing2"
        Me.pnlButtonListing2.Size = New System.Drawing.Size(251, 647)
        Me.pnlButtonListing2.TabIndex = 3
        '
        'pnlFillInfo
        '
        Me.pnlFillInfo.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlFillInfo.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pnlFillInfo.Controls.Add(Me.txtProductCode)
        Me.pnlFillInfo.Controls.Add(Me.LabelControl3)
        Me.pnlFillInfo.Controls.Add(Me.LabelControl2)
        Me.pnlFillInfo.Controls.Add(Me.lblMaxAmount)
        Me.pnlFillInfo.Controls.Add(Me.lblMinAmount)
        Me.pnlFillInfo.Controls.Add(Me.txtAmount)
        Me.pnlFillInfo.Controls.Add(Me.btnVerify)
        Me.pnlFillInfo.Controls.Add(Me.txtReference1Conf)
        Me.pnlFillInfo.Controls.Add(Me.txtReference4)
        Me.pnlFillInfo.Controls.Add(Me.txtReference3)
        Me.pnlFillInfo.Controls.Add(Me.txtReference2)
        Me.pnlFillInfo.Controls.Add(Me.txtReference1)
        Me.pnlFillInfo.Controls.Add(Me.btnCancelBiller)
        Me.pnlFillInfo.Location = New System.Drawing.Point(380, 39)
        Me.pnlFillInfo.Name = "pnlFillInfo"
        Me.pnlFillInfo.Size = New System.Drawing.Size(313, 647)
        Me.pnlFillInfo.TabIndex = 0
        '
        'txtProductCode
        '
        Me.txtProductCode.Location = New System.Drawing.Point(31, 50)
        Me.txtProductCode.Name = "txtProductCode"
        Me.txtProductCode.Properties.AdvancedModeOptions.Label = " Product "
        Me.txtProductCode.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtProductCode.Properties.Appearance.Options.UseFont = True
        Me.txtProductCode.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.txtProductCode.Properties.UseAdvancedMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.txtProductCode.Size = New System.Drawing.Size(256, 44)
        Me.txtProductCode.TabIndex = 13
        '
        'LabelControl3
        '
        Me.LabelControl3.Location = New System.Drawing.Point(260, 486)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(27, 13)
        Me.LabelControl3.TabIndex = 12
        Me.LabelControl3.Text = "Max :"
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(31, 486)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(23, 13)
        Me.LabelControl2.TabIndex = 11
        Me.LabelControl2.Text = "Min :"
        '
        'lblMaxAmount
        '
        Me.lblMaxAmount.Appearance.Options.UseTextOptions = True
        Me.lblMaxAmount.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblMaxAmount.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblMaxAmount.Location = New System.Drawing.Point(232, 505)
        Me.lblMaxAmount.Name = "lblMaxAmount"
        Me.lblMaxAmount.Size = New System.Drawing.Size(55, 13)
        Me.lblMaxAmount.TabIndex = 10
        Me.lblMaxAmount.Text = " 999999.00"
        '
        'lblMinAmount
        '
        Me.lblMinAmount.Appearance.Options.UseTextOptions = True
        Me.lblMinAmount.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.lblMinAmount.Location = New System.Drawing.Point(31, 505)
        Me.lblMinAmount.Name = "lblMinAmount"
        Me.lblMinAmount.Size = New System.Drawing.Size(28, 13)
        Me.lblMinAmount.TabIndex = 9
        Me.lblMinAmount.Text = "00.01"
        '
        'txtAmount
        '
        Me.txtAmount.Location = New System.Drawing.Point(31, 439)
        Me.txtAmount.Name = "txtAmount"
        Me.txtAmount.Properties.AdvancedModeOptions.Label = "Amount*"
        Me.txtAmount.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAmount.Properties.Appearance.Options.UseFont = True
        Me.txtAmount.Properties.UseAdvancedMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.txtAmount.Size = New System.Drawing.Size(256, 46)
        Me.txtAmount.TabIndex = 8
        '
        'btnVerify
        '
        Me.btnVerify.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(91, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnVerify.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnVerify.Appearance.Options.UseBackColor = True
        Me.btnVerify.Appearance.Options.UseFont = True
        Me.btnVerify.Location = New System.Drawing.Point(31, 577)
        Me.btnVerify.Name = "btnVerify"
        Me.btnVerify.Size = New System.Drawing.Size(264, 50)
        Me.btnVerify.TabIndex = 7
        Me.btnVerify.Text = "Verify Info"
        '
        'txtReference1Conf
        '
        Me.txtReference1Conf.Location = New System.Drawing.Point(31, 178)
        Me.txtReference1Conf.Name = "txtReference1Conf"
        Me.txtReference1Conf.Properties.AdvancedModeOptions.Label = " "
        Me.txtReference1Conf.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtReference1Conf.Properties.Appearance.Options.UseFont = True
        Me.txtReference1Conf.Properties.UseAdvancedMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.txtReference1Conf.Size = New System.Drawing.Size(256, 46)
        Me.txtReference1Conf.TabIndex = 6
        '
        'txtReference4
        '
        Me.txtReference4.Enabled = False
        Me.txtReference4.Location = New System.Drawing.Point(31, 376)
        Me.txtReference4.Name = "txtReference4"
        Me.txtReference4.Properties.AdvancedModeOptions.Label = " "
        Me.txtReference4.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtReference4.Properties.Appearance.Options.UseFont = True
        Me.txtReference4.Properties.UseAdvancedMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.txtReference4.Size = New System.Drawing.Size(256, 46)
        Me.txtReference4.TabIndex = 5
        '
        'txtReference3
        '
        Me.txtReference3.Enabled = False
        Me.txtReference3.Location = New System.Drawing.Point(31, 308)
        Me.txtReference3.Name = "txtReference3"
        Me.txtReference3.Properties.AdvancedModeOptions.Label = " "
        Me.txtReference3.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtReference3.Properties.Appearance.Options.UseFont = True
        Me.txtReference3.Properties.UseAdvancedMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.txtReference3.Size = New System.Drawing.Size(256, 46)
        Me.txtReference3.TabIndex = 4
        '
        'txtReference2
        '
        Me.txtReference2.Enabled = False
        Me.txtReference2.Location = New System.Drawing.Point(31, 244)
        Me.txtReference2.Name = "txtReference2"
        Me.txtReference2.Properties.AdvancedModeOptions.Label = " "
        Me.txtReference2.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtReference2.Properties.Appearance.Options.UseFont = True
        Me.txtReference2.Properties.UseAdvancedMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.txtReference2.Size = New System.Drawing.Size(256, 46)
        Me.txtReference2.TabIndex = 3
        '
        'txtReference1
        '
        Me.txtReference1.Location = New System.Drawing.Point(31, 114)
        Me.txtReference1.Name = "txtReference1"
        Me.txtReference1.Properties.AdvancedModeOptions.Label = " "
        Me.txtReference1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtReference1.Properties.Appearance.Options.UseFont = True
        Me.txtReference1.Properties.UseAdvancedMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.txtReference1.Size = New System.Drawing.Size(256, 46)
        Me.txtReference1.TabIndex = 2
        '
        'btnCancelBiller
        '
        Me.btnCancelBiller.Appearance.BorderColor = System.Drawing.Color.White
        Me.btnCancelBiller.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCancelBiller.Appearance.Options.UseBorderColor = True
        Me.btnCancelBiller.Appearance.Options.UseFont = True
        Me.btnCancelBiller.Location = New System.Drawing.Point(258, 7)
        Me.btnCancelBiller.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnCancelBiller.Name = "btnCancelBiller"
        Me.btnCancelBiller.ShowFocusRectangle = DevExpress.Utils.DefaultBoolean.[False]
        Me.btnCancelBiller.Size = New System.Drawing.Size(37, 37)
        Me.btnCancelBiller.TabIndex = 0
        Me.btnCancelBiller.Text = "X"
        '
        'pnlRightContainer
        '
        Me.pnlRightContainer.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pnlRightContainer.Controls.Add(Me.pnlButtonListing3)
        Me.pnlRightContainer.Controls.Add(Me.pnlRightContainerTitle)
        Me.pnlRightContainer.Dock = System.Windows.Forms.DockStyle.Right
        Me.pnlRightContainer.Location = New System.Drawing.Point(380, 40)
        Me.pnlRightContainer.Name = "pnlRightContainer"
        Me.pnlRightContainer.Size = New System.Drawing.Size(313, 647)
        Me.pnlRightContainer.TabIndex = 13
        Me.pnlRightContainer.Visible = False
        '
        'pnlButtonListing3
        '
        Me.pnlButtonListing3.AutoScroll = True
        Me.pnlButtonListing3.BackColor = System.Drawing.Color.White
        Me.pnlButtonListing3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlButtonListing3.Location = New System.Drawing.Point(0, 48)
        Me.pnlButtonListing3.Name = "pnlButtonListing3"
        Me.pnlButtonListing3.Size = New System.Drawing.Size(313, 599)
        Me.pnlButtonListing3.TabIndex = 1
        '
        'pnlRightContainerTitle
        '
        Me.pnlRightContainerTitle.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pnlRightContainerTitle.Controls.Add(Me.lblRightTitle)
        Me.pnlRightContainerTitle.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlRightContainerTitle.Location = New System.Drawing.Point(0, 0)
        Me.pnlRightContainerTitle.Name = "pnlRightContainerTitle"
        Me.pnlRightContainerTitle.Size = New System.Drawing.Size(313, 48)
        Me.pnlRightContainerTitle.TabIndex = 2
        Me.pnlRightContainerTitle.Visible = False
        '
        'lblRightTitle
        '
        Me.lblRightTitle.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold)
        Me.lblRightTitle.Appearance.Options.UseFont = True
        Me.lblRightTitle.Location = New System.Drawing.Point(19, 12)
        Me.lblRightTitle.Name = "lblRightTitle"
        Me.lblRightTitle.Size = New System.Drawing.Size(61, 23)
        Me.lblRightTitle.TabIndex = 0
        Me.lblRightTitle.Text = "Title 1"
        '
        'pnlTouchNGoStatus
        '
        Me.pnlTouchNGoStatus.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlTouchNGoStatus.Controls.Add(Me.picTNG)
        Me.pnlTouchNGoStatus.Controls.Add(Me.lblTouchNGo1)
        Me.pnlTouchNGoStatus.Location = New System.Drawing.Point(534, 1)
        Me.pnlTouchNGoStatus.Name = "pnlTouchNGoStatus"
        Me.pnlTouchNGoStatus.Size = New System.Drawing.Size(168, 37)
        Me.pnlTouchNGoStatus.TabIndex = 12
        '
        'picTNG
        '
        Me.picTNG.EditValue = My.Resources.Resources.icons8_Offline_50
        Me.picTNG.Location = New System.Drawing.Point(117, 4)
        Me.picTNG.MaximumSize = New System.Drawing.Size(30, 30)
        Me.picTNG.Name = "picTNG"
        Me.picTNG.Properties.AllowZoom = DevExpress.Utils.DefaultBoolean.[True]
        Me.picTNG.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.picTNG.Properties.Appearance.Options.UseBackColor = True
        Me.picTNG.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.picTNG.Properties.ShowCameraMenuItem = DevExpress.XtraEditors.Controls.CameraMenuItemVisibility.Auto
        Me.picTNG.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Zoom
        Me.picTNG.Size = New System.Drawing.Size(30, 29)
        Me.picTNG.TabIndex = 11
        '
        'lblTouchNGo1
        '
        Me.lblTouchNGo1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblTouchNGo1.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTouchNGo1.Appearance.Options.UseFont = True
        Me.lblTouchNGo1.Appearance.Options.UseTextOptions = True
        Me.lblTouchNGo1.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblTouchNGo1.Location = New System.Drawing.Point(10, 10)
        Me.lblTouchNGo1.Name = "lblTouchNGo1"
        Me.lblTouchNGo1.Size = New System.Drawing.Size(104, 19)
        Me.lblTouchNGo1.TabIndex = 10
        Me.lblTouchNGo1.Text = "Not Connected"
        '
        'lblListType
        '
        Me.lblListType.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblListType.Appearance.Options.UseFont = True
        Me.lblListType.Location = New System.Drawing.Point(13, 8)
        Me.lblListType.Name = "lblListType"
        Me.lblListType.Size = New System.Drawing.Size(79, 23)
        Me.lblListType.TabIndex = 1
        Me.lblListType.Text = "Services"
        '
        'pnlButtonListing
        '
        Me.pnlButtonListing.AutoScroll = True
        Me.pnlButtonListing.BackColor = System.Drawing.Color.FromArgb(CType(CType(175, Byte), Integer), CType(CType(187, Byte), Integer), CType(CType(213, Byte), Integer))
        Me.pnlButtonListing.Dock = System.Windows.Forms.DockStyle.Left
        Me.pnlButtonListing.Location = New System.Drawing.Point(10, 40)
        Me.pnlButtonListing.Name = "pnlButtonListing"
        Me.pnlButtonListing.Size = New System.Drawing.Size(119, 647)
        Me.pnlButtonListing.TabIndex = 0
        '
        'SerialPort1
        '
        Me.SerialPort1.BaudRate = 115200
        '
        'tmTNGReload
        '
        Me.tmTNGReload.Interval = 1000
        '
        'frmSmartRMSList
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1024, 768)
        Me.Controls.Add(Me.pnlRight)
        Me.Controls.Add(Me.pnlLeft)
        Me.Controls.Add(Me.pnlTop)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.KeyPreview = True
        Me.Name = "frmSmartRMSList"
        Me.ShowInTaskbar = False
        Me.Text = "frmSmartRMSList"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.pnlTop.ResumeLayout(False)
        Me.pnlTop.PerformLayout()
        CType(Me.pnlLeft, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlLeft.ResumeLayout(False)
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        Me.PanelControl2.PerformLayout()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.PanelControl1.PerformLayout()
        CType(Me.Amount.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAccount.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtService.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtServiceProvider.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlTNGChkBalance.ResumeLayout(False)
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        CType(Me.txtCardID.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCardBalance.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pnlRight, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlRight.ResumeLayout(False)
        CType(Me.pnlButtonListFrame, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlButtonListFrame.ResumeLayout(False)
        Me.pnlButtonListFrame.PerformLayout()
        CType(Me.pnlFillInfo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlFillInfo.ResumeLayout(False)
        Me.pnlFillInfo.PerformLayout()
        CType(Me.txtProductCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAmount.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtReference1Conf.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtReference4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtReference3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtReference2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtReference1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pnlRightContainer, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlRightContainer.ResumeLayout(False)
        CType(Me.pnlRightContainerTitle, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlRightContainerTitle.ResumeLayout(False)
        Me.pnlRightContainerTitle.PerformLayout()
        Me.pnlTouchNGoStatus.ResumeLayout(False)
        Me.pnlTouchNGoStatus.PerformLayout()
        CType(Me.picTNG.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
