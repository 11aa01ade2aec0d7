Partial Class frmIncardCustomer
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmIncardCustomer))
        Me.lblName = New DevExpress.XtraEditors.LabelControl()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ToolStripMain = New System.Windows.Forms.ToolStrip()
        Me.btnClose = New System.Windows.Forms.ToolStripButton()
        Me.txtCardNo = New DevExpress.XtraEditors.TextEdit()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.btnKeyboard = New DevExpress.XtraEditors.LabelControl()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.btnChangeCardNo = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.lblInCardMode = New DevExpress.XtraEditors.LabelControl()
        Me.tmInternet = New System.Windows.Forms.Timer(Me.components)
        Me.StampTimer = New System.Windows.Forms.Timer(Me.components)
        Me.dsMember = New System.Data.DataSet()
        Me.dtMember = New System.Data.DataTable()
        Me.DataColumn1 = New System.Data.DataColumn()
        Me.DataColumn2 = New System.Data.DataColumn()
        Me.DataColumn3 = New System.Data.DataColumn()
        Me.DataColumn4 = New System.Data.DataColumn()
        Me.DataColumn5 = New System.Data.DataColumn()
        Me.DataColumn6 = New System.Data.DataColumn()
        Me.DataColumn7 = New System.Data.DataColumn()
        Me.DataColumn8 = New System.Data.DataColumn()
        Me.DataColumn9 = New System.Data.DataColumn()
        Me.DataColumn10 = New System.Data.DataColumn()
        Me.DataColumn11 = New System.Data.DataColumn()
        Me.DataColumn12 = New System.Data.DataColumn()
        Me.DataColumn13 = New System.Data.DataColumn()
        Me.DataColumn14 = New System.Data.DataColumn()
        Me.DataColumn15 = New System.Data.DataColumn()
        Me.DataColumn16 = New System.Data.DataColumn()
        Me.DataColumn17 = New System.Data.DataColumn()
        Me.DataColumn20 = New System.Data.DataColumn()
        Me.DataColumn21 = New System.Data.DataColumn()
        Me.DataColumn22 = New System.Data.DataColumn()
        Me.DataColumn23 = New System.Data.DataColumn()
        Me.DataColumn24 = New System.Data.DataColumn()
        Me.DataColumn25 = New System.Data.DataColumn()
        Me.DataColumn26 = New System.Data.DataColumn()
        Me.DataColumn27 = New System.Data.DataColumn()
        Me.DataColumn28 = New System.Data.DataColumn()
        Me.DataColumn29 = New System.Data.DataColumn()
        Me.DataColumn30 = New System.Data.DataColumn()
        Me.DataColumn31 = New System.Data.DataColumn()
        Me.DataColumn32 = New System.Data.DataColumn()
        Me.DataColumn33 = New System.Data.DataColumn()
        Me.DataColumn34 = New System.Data.DataColumn()
        Me.DataColumn35 = New System.Data.DataColumn()
        Me.DataColumn36 = New System.Data.DataColumn()
        Me.DataColumn37 = New System.Data.DataColumn()
        Me.DataColumn18 = New System.Data.DataColumn()
        Me.DataColumn19 = New System.Data.DataColumn()
        Me.DataColumn38 = New System.Data.DataColumn()
        Me.DataColumn39 = New System.Data.DataColumn()
        Me.DataColumn40 = New System.Data.DataColumn()
        Me.DataColumn41 = New System.Data.DataColumn()
        Me.DataColumn42 = New System.Data.DataColumn()
        Me.DataColumn43 = New System.Data.DataColumn()
        Me.DataColumn44 = New System.Data.DataColumn()
        Me.DataColumn45 = New System.Data.DataColumn()
        Me.DataColumn46 = New System.Data.DataColumn()
        Me.TimerVoucher = New System.Windows.Forms.Timer(Me.components)
        Me.btnLastTrxINCardNo = New System.Windows.Forms.Button()
        Me.btnCardRegistration = New DevExpress.XtraEditors.SimpleButton()
        Me.btnCardRenew = New DevExpress.XtraEditors.SimpleButton()
        Me.lblCardNo = New DevExpress.XtraEditors.LabelControl()
        Me.SeparatorControl1 = New DevExpress.XtraEditors.SeparatorControl()
        Me.btnActivationSlip = New DevExpress.XtraEditors.SimpleButton()
        Me.btnVoucher = New DevExpress.XtraEditors.SimpleButton()
        Me.cboSearchType = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.lsbReader = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.btnSearch2 = New DevExpress.XtraEditors.SimpleButton()
        Me.btnReadMyKad = New DevExpress.XtraEditors.SimpleButton()
        Me.pnlBottom = New DevExpress.XtraEditors.PanelControl()
        Me.btnPointHistory = New DevExpress.XtraEditors.SimpleButton()
        Me.btnUpdateEmail = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSalesRecord = New DevExpress.XtraEditors.SimpleButton()
        Me.btnCheckCardBalance = New DevExpress.XtraEditors.SimpleButton()
        Me.btnIncardPointRedemption = New DevExpress.XtraEditors.SimpleButton()
        Me.btnStampRedeem = New DevExpress.XtraEditors.SimpleButton()
        Me.btnFullInfo = New DevExpress.XtraEditors.SimpleButton()
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl()
        Me.lblPMRLink = New DevExpress.XtraEditors.HyperlinkLabelControl()
        Me.fpnlVerifyStatus = New System.Windows.Forms.FlowLayoutPanel()
        Me.picBirthdayMonth = New DevExpress.XtraEditors.PictureEdit()
        Me.picVerify = New DevExpress.XtraEditors.PictureEdit()
        Me.lblVerifyText = New DevExpress.XtraEditors.LabelControl()
        Me.FlowLayoutPanel1 = New System.Windows.Forms.FlowLayoutPanel()
        Me.lblSalutation = New DevExpress.XtraEditors.LabelControl()
        Me.lblLastName = New DevExpress.XtraEditors.LabelControl()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.lblRemark = New DevExpress.XtraEditors.MemoEdit()
        Me.lblPackage = New DevExpress.XtraEditors.TextEdit()
        Me.lblIDNO = New DevExpress.XtraEditors.TextEdit()
        Me.lblRegisteredOutlet = New DevExpress.XtraEditors.TextEdit()
        Me.lblExpiryDate = New DevExpress.XtraEditors.TextEdit()
        Me.SeparatorControl7 = New DevExpress.XtraEditors.SeparatorControl()
        Me.PnlLeft = New DevExpress.XtraEditors.PanelControl()
        Me.pnlCenter = New DevExpress.XtraEditors.PanelControl()
        Me.btnVerifyMember = New System.Windows.Forms.Button()
        Me.ToolStripMain.SuspendLayout()
        CType(Me.txtCardNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsMember, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtMember, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SeparatorControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboSearchType.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lsbReader.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pnlBottom, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlBottom.SuspendLayout()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        Me.fpnlVerifyStatus.SuspendLayout()
        CType(Me.picBirthdayMonth.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picVerify.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FlowLayoutPanel1.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblRemark.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblPackage.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblIDNO.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblRegisteredOutlet.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblExpiryDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SeparatorControl7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PnlLeft, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PnlLeft.SuspendLayout()
        CType(Me.pnlCenter, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlCenter.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblName
        '
        Me.lblName.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblName.Appearance.Options.UseFont = True
        Me.lblName.Location = New System.Drawing.Point(9, 3)
        Me.lblName.Name = "lblName"
        Me.lblName.Size = New System.Drawing.Size(0, 19)
        Me.lblName.TabIndex = 37
        Me.lblName.UseMnemonic = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label1.Font = New System.Drawing.Font("Arial", 24.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(109, 20)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(257, 38)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Bluefield Member"
        '
        'ToolStripMain
        '
        Me.ToolStripMain.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ToolStripMain.Dock = System.Windows.Forms.DockStyle.Right
        Me.ToolStripMain.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStripMain.ImageScalingSize = New System.Drawing.Size(48, 48)
        Me.ToolStripMain.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnClose})
        Me.ToolStripMain.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.HorizontalStackWithOverflow
        Me.ToolStripMain.Location = New System.Drawing.Point(561, 0)
        Me.ToolStripMain.Name = "ToolStripMain"
        Me.ToolStripMain.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ToolStripMain.Size = New System.Drawing.Size(85, 80)
        Me.ToolStripMain.Stretch = True
        Me.ToolStripMain.TabIndex = 8
        Me.ToolStripMain.Text = "ToolStrip1"
        '
        'btnClose
        '
        Me.btnClose.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnClose.Image = CType(resources.GetObject("btnClose.Image"), System.Drawing.Image)
        Me.btnClose.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnClose.Margin = New System.Windows.Forms.Padding(20, 1, 10, 2)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(52, 77)
        Me.btnClose.Text = "Close"
        Me.btnClose.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnClose.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btnClose.ToolTipText = "Close (Esc)"
        '
        'txtCardNo
        '
        Me.txtCardNo.Location = New System.Drawing.Point(19, 124)
        Me.txtCardNo.Name = "txtCardNo"
        Me.txtCardNo.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtCardNo.Properties.Appearance.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCardNo.Properties.Appearance.Options.UseBackColor = True
        Me.txtCardNo.Properties.Appearance.Options.UseFont = True
        Me.txtCardNo.Properties.ContextImageOptions.Image = CType(resources.GetObject("txtCardNo.Properties.ContextImageOptions.Image"), System.Drawing.Image)
        Me.txtCardNo.Size = New System.Drawing.Size(414, 36)
        Me.txtCardNo.TabIndex = 0
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(11, Byte), Integer), CType(CType(41, Byte), Integer), CType(CType(101, Byte), Integer))
        Me.Panel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel1.Controls.Add(Me.btnKeyboard)
        Me.Panel1.Controls.Add(Me.ToolStripMain)
        Me.Panel1.Controls.Add(Me.PanelControl1)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(646, 80)
        Me.Panel1.TabIndex = 30
        '
        'btnKeyboard
        '
        Me.btnKeyboard.Appearance.ForeColor = System.Drawing.Color.White
        Me.btnKeyboard.Appearance.Options.UseForeColor = True
        Me.btnKeyboard.Appearance.Options.UseTextOptions = True
        Me.btnKeyboard.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnKeyboard.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Bottom
        Me.btnKeyboard.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.btnKeyboard.ImageAlignToText = DevExpress.XtraEditors.ImageAlignToText.TopCenter
        Me.btnKeyboard.ImageOptions.Image = CType(resources.GetObject("btnKeyboard.ImageOptions.Image"), System.Drawing.Image)
        Me.btnKeyboard.Location = New System.Drawing.Point(490, 12)
        Me.btnKeyboard.Name = "btnKeyboard"
        Me.btnKeyboard.Size = New System.Drawing.Size(72, 52)
        Me.btnKeyboard.TabIndex = 101
        Me.btnKeyboard.Text = "Keyboard"
        Me.btnKeyboard.ToolTip = "Keyboard (Ctl + B)"
        '
        'PanelControl1
        '
        Me.PanelControl1.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PanelControl1.Appearance.Options.UseBackColor = True
        Me.PanelControl1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl1.Controls.Add(Me.PictureBox1)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Left
        Me.PanelControl1.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(81, 80)
        Me.PanelControl1.TabIndex = 9
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox1.BackgroundImage = CType(resources.GetObject("PictureBox1.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox1.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox1.Margin = New System.Windows.Forms.Padding(2)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(81, 80)
        Me.PictureBox1.TabIndex = 13
        Me.PictureBox1.TabStop = False
        '
        'btnChangeCardNo
        '
        Me.btnChangeCardNo.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnChangeCardNo.Appearance.BackColor = System.Drawing.Color.White
        Me.btnChangeCardNo.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(222, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.btnChangeCardNo.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnChangeCardNo.Appearance.Options.UseBackColor = True
        Me.btnChangeCardNo.Appearance.Options.UseBorderColor = True
        Me.btnChangeCardNo.Appearance.Options.UseFont = True
        Me.btnChangeCardNo.Appearance.Options.UseTextOptions = True
        Me.btnChangeCardNo.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.btnChangeCardNo.ImageOptions.Image = CType(resources.GetObject("btnChangeCardNo.ImageOptions.Image"), System.Drawing.Image)
        Me.btnChangeCardNo.Location = New System.Drawing.Point(496, 420)
        Me.btnChangeCardNo.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.btnChangeCardNo.Name = "btnChangeCardNo"
        Me.btnChangeCardNo.Size = New System.Drawing.Size(124, 55)
        Me.btnChangeCardNo.TabIndex = 41
        Me.btnChangeCardNo.Text = "Clear Member"
        Me.btnChangeCardNo.Visible = False
        '
        'LabelControl6
        '
        Me.LabelControl6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl6.Appearance.Options.UseFont = True
        Me.LabelControl6.Location = New System.Drawing.Point(506, 13)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(52, 18)
        Me.LabelControl6.TabIndex = 44
        Me.LabelControl6.Text = "Mode : "
        '
        'lblInCardMode
        '
        Me.lblInCardMode.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblInCardMode.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInCardMode.Appearance.ForeColor = System.Drawing.Color.Green
        Me.lblInCardMode.Appearance.Options.UseFont = True
        Me.lblInCardMode.Appearance.Options.UseForeColor = True
        Me.lblInCardMode.Location = New System.Drawing.Point(561, 13)
        Me.lblInCardMode.Name = "lblInCardMode"
        Me.lblInCardMode.Size = New System.Drawing.Size(49, 19)
        Me.lblInCardMode.TabIndex = 45
        Me.lblInCardMode.Text = "Online"
        '
        'tmInternet
        '
        Me.tmInternet.Interval = 500
        '
        'StampTimer
        '
        Me.StampTimer.Interval = 800
        '
        'dsMember
        '
        Me.dsMember.DataSetName = "NewDataSet"
        Me.dsMember.Tables.AddRange(New System.Data.DataTable() {Me.dtMember})
        '
        'dtMember
        '
        Me.dtMember.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn1, Me.DataColumn2, Me.DataColumn3, Me.DataColumn4, Me.DataColumn5, Me.DataColumn6, Me.DataColumn7, Me.DataColumn8, Me.DataColumn9, Me.DataColumn10, Me.DataColumn11, Me.DataColumn12, Me.DataColumn13, Me.DataColumn14, Me.DataColumn15, Me.DataColumn16, Me.DataColumn17, Me.DataColumn20, Me.DataColumn21, Me.DataColumn22, Me.DataColumn23, Me.DataColumn24, Me.DataColumn25, Me.DataColumn26, Me.DataColumn27, Me.DataColumn28, Me.DataColumn29, Me.DataColumn30, Me.DataColumn31, Me.DataColumn32, Me.DataColumn33, Me.DataColumn34, Me.DataColumn35, Me.DataColumn36, Me.DataColumn37, Me.DataColumn18, Me.DataColumn19, Me.DataColumn38, Me.DataColumn39, Me.DataColumn40, Me.DataColumn41, Me.DataColumn42, Me.DataColumn43, Me.DataColumn44, Me.DataColumn45, Me.DataColumn46})
        Me.dtMember.TableName = "dtMember"
        '
        'DataColumn1
        '
        Me.DataColumn1.Caption = "InCard No"
        Me.DataColumn1.ColumnName = "CardNumber"
        '
        'DataColumn2
        '
        Me.DataColumn2.Caption = "Card Type"
        Me.DataColumn2.ColumnName = "CardType"
        '
        'DataColumn3
        '
        Me.DataColumn3.ColumnName = "Name"
        '
        'DataColumn4
        '
        Me.DataColumn4.Caption = "Email"
        Me.DataColumn4.ColumnName = "Username"
        '
        'DataColumn5
        '
        Me.DataColumn5.Caption = "ID No"
        Me.DataColumn5.ColumnName = "IDNo"
        '
        'DataColumn6
        '
        Me.DataColumn6.Caption = "Mobile No"
        Me.DataColumn6.ColumnName = "Mobile"
        '
        'DataColumn7
        '
        Me.DataColumn7.Caption = "Address 1"
        Me.DataColumn7.ColumnName = "Addr1"
        '
        'DataColumn8
        '
        Me.DataColumn8.Caption = "Address 2"
        Me.DataColumn8.ColumnName = "Addr2"
        '
        'DataColumn9
        '
        Me.DataColumn9.ColumnName = "Status"
        '
        'DataColumn10
        '
        Me.DataColumn10.ColumnName = "DOB"
        '
        'DataColumn11
        '
        Me.DataColumn11.Caption = "Registered Date"
        Me.DataColumn11.ColumnName = "RegDate"
        '
        'DataColumn12
        '
        Me.DataColumn12.Caption = "Registered Outlet ID"
        Me.DataColumn12.ColumnName = "RegOutletID"
        '
        'DataColumn13
        '
        Me.DataColumn13.Caption = "Registered Outlet"
        Me.DataColumn13.ColumnName = "RegOutlet"
        '
        'DataColumn14
        '
        Me.DataColumn14.Caption = "Expiry Date"
        Me.DataColumn14.ColumnName = "Expiry"
        '
        'DataColumn15
        '
        Me.DataColumn15.Caption = "Point Balance"
        Me.DataColumn15.ColumnName = "PtBal"
        '
        'DataColumn16
        '
        Me.DataColumn16.Caption = "Point Value Balance"
        Me.DataColumn16.ColumnName = "PtValBal"
        '
        'DataColumn17
        '
        Me.DataColumn17.Caption = "Credit Balance"
        Me.DataColumn17.ColumnName = "CreditBal"
        '
        'DataColumn20
        '
        Me.DataColumn20.Caption = "DOB Promo"
        Me.DataColumn20.ColumnName = "DOBPromo"
        '
        'DataColumn21
        '
        Me.DataColumn21.Caption = "Package"
        Me.DataColumn21.ColumnName = "PackageName"
        '
        'DataColumn22
        '
        Me.DataColumn22.Caption = "Package ID"
        Me.DataColumn22.ColumnName = "CardPackageID"
        '
        'DataColumn23
        '
        Me.DataColumn23.Caption = "Member Level"
        Me.DataColumn23.ColumnName = "MemberLvl"
        '
        'DataColumn24
        '
        Me.DataColumn24.Caption = "Discount Level"
        Me.DataColumn24.ColumnName = "DiscountLvl"
        '
        'DataColumn25
        '
        Me.DataColumn25.Caption = "Price Level"
        Me.DataColumn25.ColumnName = "PriceLvl"
        '
        'DataColumn26
        '
        Me.DataColumn26.Caption = "Owner ID"
        Me.DataColumn26.ColumnName = "OwnerID"
        '
        'DataColumn27
        '
        Me.DataColumn27.Caption = "Prepaid Active Card"
        Me.DataColumn27.ColumnName = "PreActiveCard"
        '
        'DataColumn28
        '
        Me.DataColumn28.Caption = "Self Register Pin"
        Me.DataColumn28.ColumnName = "SelfRegPin"
        '
        'DataColumn29
        '
        Me.DataColumn29.Caption = "Voucher Enable"
        Me.DataColumn29.ColumnName = "VoucherEn"
        '
        'DataColumn30
        '
        Me.DataColumn30.Caption = "Refer Enable"
        Me.DataColumn30.ColumnName = "ReferEn"
        '
        'DataColumn31
        '
        Me.DataColumn31.Caption = "Stamp Enable"
        Me.DataColumn31.ColumnName = "StampEn"
        '
        'DataColumn32
        '
        Me.DataColumn32.Caption = "Referrer Card No"
        Me.DataColumn32.ColumnName = "ReferrerCardNo"
        '
        'DataColumn33
        '
        Me.DataColumn33.ColumnName = "Remarks"
        '
        'DataColumn34
        '
        Me.DataColumn34.ColumnName = "Remarks2"
        '
        'DataColumn35
        '
        Me.DataColumn35.Caption = "Post Code"
        Me.DataColumn35.ColumnName = "Poskod"
        '
        'DataColumn36
        '
        Me.DataColumn36.ColumnName = "City"
        '
        'DataColumn37
        '
        Me.DataColumn37.ColumnName = "State"
        '
        'DataColumn18
        '
        Me.DataColumn18.ColumnName = "CardPinEn"
        '
        'DataColumn19
        '
        Me.DataColumn19.Caption = "Home No"
        Me.DataColumn19.ColumnName = "HomeNo"
        '
        'DataColumn38
        '
        Me.DataColumn38.ColumnName = "IsOptInEReceipt"
        '
        'DataColumn39
        '
        Me.DataColumn39.ColumnName = "CardExpiryEn"
        '
        'DataColumn40
        '
        Me.DataColumn40.Caption = "InCard_MXP"
        Me.DataColumn40.ColumnName = "InCard_MXP"
        Me.DataColumn40.DataType = GetType(Decimal)
        '
        'DataColumn41
        '
        Me.DataColumn41.Caption = "InCard_OXP"
        Me.DataColumn41.ColumnName = "InCard_OXP"
        Me.DataColumn41.DataType = GetType(Decimal)
        '
        'DataColumn42
        '
        Me.DataColumn42.Caption = "InCard_BXP"
        Me.DataColumn42.ColumnName = "InCard_BXP"
        Me.DataColumn42.DataType = GetType(Decimal)
        '
        'DataColumn43
        '
        Me.DataColumn43.ColumnName = "Email"
        '
        'DataColumn44
        '
        Me.DataColumn44.ColumnName = "Salutation"
        '
        'DataColumn45
        '
        Me.DataColumn45.ColumnName = "LastName"
        '
        'DataColumn46
        '
        Me.DataColumn46.ColumnName = "IDType"
        '
        'TimerVoucher
        '
        Me.TimerVoucher.Interval = 500
        '
        'btnLastTrxINCardNo
        '
        Me.btnLastTrxINCardNo.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnLastTrxINCardNo.BackColor = System.Drawing.Color.White
        Me.btnLastTrxINCardNo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnLastTrxINCardNo.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLastTrxINCardNo.Location = New System.Drawing.Point(496, 131)
        Me.btnLastTrxINCardNo.Name = "btnLastTrxINCardNo"
        Me.btnLastTrxINCardNo.Size = New System.Drawing.Size(124, 48)
        Me.btnLastTrxINCardNo.TabIndex = 83
        Me.btnLastTrxINCardNo.Text = "Get Last Trx INCard No"
        Me.btnLastTrxINCardNo.UseVisualStyleBackColor = False
        Me.btnLastTrxINCardNo.Visible = False
        '
        'btnCardRegistration
        '
        Me.btnCardRegistration.Appearance.BackColor = System.Drawing.Color.White
        Me.btnCardRegistration.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(207, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.btnCardRegistration.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCardRegistration.Appearance.Options.UseBackColor = True
        Me.btnCardRegistration.Appearance.Options.UseBorderColor = True
        Me.btnCardRegistration.Appearance.Options.UseFont = True
        Me.btnCardRegistration.Appearance.Options.UseTextOptions = True
        Me.btnCardRegistration.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnCardRegistration.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.btnCardRegistration.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnCardRegistration.ImageOptions.Image = My.Resources.Resources.register_40
        Me.btnCardRegistration.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnCardRegistration.Location = New System.Drawing.Point(21, 22)
        Me.btnCardRegistration.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.btnCardRegistration.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnCardRegistration.Name = "btnCardRegistration"
        Me.btnCardRegistration.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.btnCardRegistration.Size = New System.Drawing.Size(146, 76)
        Me.btnCardRegistration.TabIndex = 87
        Me.btnCardRegistration.Text = "Register"
        '
        'btnCardRenew
        '
        Me.btnCardRenew.Appearance.BackColor = System.Drawing.Color.White
        Me.btnCardRenew.Appearance.BorderColor = System.Drawing.Color.White
        Me.btnCardRenew.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(62, Byte), Integer), CType(CType(88, Byte), Integer), CType(CType(139, Byte), Integer))
        Me.btnCardRenew.Appearance.Options.UseBackColor = True
        Me.btnCardRenew.Appearance.Options.UseBorderColor = True
        Me.btnCardRenew.Appearance.Options.UseForeColor = True
        Me.btnCardRenew.Appearance.Options.UseTextOptions = True
        Me.btnCardRenew.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnCardRenew.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.btnCardRenew.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnCardRenew.ImageOptions.Image = CType(resources.GetObject("btnCardRenew.ImageOptions.Image"), System.Drawing.Image)
        Me.btnCardRenew.ImageOptions.ImageToTextAlignment = DevExpress.XtraEditors.ImageAlignToText.TopCenter
        Me.btnCardRenew.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnCardRenew.Location = New System.Drawing.Point(510, 270)
        Me.btnCardRenew.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnCardRenew.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnCardRenew.Name = "btnCardRenew"
        Me.btnCardRenew.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.btnCardRenew.Size = New System.Drawing.Size(95, 71)
        Me.btnCardRenew.TabIndex = 87
        Me.btnCardRenew.Text = "Renewal"
        Me.btnCardRenew.Visible = False
        '
        'lblCardNo
        '
        Me.lblCardNo.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCardNo.Appearance.Options.UseFont = True
        Me.lblCardNo.Location = New System.Drawing.Point(133, 64)
        Me.lblCardNo.Name = "lblCardNo"
        Me.lblCardNo.Size = New System.Drawing.Size(0, 18)
        Me.lblCardNo.TabIndex = 86
        Me.lblCardNo.UseMnemonic = False
        Me.lblCardNo.Visible = False
        '
        'SeparatorControl1
        '
        Me.SeparatorControl1.LineColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(227, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.SeparatorControl1.LineThickness = 2
        Me.SeparatorControl1.Location = New System.Drawing.Point(3, 101)
        Me.SeparatorControl1.Name = "SeparatorControl1"
        Me.SeparatorControl1.Size = New System.Drawing.Size(434, 19)
        Me.SeparatorControl1.TabIndex = 87
        '
        'btnActivationSlip
        '
        Me.btnActivationSlip.Appearance.BackColor = System.Drawing.Color.White
        Me.btnActivationSlip.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(222, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.btnActivationSlip.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnActivationSlip.Appearance.Options.UseBackColor = True
        Me.btnActivationSlip.Appearance.Options.UseBorderColor = True
        Me.btnActivationSlip.Appearance.Options.UseFont = True
        Me.btnActivationSlip.Appearance.Options.UseTextOptions = True
        Me.btnActivationSlip.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.btnActivationSlip.Location = New System.Drawing.Point(318, 53)
        Me.btnActivationSlip.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.btnActivationSlip.Name = "btnActivationSlip"
        Me.btnActivationSlip.Size = New System.Drawing.Size(117, 45)
        Me.btnActivationSlip.TabIndex = 88
        Me.btnActivationSlip.Text = "Activation Slip"
        Me.btnActivationSlip.Visible = False
        '
        'btnVoucher
        '
        Me.btnVoucher.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnVoucher.Appearance.BackColor = System.Drawing.Color.White
        Me.btnVoucher.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(222, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.btnVoucher.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnVoucher.Appearance.Options.UseBackColor = True
        Me.btnVoucher.Appearance.Options.UseBorderColor = True
        Me.btnVoucher.Appearance.Options.UseFont = True
        Me.btnVoucher.Appearance.Options.UseTextOptions = True
        Me.btnVoucher.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.btnVoucher.ImageOptions.Image = CType(resources.GetObject("btnVoucher.ImageOptions.Image"), System.Drawing.Image)
        Me.btnVoucher.Location = New System.Drawing.Point(496, 364)
        Me.btnVoucher.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.btnVoucher.Name = "btnVoucher"
        Me.btnVoucher.Size = New System.Drawing.Size(125, 46)
        Me.btnVoucher.TabIndex = 91
        Me.btnVoucher.Text = "0"
        Me.btnVoucher.Visible = False
        '
        'cboSearchType
        '
        Me.cboSearchType.EditValue = "By Mobile No"
        Me.cboSearchType.Location = New System.Drawing.Point(299, 124)
        Me.cboSearchType.Name = "cboSearchType"
        Me.cboSearchType.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.cboSearchType.Properties.Appearance.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboSearchType.Properties.Appearance.Options.UseBackColor = True
        Me.cboSearchType.Properties.Appearance.Options.UseFont = True
        Me.cboSearchType.Properties.AutoHeight = False
        Me.cboSearchType.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboSearchType.Properties.Items.AddRange(New Object() {"By Mobile No", "By Name"})
        Me.cboSearchType.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.cboSearchType.Properties.LookAndFeel.UseWindowsXPTheme = True
        Me.cboSearchType.Size = New System.Drawing.Size(153, 36)
        Me.cboSearchType.TabIndex = 97
        '
        'lsbReader
        '
        Me.lsbReader.Location = New System.Drawing.Point(316, 25)
        Me.lsbReader.Name = "lsbReader"
        Me.lsbReader.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.lsbReader.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lsbReader.Properties.Appearance.Options.UseBackColor = True
        Me.lsbReader.Properties.Appearance.Options.UseFont = True
        Me.lsbReader.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.lsbReader.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lsbReader.Size = New System.Drawing.Size(119, 22)
        Me.lsbReader.TabIndex = 99
        Me.lsbReader.Visible = False
        '
        'btnSearch2
        '
        Me.btnSearch2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSearch2.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(91, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnSearch2.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSearch2.Appearance.Options.UseBackColor = True
        Me.btnSearch2.Appearance.Options.UseFont = True
        Me.btnSearch2.Location = New System.Drawing.Point(496, 485)
        Me.btnSearch2.Name = "btnSearch2"
        Me.btnSearch2.Size = New System.Drawing.Size(124, 55)
        Me.btnSearch2.TabIndex = 101
        Me.btnSearch2.Text = "OK"
        '
        'btnReadMyKad
        '
        Me.btnReadMyKad.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(222, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.btnReadMyKad.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnReadMyKad.Appearance.Options.UseBorderColor = True
        Me.btnReadMyKad.Appearance.Options.UseFont = True
        Me.btnReadMyKad.Appearance.Options.UseTextOptions = True
        Me.btnReadMyKad.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.btnReadMyKad.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnReadMyKad.ImageOptions.Image = CType(resources.GetObject("btnReadMyKad.ImageOptions.Image"), System.Drawing.Image)
        Me.btnReadMyKad.Location = New System.Drawing.Point(178, 23)
        Me.btnReadMyKad.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.btnReadMyKad.Name = "btnReadMyKad"
        Me.btnReadMyKad.Size = New System.Drawing.Size(132, 75)
        Me.btnReadMyKad.TabIndex = 102
        Me.btnReadMyKad.Text = "MyKad ID Number"
        Me.btnReadMyKad.Visible = False
        '
        'pnlBottom
        '
        Me.pnlBottom.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(233, Byte), Integer))
        Me.pnlBottom.Appearance.Options.UseBackColor = True
        Me.pnlBottom.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pnlBottom.Controls.Add(Me.btnPointHistory)
        Me.pnlBottom.Controls.Add(Me.btnUpdateEmail)
        Me.pnlBottom.Controls.Add(Me.btnSalesRecord)
        Me.pnlBottom.Controls.Add(Me.btnCheckCardBalance)
        Me.pnlBottom.Controls.Add(Me.btnIncardPointRedemption)
        Me.pnlBottom.Controls.Add(Me.btnStampRedeem)
        Me.pnlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnlBottom.Location = New System.Drawing.Point(0, 633)
        Me.pnlBottom.Name = "pnlBottom"
        Me.pnlBottom.Size = New System.Drawing.Size(646, 110)
        Me.pnlBottom.TabIndex = 120
        '
        'btnPointHistory
        '
        Me.btnPointHistory.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPointHistory.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPointHistory.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnPointHistory.Appearance.Options.UseFont = True
        Me.btnPointHistory.Appearance.Options.UseForeColor = True
        Me.btnPointHistory.Appearance.Options.UseTextOptions = True
        Me.btnPointHistory.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.btnPointHistory.ImageOptions.Image = My.Resources.Resources.pointhist_48
        Me.btnPointHistory.ImageOptions.ImageToTextAlignment = DevExpress.XtraEditors.ImageAlignToText.TopCenter
        Me.btnPointHistory.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.btnPointHistory.Location = New System.Drawing.Point(318, 13)
        Me.btnPointHistory.Name = "btnPointHistory"
        Me.btnPointHistory.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.btnPointHistory.Size = New System.Drawing.Size(77, 86)
        Me.btnPointHistory.TabIndex = 17
        Me.btnPointHistory.Text = "Point History"
        '
        'btnUpdateEmail
        '
        Me.btnUpdateEmail.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnUpdateEmail.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnUpdateEmail.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnUpdateEmail.Appearance.Options.UseFont = True
        Me.btnUpdateEmail.Appearance.Options.UseForeColor = True
        Me.btnUpdateEmail.Appearance.Options.UseTextOptions = True
        Me.btnUpdateEmail.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.btnUpdateEmail.ImageOptions.Image = CType(resources.GetObject("btnUpdateEmail.ImageOptions.Image"), System.Drawing.Image)
        Me.btnUpdateEmail.ImageOptions.ImageToTextAlignment = DevExpress.XtraEditors.ImageAlignToText.TopCenter
        Me.btnUpdateEmail.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.btnUpdateEmail.Location = New System.Drawing.Point(401, 13)
        Me.btnUpdateEmail.Name = "btnUpdateEmail"
        Me.btnUpdateEmail.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.btnUpdateEmail.Size = New System.Drawing.Size(77, 86)
        Me.btnUpdateEmail.TabIndex = 15
        Me.btnUpdateEmail.Text = "Update Info"
        '
        'btnSalesRecord
        '
        Me.btnSalesRecord.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSalesRecord.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSalesRecord.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnSalesRecord.Appearance.Options.UseFont = True
        Me.btnSalesRecord.Appearance.Options.UseForeColor = True
        Me.btnSalesRecord.Appearance.Options.UseTextOptions = True
        Me.btnSalesRecord.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.btnSalesRecord.ImageOptions.Image = My.Resources.Resources.upload_48
        Me.btnSalesRecord.ImageOptions.ImageToTextAlignment = DevExpress.XtraEditors.ImageAlignToText.TopCenter
        Me.btnSalesRecord.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.btnSalesRecord.Location = New System.Drawing.Point(484, 13)
        Me.btnSalesRecord.Name = "btnSalesRecord"
        Me.btnSalesRecord.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.btnSalesRecord.Size = New System.Drawing.Size(77, 86)
        Me.btnSalesRecord.TabIndex = 14
        Me.btnSalesRecord.Text = "Upload Records"
        '
        'btnCheckCardBalance
        '
        Me.btnCheckCardBalance.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCheckCardBalance.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCheckCardBalance.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnCheckCardBalance.Appearance.Options.UseFont = True
        Me.btnCheckCardBalance.Appearance.Options.UseForeColor = True
        Me.btnCheckCardBalance.Appearance.Options.UseTextOptions = True
        Me.btnCheckCardBalance.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.btnCheckCardBalance.ImageOptions.Image = My.Resources.Resources.checkBal_48
        Me.btnCheckCardBalance.ImageOptions.ImageToTextAlignment = DevExpress.XtraEditors.ImageAlignToText.TopCenter
        Me.btnCheckCardBalance.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.btnCheckCardBalance.Location = New System.Drawing.Point(557, 13)
        Me.btnCheckCardBalance.Name = "btnCheckCardBalance"
        Me.btnCheckCardBalance.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.btnCheckCardBalance.Size = New System.Drawing.Size(77, 86)
        Me.btnCheckCardBalance.TabIndex = 13
        Me.btnCheckCardBalance.Text = "Check Balance"
        '
        'btnIncardPointRedemption
        '
        Me.btnIncardPointRedemption.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnIncardPointRedemption.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnIncardPointRedemption.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(55, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(159, Byte), Integer))
        Me.btnIncardPointRedemption.Appearance.Options.UseFont = True
        Me.btnIncardPointRedemption.Appearance.Options.UseForeColor = True
        Me.btnIncardPointRedemption.Appearance.Options.UseTextOptions = True
        Me.btnIncardPointRedemption.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.btnIncardPointRedemption.ImageOptions.Image = CType(resources.GetObject("btnIncardPointRedemption.ImageOptions.Image"), System.Drawing.Image)
        Me.btnIncardPointRedemption.ImageOptions.ImageToTextAlignment = DevExpress.XtraEditors.ImageAlignToText.TopCenter
        Me.btnIncardPointRedemption.Location = New System.Drawing.Point(3, 14)
        Me.btnIncardPointRedemption.Name = "btnIncardPointRedemption"
        Me.btnIncardPointRedemption.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.btnIncardPointRedemption.Size = New System.Drawing.Size(76, 83)
        Me.btnIncardPointRedemption.TabIndex = 12
        Me.btnIncardPointRedemption.Text = "Point Redemption"
        Me.btnIncardPointRedemption.Visible = False
        '
        'btnStampRedeem
        '
        Me.btnStampRedeem.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnStampRedeem.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnStampRedeem.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnStampRedeem.Appearance.Options.UseFont = True
        Me.btnStampRedeem.Appearance.Options.UseForeColor = True
        Me.btnStampRedeem.Appearance.Options.UseTextOptions = True
        Me.btnStampRedeem.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.btnStampRedeem.ImageOptions.Image = CType(resources.GetObject("btnStampRedeem.ImageOptions.Image"), System.Drawing.Image)
        Me.btnStampRedeem.ImageOptions.ImageToTextAlignment = DevExpress.XtraEditors.ImageAlignToText.TopCenter
        Me.btnStampRedeem.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.btnStampRedeem.Location = New System.Drawing.Point(218, 16)
        Me.btnStampRedeem.Name = "btnStampRedeem"
        Me.btnStampRedeem.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.btnStampRedeem.Size = New System.Drawing.Size(82, 86)
        Me.btnStampRedeem.TabIndex = 11
        Me.btnStampRedeem.Text = "Stamp Redemption"
        Me.btnStampRedeem.Visible = False
        '
        'btnFullInfo
        '
        Me.btnFullInfo.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnFullInfo.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnFullInfo.Appearance.Options.UseFont = True
        Me.btnFullInfo.Appearance.Options.UseForeColor = True
        Me.btnFullInfo.Appearance.Options.UseTextOptions = True
        Me.btnFullInfo.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.btnFullInfo.ImageOptions.Image = CType(resources.GetObject("btnFullInfo.ImageOptions.Image"), System.Drawing.Image)
        Me.btnFullInfo.ImageOptions.ImageToTextAlignment = DevExpress.XtraEditors.ImageAlignToText.TopCenter
        Me.btnFullInfo.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.btnFullInfo.Location = New System.Drawing.Point(360, 43)
        Me.btnFullInfo.Name = "btnFullInfo"
        Me.btnFullInfo.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.btnFullInfo.Size = New System.Drawing.Size(77, 64)
        Me.btnFullInfo.TabIndex = 16
        Me.btnFullInfo.Text = "Full Info"
        '
        'PanelControl3
        '
        Me.PanelControl3.Appearance.BackColor = System.Drawing.Color.White
        Me.PanelControl3.Appearance.Options.UseBackColor = True
        Me.PanelControl3.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl3.Controls.Add(Me.lblPMRLink)
        Me.PanelControl3.Controls.Add(Me.fpnlVerifyStatus)
        Me.PanelControl3.Controls.Add(Me.FlowLayoutPanel1)
        Me.PanelControl3.Controls.Add(Me.PictureBox2)
        Me.PanelControl3.Controls.Add(Me.btnFullInfo)
        Me.PanelControl3.Controls.Add(Me.lblRemark)
        Me.PanelControl3.Controls.Add(Me.lblPackage)
        Me.PanelControl3.Controls.Add(Me.lblIDNO)
        Me.pnlCenter.Controls.Add(Me.btnCardRenew)
        Me.PanelControl3.Controls.Add(Me.lblRegisteredOutlet)
        Me.PanelControl3.Controls.Add(Me.lblExpiryDate)
        Me.PanelControl3.Controls.Add(Me.lblCardNo)
        Me.PanelControl3.Controls.Add(Me.SeparatorControl1)
        Me.PanelControl3.Controls.Add(Me.SeparatorControl7)
        Me.PanelControl3.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl3.Location = New System.Drawing.Point(0, 174)
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(469, 359)
        Me.PanelControl3.TabIndex = 121
        '
        'lblPMRLink
        '
        Me.lblPMRLink.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPMRLink.Appearance.Options.UseFont = True
        Me.lblPMRLink.Location = New System.Drawing.Point(21, 155)
        Me.lblPMRLink.Name = "lblPMRLink"
        Me.lblPMRLink.Size = New System.Drawing.Size(57, 16)
        Me.lblPMRLink.TabIndex = 128
        Me.lblPMRLink.Text = "PMR Link"
        Me.lblPMRLink.Visible = False
        '
        'fpnlVerifyStatus
        '
        Me.fpnlVerifyStatus.Controls.Add(Me.picBirthdayMonth)
        Me.fpnlVerifyStatus.Controls.Add(Me.picVerify)
        Me.fpnlVerifyStatus.Controls.Add(Me.lblVerifyText)
        Me.fpnlVerifyStatus.Location = New System.Drawing.Point(121, 55)
        Me.fpnlVerifyStatus.Name = "fpnlVerifyStatus"
        Me.fpnlVerifyStatus.Size = New System.Drawing.Size(233, 47)
        Me.fpnlVerifyStatus.TabIndex = 127
        Me.fpnlVerifyStatus.Visible = False
        '
        'picBirthdayMonth
        '
        Me.picBirthdayMonth.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picBirthdayMonth.EditValue = CType(resources.GetObject("picBirthdayMonth.EditValue"), Object)
        Me.picBirthdayMonth.Location = New System.Drawing.Point(0, 0)
        Me.picBirthdayMonth.Margin = New System.Windows.Forms.Padding(0)
        Me.picBirthdayMonth.Name = "picBirthdayMonth"
        Me.picBirthdayMonth.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.picBirthdayMonth.Properties.ShowCameraMenuItem = DevExpress.XtraEditors.Controls.CameraMenuItemVisibility.Auto
        Me.picBirthdayMonth.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Zoom
        Me.picBirthdayMonth.Size = New System.Drawing.Size(50, 40)
        Me.picBirthdayMonth.TabIndex = 2
        Me.picBirthdayMonth.Visible = False
        '
        'picVerify
        '
        Me.picVerify.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picVerify.EditValue = My.Resources.Resources.Account_Verified
        Me.picVerify.Location = New System.Drawing.Point(50, 0)
        Me.picVerify.Margin = New System.Windows.Forms.Padding(0)
        Me.picVerify.Name = "picVerify"
        Me.picVerify.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.picVerify.Properties.ShowCameraMenuItem = DevExpress.XtraEditors.Controls.CameraMenuItemVisibility.Auto
        Me.picVerify.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Zoom
        Me.picVerify.Size = New System.Drawing.Size(50, 40)
        Me.picVerify.TabIndex = 0
        '
        'lblVerifyText
        '
        Me.lblVerifyText.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVerifyText.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.lblVerifyText.Appearance.Options.UseFont = True
        Me.lblVerifyText.Appearance.Options.UseForeColor = True
        Me.lblVerifyText.Location = New System.Drawing.Point(103, 13)
        Me.lblVerifyText.Margin = New System.Windows.Forms.Padding(3, 13, 3, 3)
        Me.lblVerifyText.Name = "lblVerifyText"
        Me.lblVerifyText.Size = New System.Drawing.Size(58, 19)
        Me.lblVerifyText.TabIndex = 1
        Me.lblVerifyText.Text = "Verified"
        '
        'FlowLayoutPanel1
        '
        Me.FlowLayoutPanel1.AutoSize = True
        Me.FlowLayoutPanel1.Controls.Add(Me.lblSalutation)
        Me.FlowLayoutPanel1.Controls.Add(Me.lblName)
        Me.FlowLayoutPanel1.Controls.Add(Me.lblLastName)
        Me.FlowLayoutPanel1.Location = New System.Drawing.Point(133, 12)
        Me.FlowLayoutPanel1.Name = "FlowLayoutPanel1"
        Me.FlowLayoutPanel1.Size = New System.Drawing.Size(302, 28)
        Me.FlowLayoutPanel1.TabIndex = 126
        '
        'lblSalutation
        '
        Me.lblSalutation.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSalutation.Appearance.Options.UseFont = True
        Me.lblSalutation.Location = New System.Drawing.Point(3, 3)
        Me.lblSalutation.Name = "lblSalutation"
        Me.lblSalutation.Size = New System.Drawing.Size(0, 19)
        Me.lblSalutation.TabIndex = 125
        Me.lblSalutation.UseMnemonic = False
        '
        'lblLastName
        '
        Me.lblLastName.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLastName.Appearance.Options.UseFont = True
        Me.lblLastName.Location = New System.Drawing.Point(15, 3)
        Me.lblLastName.Name = "lblLastName"
        Me.lblLastName.Size = New System.Drawing.Size(0, 19)
        Me.lblLastName.TabIndex = 126
        Me.lblLastName.UseMnemonic = False
        '
        'PictureBox2
        '
        Me.PictureBox2.BackgroundImage = CType(resources.GetObject("PictureBox2.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox2.ErrorImage = Nothing
        Me.PictureBox2.InitialImage = Nothing
        Me.PictureBox2.Location = New System.Drawing.Point(21, 11)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(90, 91)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 124
        Me.PictureBox2.TabStop = False
        '
        'lblRemark
        '
        Me.lblRemark.Location = New System.Drawing.Point(21, 236)
        Me.lblRemark.Name = "lblRemark"
        Me.lblRemark.Properties.AdvancedModeOptions.Label = "Remark"
        Me.lblRemark.Properties.ReadOnly = True
        Me.lblRemark.Properties.UseAdvancedMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.lblRemark.Properties.UseReadOnlyAppearance = False
        Me.lblRemark.Size = New System.Drawing.Size(412, 105)
        Me.lblRemark.TabIndex = 123
        '
        'lblPackage
        '
        Me.lblPackage.Location = New System.Drawing.Point(230, 190)
        Me.lblPackage.Name = "lblPackage"
        Me.lblPackage.Properties.AdvancedModeOptions.Label = "Member Tier"
        Me.lblPackage.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPackage.Properties.Appearance.Options.UseFont = True
        Me.lblPackage.Properties.NullText = "-"
        Me.lblPackage.Properties.NullValuePrompt = "-"
        Me.lblPackage.Properties.ReadOnly = True
        Me.lblPackage.Properties.UseAdvancedMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.lblPackage.Properties.UseReadOnlyAppearance = False
        Me.lblPackage.Size = New System.Drawing.Size(205, 40)
        Me.lblPackage.TabIndex = 103
        '
        'lblIDNO
        '
        Me.lblIDNO.Location = New System.Drawing.Point(21, 190)
        Me.lblIDNO.Name = "lblIDNO"
        Me.lblIDNO.Properties.AdvancedModeOptions.Label = "Mobile No"
        Me.lblIDNO.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblIDNO.Properties.Appearance.Options.UseFont = True
        Me.lblIDNO.Properties.NullText = "-"
        Me.lblIDNO.Properties.NullValuePrompt = "-"
        Me.lblIDNO.Properties.ReadOnly = True
        Me.lblIDNO.Properties.UseAdvancedMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.lblIDNO.Properties.UseReadOnlyAppearance = False
        Me.lblIDNO.Size = New System.Drawing.Size(203, 40)
        Me.lblIDNO.TabIndex = 101
        '
        'lblRegisteredOutlet
        '
        Me.lblRegisteredOutlet.Location = New System.Drawing.Point(21, 117)
        Me.lblRegisteredOutlet.Name = "lblRegisteredOutlet"
        Me.lblRegisteredOutlet.Properties.AdvancedModeOptions.Label = "Registered Outlet"
        Me.lblRegisteredOutlet.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRegisteredOutlet.Properties.Appearance.Options.UseFont = True
        Me.lblRegisteredOutlet.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.lblRegisteredOutlet.Properties.NullText = "-"
        Me.lblRegisteredOutlet.Properties.NullValuePrompt = "-"
        Me.lblRegisteredOutlet.Properties.ReadOnly = True
        Me.lblRegisteredOutlet.Properties.UseAdvancedMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.lblRegisteredOutlet.Properties.UseReadOnlyAppearance = False
        Me.lblRegisteredOutlet.Size = New System.Drawing.Size(203, 38)
        Me.lblRegisteredOutlet.TabIndex = 99
        '
        'lblExpiryDate
        '
        Me.lblExpiryDate.Location = New System.Drawing.Point(230, 117)
        Me.lblExpiryDate.Name = "lblExpiryDate"
        Me.lblExpiryDate.Properties.AdvancedModeOptions.Label = "Expiry Date"
        Me.lblExpiryDate.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblExpiryDate.Properties.Appearance.Options.UseFont = True
        Me.lblExpiryDate.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.lblExpiryDate.Properties.NullText = "-"
        Me.lblExpiryDate.Properties.NullValuePrompt = "-"
        Me.lblExpiryDate.Properties.ReadOnly = True
        Me.lblExpiryDate.Properties.UseAdvancedMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.lblExpiryDate.Properties.UseReadOnlyAppearance = False
        Me.lblExpiryDate.Size = New System.Drawing.Size(203, 38)
        Me.lblExpiryDate.TabIndex = 98
        Me.lblExpiryDate.Visible = False
        '
        'SeparatorControl7
        '
        Me.SeparatorControl7.LineColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(227, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.SeparatorControl7.LineThickness = 2
        Me.SeparatorControl7.Location = New System.Drawing.Point(10, 171)
        Me.SeparatorControl7.Name = "SeparatorControl7"
        Me.SeparatorControl7.Size = New System.Drawing.Size(434, 19)
        Me.SeparatorControl7.TabIndex = 100
        '
        'PnlLeft
        '
        Me.PnlLeft.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.PnlLeft.Appearance.Options.UseBackColor = True
        Me.PnlLeft.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PnlLeft.Controls.Add(Me.btnCardRegistration)
        Me.PnlLeft.Controls.Add(Me.PanelControl3)
        Me.PnlLeft.Controls.Add(Me.cboSearchType)
        Me.PnlLeft.Controls.Add(Me.btnActivationSlip)
        Me.PnlLeft.Controls.Add(Me.lsbReader)
        Me.PnlLeft.Controls.Add(Me.btnReadMyKad)
        Me.PnlLeft.Controls.Add(Me.txtCardNo)
        Me.PnlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.PnlLeft.Location = New System.Drawing.Point(10, 10)
        Me.PnlLeft.Name = "PnlLeft"
        Me.PnlLeft.Size = New System.Drawing.Size(469, 533)
        Me.PnlLeft.TabIndex = 122
        '
        'pnlCenter
        '
        Me.pnlCenter.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pnlCenter.Controls.Add(Me.btnVerifyMember)
        Me.pnlCenter.Controls.Add(Me.PnlLeft)
        Me.pnlCenter.Controls.Add(Me.btnChangeCardNo)
        Me.pnlCenter.Controls.Add(Me.LabelControl6)
        Me.pnlCenter.Controls.Add(Me.lblInCardMode)
        Me.pnlCenter.Controls.Add(Me.btnSearch2)
        Me.pnlCenter.Controls.Add(Me.btnVoucher)
        Me.pnlCenter.Controls.Add(Me.btnLastTrxINCardNo)
        Me.pnlCenter.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlCenter.Location = New System.Drawing.Point(0, 80)
        Me.pnlCenter.Name = "pnlCenter"
        Me.pnlCenter.Padding = New System.Windows.Forms.Padding(10)
        Me.pnlCenter.Size = New System.Drawing.Size(646, 553)
        Me.pnlCenter.TabIndex = 123
        '
        'btnVerifyMember
        '
        Me.btnVerifyMember.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnVerifyMember.BackColor = System.Drawing.Color.White
        Me.btnVerifyMember.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnVerifyMember.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnVerifyMember.Location = New System.Drawing.Point(497, 38)
        Me.btnVerifyMember.Name = "btnVerifyMember"
        Me.btnVerifyMember.Size = New System.Drawing.Size(124, 48)
        Me.btnVerifyMember.TabIndex = 123
        Me.btnVerifyMember.Text = "Verify Member"
        Me.btnVerifyMember.UseVisualStyleBackColor = False
        '
        'frmIncardCustomer
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(646, 743)
        Me.Controls.Add(Me.pnlCenter)
        Me.Controls.Add(Me.pnlBottom)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.KeyPreview = True
        Me.Name = "frmIncardCustomer"
        Me.Opacity = 0.99R
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Customer"
        Me.ToolStripMain.ResumeLayout(False)
        Me.ToolStripMain.PerformLayout()
        CType(Me.txtCardNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsMember, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtMember, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SeparatorControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboSearchType.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lsbReader.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pnlBottom, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlBottom.ResumeLayout(False)
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        Me.PanelControl3.PerformLayout()
        Me.fpnlVerifyStatus.ResumeLayout(False)
        Me.fpnlVerifyStatus.PerformLayout()
        CType(Me.picBirthdayMonth.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picVerify.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FlowLayoutPanel1.ResumeLayout(False)
        Me.FlowLayoutPanel1.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblRemark.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblPackage.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblIDNO.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblRegisteredOutlet.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblExpiryDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SeparatorControl7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PnlLeft, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PnlLeft.ResumeLayout(False)
        CType(Me.pnlCenter, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlCenter.ResumeLayout(False)
        Me.pnlCenter.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

End Class
