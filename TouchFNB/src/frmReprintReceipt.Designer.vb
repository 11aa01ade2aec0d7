Partial Class frmReprintReceipt
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmReprintReceipt))
        Me.rptCashSales = New Stimulsoft.Report.StiReport()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.btnKeyboard = New DevExpress.XtraEditors.LabelControl()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.ToolStrip2 = New System.Windows.Forms.ToolStrip()
        Me.btnClose = New System.Windows.Forms.ToolStripButton()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.btnDuplicate = New System.Windows.Forms.ToolStripButton()
        Me.btnRefund = New System.Windows.Forms.ToolStripButton()
        Me.btnExchange = New System.Windows.Forms.ToolStripButton()
        Me.btnPrint = New System.Windows.Forms.ToolStripButton()
        Me.btnPreview = New System.Windows.Forms.ToolStripButton()
        Me.btnDesign = New System.Windows.Forms.ToolStripButton()
        Me.btnPrinteWalletSlip = New System.Windows.Forms.ToolStripButton()
        Me.btnPrintFassPay = New System.Windows.Forms.ToolStripButton()
        Me.btnFullTaxInvoice = New System.Windows.Forms.ToolStripButton()
        Me.btnResendEReceipt = New System.Windows.Forms.ToolStripButton()
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.btnSearch = New DevExpress.XtraEditors.SimpleButton()
        Me.cboSearchBy = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.DDReceiptGroup = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.cboFilter = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.txtValue = New DevExpress.XtraEditors.TextEdit()
        Me.dsSearchItem = New System.Data.DataSet()
        Me.dtSearchItem = New System.Data.DataTable()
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
        Me.bsSearchItem = New System.Windows.Forms.BindingSource(Me.components)
        Me.dgSearch = New DevExpress.XtraGrid.GridControl()
        Me.cms_gvMaster = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.btnSaveMasterLayout = New System.Windows.Forms.ToolStripMenuItem()
        Me.btnRestoreMasterDefault = New System.Windows.Forms.ToolStripMenuItem()
        Me.gvSearch = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colReceiptNo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDocumentTime = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTotal = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ColShipTel1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCustomerName = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCardId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRemark = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colHoldReceipt = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTableNo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCreateBy = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSalesPerson = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colInCardNo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colInCardSaleApprovalNo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDeposit = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRefundReceiptNo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIncardRemark1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIncardRemark2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSolvaDexOrderID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.FnbDataSet = New TouchFNB.FNBDataSet()
        Me.BSAcCSM = New System.Windows.Forms.BindingSource(Me.components)
        Me.BSAcCSD = New System.Windows.Forms.BindingSource(Me.components)
        Me.btnAwardCoupon = New System.Windows.Forms.ToolStripButton()
        Me.Panel1.SuspendLayout()
        Me.ToolStrip2.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.Panel4.SuspendLayout()
        CType(Me.cboSearchBy.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DDReceiptGroup.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboFilter.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtValue.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsSearchItem, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtSearchItem, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsSearchItem, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgSearch, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.cms_gvMaster.SuspendLayout()
        CType(Me.gvSearch, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FnbDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BSAcCSM, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BSAcCSD, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'rptCashSales
        '
        Me.rptCashSales.CookieContainer = Nothing
        Me.rptCashSales.EngineVersion = Stimulsoft.Report.Engine.StiEngineVersion.EngineV2
        Me.rptCashSales.Key = "03e54408cb974ac093e76471b980c764"
        Me.rptCashSales.ReferencedAssemblies = New String() {"System.Dll", "System.Drawing.Dll", "System.Windows.Forms.Dll", "System.Data.Dll", "System.X" &
        "ml.Dll", "Stimulsoft.Controls.Dll", "Stimulsoft.Base.Dll", "Stimulsoft.Report.Dll"}
        Me.rptCashSales.ReportAlias = "Report"
        Me.rptCashSales.ReportGuid = "fbffe12fa4324c9b8e7ece6fb31e0ff5"
        Me.rptCashSales.ReportName = "Report"
        Me.rptCashSales.ReportSource = resources.GetString("rptCashSales.ReportSource")
        Me.rptCashSales.ReportUnit = Stimulsoft.Report.StiReportUnitType.Inches
        Me.rptCashSales.SaveReportInResources = False
        Me.rptCashSales.ScriptLanguage = Stimulsoft.Report.StiReportLanguageType.CSharp
        Me.rptCashSales.UseProgressInThread = False
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Panel1.Controls.Add(Me.btnKeyboard)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.ToolStrip2)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1024, 80)
        Me.Panel1.TabIndex = 13
        '
        'btnKeyboard
        '
        Me.btnKeyboard.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnKeyboard.Appearance.ForeColor = System.Drawing.Color.White
        Me.btnKeyboard.Appearance.Options.UseForeColor = True
        Me.btnKeyboard.Appearance.Options.UseTextOptions = True
        Me.btnKeyboard.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnKeyboard.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Bottom
        Me.btnKeyboard.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.btnKeyboard.ImageAlignToText = DevExpress.XtraEditors.ImageAlignToText.TopCenter
        Me.btnKeyboard.ImageOptions.Image = CType(resources.GetObject("btnKeyboard.ImageOptions.Image"), System.Drawing.Image)
        Me.btnKeyboard.Location = New System.Drawing.Point(878, 12)
        Me.btnKeyboard.Name = "btnKeyboard"
        Me.btnKeyboard.Size = New System.Drawing.Size(72, 52)
        Me.btnKeyboard.TabIndex = 101
        Me.btnKeyboard.Text = "Keyboard"
        Me.btnKeyboard.ToolTip = "Keyboard (Ctl + B)"
        '
        'Label3
        '
        Me.Label3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label3.Font = New System.Drawing.Font("Arial", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(14, 21)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(277, 47)
        Me.Label3.TabIndex = 24
        Me.Label3.Text = "Reprint Receipt"
        '
        'ToolStrip2
        '
        Me.ToolStrip2.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ToolStrip2.Dock = System.Windows.Forms.DockStyle.Right
        Me.ToolStrip2.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip2.ImageScalingSize = New System.Drawing.Size(48, 48)
        Me.ToolStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnClose})
        Me.ToolStrip2.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.HorizontalStackWithOverflow
        Me.ToolStrip2.Location = New System.Drawing.Point(927, 0)
        Me.ToolStrip2.Name = "ToolStrip2"
        Me.ToolStrip2.Size = New System.Drawing.Size(97, 80)
        Me.ToolStrip2.TabIndex = 9
        Me.ToolStrip2.Text = "Terminal Setting"
        '
        'btnClose
        '
        Me.btnClose.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnClose.ForeColor = System.Drawing.Color.White
        Me.btnClose.Image = Global.TouchFNB.My.Resources.Resources.iconclose
        Me.btnClose.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btnClose.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnClose.Margin = New System.Windows.Forms.Padding(30, 1, 20, 2)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(44, 77)
        Me.btnClose.ToolTipText = "Close (Esc)"
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(233, Byte), Integer))
        Me.Panel2.Controls.Add(Me.ToolStrip1)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel2.Location = New System.Drawing.Point(0, 658)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(1024, 110)
        Me.Panel2.TabIndex = 14
        '
        'ToolStrip1
        '
        Me.ToolStrip1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ToolStrip1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ToolStrip1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip1.ImageScalingSize = New System.Drawing.Size(48, 48)
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnDuplicate, Me.btnRefund, Me.btnExchange, Me.btnPrint, Me.btnPreview, Me.btnDesign, Me.btnPrinteWalletSlip, Me.btnPrintFassPay, Me.btnFullTaxInvoice, Me.btnResendEReceipt, Me.btnAwardCoupon})
        Me.ToolStrip1.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.HorizontalStackWithOverflow
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Padding = New System.Windows.Forms.Padding(0, 20, 1, 20)
        Me.ToolStrip1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ToolStrip1.Size = New System.Drawing.Size(1024, 110)
        Me.ToolStrip1.TabIndex = 9
        Me.ToolStrip1.Text = "Terminal Setting"
        '
        'btnDuplicate
        '
        Me.btnDuplicate.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDuplicate.ForeColor = System.Drawing.Color.Black
        Me.btnDuplicate.Image = CType(resources.GetObject("btnDuplicate.Image"), System.Drawing.Image)
        Me.btnDuplicate.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnDuplicate.Name = "btnDuplicate"
        Me.btnDuplicate.Padding = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.btnDuplicate.Size = New System.Drawing.Size(71, 67)
        Me.btnDuplicate.Text = "Re-Order"
        Me.btnDuplicate.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnDuplicate.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'btnRefund
        '
        Me.btnRefund.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnRefund.ForeColor = System.Drawing.Color.Black
        Me.btnRefund.Image = CType(resources.GetObject("btnRefund.Image"), System.Drawing.Image)
        Me.btnRefund.ImageTransparentColor = System.Drawing.Color.Red
        Me.btnRefund.Name = "btnRefund"
        Me.btnRefund.Padding = New System.Windows.Forms.Padding(12, 0, 11, 0)
        Me.btnRefund.Size = New System.Drawing.Size(75, 67)
        Me.btnRefund.Text = "Refund"
        Me.btnRefund.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnRefund.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btnRefund.ToolTipText = "Refund/ Void (Ctl + R)"
        '
        'btnExchange
        '
        Me.btnExchange.ForeColor = System.Drawing.Color.Black
        Me.btnExchange.Image = CType(resources.GetObject("btnExchange.Image"), System.Drawing.Image)
        Me.btnExchange.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnExchange.Name = "btnExchange"
        Me.btnExchange.Padding = New System.Windows.Forms.Padding(6, 0, 5, 0)
        Me.btnExchange.Size = New System.Drawing.Size(71, 67)
        Me.btnExchange.Text = "Exhange"
        Me.btnExchange.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnExchange.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'btnPrint
        '
        Me.btnPrint.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPrint.ForeColor = System.Drawing.Color.Black
        Me.btnPrint.Image = CType(resources.GetObject("btnPrint.Image"), System.Drawing.Image)
        Me.btnPrint.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Padding = New System.Windows.Forms.Padding(14, 0, 14, 0)
        Me.btnPrint.Size = New System.Drawing.Size(80, 67)
        Me.btnPrint.Text = "Print"
        Me.btnPrint.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnPrint.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btnPrint.ToolTipText = "Print (F6)"
        '
        'btnPreview
        '
        Me.btnPreview.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPreview.ForeColor = System.Drawing.Color.Black
        Me.btnPreview.Image = CType(resources.GetObject("btnPreview.Image"), System.Drawing.Image)
        Me.btnPreview.ImageTransparentColor = System.Drawing.Color.Red
        Me.btnPreview.Name = "btnPreview"
        Me.btnPreview.Padding = New System.Windows.Forms.Padding(10, 0, 9, 0)
        Me.btnPreview.Size = New System.Drawing.Size(76, 67)
        Me.btnPreview.Text = "Preview"
        Me.btnPreview.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnPreview.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btnPreview.ToolTipText = "Preview (F8)"
        '
        'btnDesign
        '
        Me.btnDesign.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDesign.ForeColor = System.Drawing.Color.Black
        Me.btnDesign.Image = CType(resources.GetObject("btnDesign.Image"), System.Drawing.Image)
        Me.btnDesign.ImageTransparentColor = System.Drawing.Color.Red
        Me.btnDesign.Name = "btnDesign"
        Me.btnDesign.Padding = New System.Windows.Forms.Padding(12, 0, 12, 0)
        Me.btnDesign.Size = New System.Drawing.Size(76, 67)
        Me.btnDesign.Text = "&Design"
        Me.btnDesign.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnDesign.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btnDesign.ToolTipText = "Design (F7)"
        '
        'btnPrinteWalletSlip
        '
        Me.btnPrinteWalletSlip.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPrinteWalletSlip.ForeColor = System.Drawing.Color.Black
        Me.btnPrinteWalletSlip.Image = CType(resources.GetObject("btnPrinteWalletSlip.Image"), System.Drawing.Image)
        Me.btnPrinteWalletSlip.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnPrinteWalletSlip.Name = "btnPrinteWalletSlip"
        Me.btnPrinteWalletSlip.Padding = New System.Windows.Forms.Padding(11, 0, 11, 0)
        Me.btnPrinteWalletSlip.Size = New System.Drawing.Size(104, 67)
        Me.btnPrinteWalletSlip.Text = "e-Wallet Slip"
        Me.btnPrinteWalletSlip.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnPrinteWalletSlip.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'btnPrintFassPay
        '
        Me.btnPrintFassPay.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPrintFassPay.ForeColor = System.Drawing.Color.Black
        Me.btnPrintFassPay.Image = Global.TouchFNB.My.Resources.Resources.icons8_credit_card_80_orange
        Me.btnPrintFassPay.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnPrintFassPay.Name = "btnPrintFassPay"
        Me.btnPrintFassPay.Padding = New System.Windows.Forms.Padding(2, 0, 1, 0)
        Me.btnPrintFassPay.Size = New System.Drawing.Size(102, 67)
        Me.btnPrintFassPay.Text = "Credit Card Slip"
        Me.btnPrintFassPay.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnPrintFassPay.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btnPrintFassPay.ToolTipText = "Print (F6)"
        '
        'btnFullTaxInvoice
        '
        Me.btnFullTaxInvoice.ForeColor = System.Drawing.Color.Black
        Me.btnFullTaxInvoice.Image = CType(resources.GetObject("btnFullTaxInvoice.Image"), System.Drawing.Image)
        Me.btnFullTaxInvoice.ImageTransparentColor = System.Drawing.Color.Red
        Me.btnFullTaxInvoice.Name = "btnFullTaxInvoice"
        Me.btnFullTaxInvoice.Padding = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.btnFullTaxInvoice.Size = New System.Drawing.Size(100, 67)
        Me.btnFullTaxInvoice.Text = "&Full Tax Invoice"
        Me.btnFullTaxInvoice.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnFullTaxInvoice.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'btnResendEReceipt
        '
        Me.btnResendEReceipt.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.btnResendEReceipt.ForeColor = System.Drawing.Color.Black
        Me.btnResendEReceipt.Image = CType(resources.GetObject("btnResendEReceipt.Image"), System.Drawing.Image)
        Me.btnResendEReceipt.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnResendEReceipt.Name = "btnResendEReceipt"
        Me.btnResendEReceipt.Padding = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.btnResendEReceipt.Size = New System.Drawing.Size(110, 67)
        Me.btnResendEReceipt.Text = "Resend e-Receipt"
        Me.btnResendEReceipt.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnResendEReceipt.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btnResendEReceipt.ToolTipText = "Resend e-Receipt email"
        '
        'PrintDialog1
        '
        Me.PrintDialog1.UseEXDialog = True
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.Panel4.Controls.Add(Me.btnSearch)
        Me.Panel4.Controls.Add(Me.cboSearchBy)
        Me.Panel4.Controls.Add(Me.DDReceiptGroup)
        Me.Panel4.Controls.Add(Me.cboFilter)
        Me.Panel4.Controls.Add(Me.txtValue)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel4.Location = New System.Drawing.Point(0, 80)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(1024, 69)
        Me.Panel4.TabIndex = 23
        '
        'btnSearch
        '
        Me.btnSearch.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSearch.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.btnSearch.Appearance.Options.UseBackColor = True
        Me.btnSearch.ImageOptions.Image = CType(resources.GetObject("btnSearch.ImageOptions.Image"), System.Drawing.Image)
        Me.btnSearch.Location = New System.Drawing.Point(977, 13)
        Me.btnSearch.Name = "btnSearch"
        Me.btnSearch.Size = New System.Drawing.Size(35, 36)
        Me.btnSearch.TabIndex = 26
        '
        'cboSearchBy
        '
        Me.cboSearchBy.Location = New System.Drawing.Point(241, 13)
        Me.cboSearchBy.Name = "cboSearchBy"
        Me.cboSearchBy.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.cboSearchBy.Properties.Appearance.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboSearchBy.Properties.Appearance.Options.UseBackColor = True
        Me.cboSearchBy.Properties.Appearance.Options.UseFont = True
        Me.cboSearchBy.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboSearchBy.Properties.Items.AddRange(New Object() {"Receipt No", "Hold Receipt No", "Table", "Card ID", "Cashier ID", "Sales Person", "Customer Name"})
        Me.cboSearchBy.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cboSearchBy.Size = New System.Drawing.Size(223, 34)
        Me.cboSearchBy.TabIndex = 25
        '
        'DDReceiptGroup
        '
        Me.DDReceiptGroup.Location = New System.Drawing.Point(12, 53)
        Me.DDReceiptGroup.Name = "DDReceiptGroup"
        Me.DDReceiptGroup.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.DDReceiptGroup.Properties.Appearance.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DDReceiptGroup.Properties.Appearance.Options.UseBackColor = True
        Me.DDReceiptGroup.Properties.Appearance.Options.UseFont = True
        Me.DDReceiptGroup.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.DDReceiptGroup.Properties.Items.AddRange(New Object() {" ", "Receipt", "StaffMeal", "Credit Sales"})
        Me.DDReceiptGroup.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.DDReceiptGroup.Size = New System.Drawing.Size(223, 34)
        Me.DDReceiptGroup.TabIndex = 24
        Me.DDReceiptGroup.Visible = False
        '
        'cboFilter
        '
        Me.cboFilter.Location = New System.Drawing.Point(12, 13)
        Me.cboFilter.Name = "cboFilter"
        Me.cboFilter.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.cboFilter.Properties.Appearance.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboFilter.Properties.Appearance.Options.UseBackColor = True
        Me.cboFilter.Properties.Appearance.Options.UseFont = True
        Me.cboFilter.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboFilter.Properties.Items.AddRange(New Object() {"All History", "Today", "Yesterday", "Last 7 Day", "This Month", "This Year"})
        Me.cboFilter.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cboFilter.Size = New System.Drawing.Size(223, 34)
        Me.cboFilter.TabIndex = 23
        '
        'txtValue
        '
        Me.txtValue.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtValue.EditValue = ""
        Me.txtValue.Location = New System.Drawing.Point(470, 13)
        Me.txtValue.Name = "txtValue"
        Me.txtValue.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtValue.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtValue.Properties.Appearance.ForeColor = System.Drawing.Color.DimGray
        Me.txtValue.Properties.Appearance.Options.UseBackColor = True
        Me.txtValue.Properties.Appearance.Options.UseFont = True
        Me.txtValue.Properties.Appearance.Options.UseForeColor = True
        Me.txtValue.Properties.AutoHeight = False
        Me.txtValue.Properties.NullValuePrompt = "Search Receipt Number"
        Me.txtValue.Properties.UseAdvancedMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.txtValue.Size = New System.Drawing.Size(542, 36)
        Me.txtValue.TabIndex = 22
        '
        'dsSearchItem
        '
        Me.dsSearchItem.DataSetName = "dsSearchItem"
        Me.dsSearchItem.Tables.AddRange(New System.Data.DataTable() {Me.dtSearchItem})
        '
        'dtSearchItem
        '
        Me.dtSearchItem.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn1, Me.DataColumn2, Me.DataColumn3, Me.DataColumn4, Me.DataColumn5, Me.DataColumn6, Me.DataColumn7, Me.DataColumn8, Me.DataColumn9, Me.DataColumn10, Me.DataColumn11, Me.DataColumn12, Me.DataColumn13, Me.DataColumn14, Me.DataColumn15, Me.DataColumn16, Me.DataColumn17})
        Me.dtSearchItem.TableName = "SearchItem"
        '
        'DataColumn1
        '
        Me.DataColumn1.Caption = "Receipt No"
        Me.DataColumn1.ColumnName = "ReceiptNo"
        '
        'DataColumn2
        '
        Me.DataColumn2.ColumnName = "Date"
        Me.DataColumn2.DataType = GetType(Date)
        '
        'DataColumn3
        '
        Me.DataColumn3.Caption = "Card ID"
        Me.DataColumn3.ColumnName = "CardId"
        '
        'DataColumn4
        '
        Me.DataColumn4.ColumnName = "Total"
        Me.DataColumn4.DataType = GetType(Decimal)
        Me.DataColumn4.DefaultValue = New Decimal(New Integer() {0, 0, 0, 131072})
        '
        'DataColumn5
        '
        Me.DataColumn5.ColumnName = "Deposit"
        Me.DataColumn5.DataType = GetType(Decimal)
        '
        'DataColumn6
        '
        Me.DataColumn6.ColumnName = "Remark"
        '
        'DataColumn7
        '
        Me.DataColumn7.Caption = "Hold Receipt"
        Me.DataColumn7.ColumnName = "HoldReceipt"
        '
        'DataColumn8
        '
        Me.DataColumn8.Caption = "Table No"
        Me.DataColumn8.ColumnName = "TableNo"
        '
        'DataColumn9
        '
        Me.DataColumn9.Caption = "Create By"
        Me.DataColumn9.ColumnName = "CreateBy"
        '
        'DataColumn10
        '
        Me.DataColumn10.Caption = "Sales Person"
        Me.DataColumn10.ColumnName = "SalesPerson"
        '
        'DataColumn11
        '
        Me.DataColumn11.Caption = "InCard No"
        Me.DataColumn11.ColumnName = "InCardNo"
        '
        'DataColumn12
        '
        Me.DataColumn12.Caption = "InCard Sale Approval No"
        Me.DataColumn12.ColumnName = "InCardSaleApprovalNo"
        '
        'DataColumn13
        '
        Me.DataColumn13.Caption = "DocumentTime"
        Me.DataColumn13.ColumnName = "DocumentTime"
        Me.DataColumn13.DataType = GetType(Date)
        '
        'DataColumn14
        '
        Me.DataColumn14.Caption = "CustomerName"
        Me.DataColumn14.ColumnName = "CustomerName"
        '
        'DataColumn15
        '
        Me.DataColumn15.Caption = "RefundReceiptNo"
        Me.DataColumn15.ColumnName = "RefundReceiptNo"
        '
        'DataColumn16
        '
        Me.DataColumn16.ColumnName = "IncardRemark1"
        '
        'DataColumn17
        '
        Me.DataColumn17.ColumnName = "IncardRemark2"
        '
        'bsSearchItem
        '
        Me.bsSearchItem.DataMember = "SearchItem"
        Me.bsSearchItem.DataSource = Me.dsSearchItem
        '
        'dgSearch
        '
        Me.dgSearch.ContextMenuStrip = Me.cms_gvMaster
        Me.dgSearch.DataSource = Me.bsSearchItem
        Me.dgSearch.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgSearch.EmbeddedNavigator.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.dgSearch.EmbeddedNavigator.Appearance.Options.UseBackColor = True
        Me.dgSearch.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dgSearch.Location = New System.Drawing.Point(0, 149)
        Me.dgSearch.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.dgSearch.LookAndFeel.UseDefaultLookAndFeel = False
        Me.dgSearch.MainView = Me.gvSearch
        Me.dgSearch.Name = "dgSearch"
        Me.dgSearch.Size = New System.Drawing.Size(1024, 509)
        Me.dgSearch.TabIndex = 24
        Me.dgSearch.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvSearch})
        '
        'cms_gvMaster
        '
        Me.cms_gvMaster.BackColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.cms_gvMaster.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.cms_gvMaster.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnSaveMasterLayout, Me.btnRestoreMasterDefault})
        Me.cms_gvMaster.Name = "cmsGrid"
        Me.cms_gvMaster.Size = New System.Drawing.Size(194, 48)
        '
        'btnSaveMasterLayout
        '
        Me.btnSaveMasterLayout.Name = "btnSaveMasterLayout"
        Me.btnSaveMasterLayout.Size = New System.Drawing.Size(193, 22)
        Me.btnSaveMasterLayout.Text = "Save Layout"
        '
        'btnRestoreMasterDefault
        '
        Me.btnRestoreMasterDefault.Name = "btnRestoreMasterDefault"
        Me.btnRestoreMasterDefault.Size = New System.Drawing.Size(193, 22)
        Me.btnRestoreMasterDefault.Text = "Restore Default Layout"
        '
        'gvSearch
        '
        Me.gvSearch.Appearance.Empty.BackColor = System.Drawing.Color.White
        Me.gvSearch.Appearance.Empty.Options.UseBackColor = True
        Me.gvSearch.Appearance.FilterPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(97, Byte), Integer), CType(CType(156, Byte), Integer))
        Me.gvSearch.Appearance.FilterPanel.Options.UseBackColor = True
        Me.gvSearch.Appearance.FixedLine.BackColor = System.Drawing.Color.White
        Me.gvSearch.Appearance.FixedLine.BorderColor = System.Drawing.Color.Transparent
        Me.gvSearch.Appearance.FixedLine.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.gvSearch.Appearance.FixedLine.ForeColor = System.Drawing.SystemColors.WindowText
        Me.gvSearch.Appearance.FixedLine.Options.UseBackColor = True
        Me.gvSearch.Appearance.FixedLine.Options.UseBorderColor = True
        Me.gvSearch.Appearance.FixedLine.Options.UseFont = True
        Me.gvSearch.Appearance.FixedLine.Options.UseForeColor = True
        Me.gvSearch.Appearance.FocusedCell.BackColor = System.Drawing.Color.WhiteSmoke
        Me.gvSearch.Appearance.FocusedCell.Options.UseBackColor = True
        Me.gvSearch.Appearance.FocusedRow.BackColor = System.Drawing.Color.WhiteSmoke
        Me.gvSearch.Appearance.FocusedRow.Font = New System.Drawing.Font("Arial", 11.25!)
        Me.gvSearch.Appearance.FocusedRow.ForeColor = System.Drawing.Color.Black
        Me.gvSearch.Appearance.FocusedRow.Options.UseBackColor = True
        Me.gvSearch.Appearance.FocusedRow.Options.UseFont = True
        Me.gvSearch.Appearance.FocusedRow.Options.UseForeColor = True
        Me.gvSearch.Appearance.FooterPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(97, Byte), Integer), CType(CType(156, Byte), Integer))
        Me.gvSearch.Appearance.FooterPanel.Options.UseBackColor = True
        Me.gvSearch.Appearance.GroupFooter.Font = New System.Drawing.Font("Arial", 11.25!)
        Me.gvSearch.Appearance.GroupFooter.Options.UseFont = True
        Me.gvSearch.Appearance.GroupPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.gvSearch.Appearance.GroupPanel.Options.UseBackColor = True
        Me.gvSearch.Appearance.GroupRow.BackColor = System.Drawing.Color.White
        Me.gvSearch.Appearance.GroupRow.Font = New System.Drawing.Font("Arial", 11.25!)
        Me.gvSearch.Appearance.GroupRow.Options.UseBackColor = True
        Me.gvSearch.Appearance.GroupRow.Options.UseFont = True
        Me.gvSearch.Appearance.HeaderPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.gvSearch.Appearance.HeaderPanel.BorderColor = System.Drawing.Color.Transparent
        Me.gvSearch.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.gvSearch.Appearance.HeaderPanel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(143, Byte), Integer), CType(CType(148, Byte), Integer))
        Me.gvSearch.Appearance.HeaderPanel.Options.UseBackColor = True
        Me.gvSearch.Appearance.HeaderPanel.Options.UseBorderColor = True
        Me.gvSearch.Appearance.HeaderPanel.Options.UseFont = True
        Me.gvSearch.Appearance.HeaderPanel.Options.UseForeColor = True
        Me.gvSearch.Appearance.HideSelectionRow.BackColor = System.Drawing.Color.WhiteSmoke
        Me.gvSearch.Appearance.HideSelectionRow.Options.UseBackColor = True
        Me.gvSearch.Appearance.HorzLine.BackColor = System.Drawing.Color.Transparent
        Me.gvSearch.Appearance.HorzLine.Options.UseBackColor = True
        Me.gvSearch.Appearance.Row.BackColor = System.Drawing.Color.White
        Me.gvSearch.Appearance.Row.Font = New System.Drawing.Font("Arial", 11.25!)
        Me.gvSearch.Appearance.Row.Options.UseBackColor = True
        Me.gvSearch.Appearance.Row.Options.UseFont = True
        Me.gvSearch.Appearance.SelectedRow.BackColor = System.Drawing.Color.WhiteSmoke
        Me.gvSearch.Appearance.SelectedRow.Font = New System.Drawing.Font("Arial", 11.25!)
        Me.gvSearch.Appearance.SelectedRow.ForeColor = System.Drawing.Color.Black
        Me.gvSearch.Appearance.SelectedRow.Options.UseBackColor = True
        Me.gvSearch.Appearance.SelectedRow.Options.UseFont = True
        Me.gvSearch.Appearance.SelectedRow.Options.UseForeColor = True
        Me.gvSearch.Appearance.VertLine.BackColor = System.Drawing.Color.Transparent
        Me.gvSearch.Appearance.VertLine.Options.UseBackColor = True
        Me.gvSearch.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colReceiptNo, Me.colDocumentTime, Me.colTotal, Me.ColShipTel1, Me.colCustomerName, Me.colCardId, Me.colRemark, Me.colDate, Me.colHoldReceipt, Me.colTableNo, Me.colCreateBy, Me.colSalesPerson, Me.colInCardNo, Me.colInCardSaleApprovalNo, Me.colDeposit, Me.colRefundReceiptNo, Me.colIncardRemark1, Me.colIncardRemark2, Me.colSolvaDexOrderID})
        Me.gvSearch.DetailHeight = 450
        Me.gvSearch.GridControl = Me.dgSearch
        Me.gvSearch.Name = "gvSearch"
        Me.gvSearch.OptionsBehavior.Editable = False
        Me.gvSearch.OptionsBehavior.ReadOnly = True
        Me.gvSearch.OptionsCustomization.AllowSort = False
        Me.gvSearch.OptionsFind.FindPanelLocation = DevExpress.XtraGrid.Views.Grid.GridFindPanelLocation.Panel
        Me.gvSearch.OptionsMenu.ShowGroupSortSummaryItems = False
        Me.gvSearch.OptionsView.ColumnHeaderAutoHeight = DevExpress.Utils.DefaultBoolean.[True]
        Me.gvSearch.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
        Me.gvSearch.OptionsView.ShowGroupPanel = False
        Me.gvSearch.OptionsView.ShowIndicator = False
        Me.gvSearch.PaintStyleName = "Web"
        Me.gvSearch.RowHeight = 50
        Me.gvSearch.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colReceiptNo, DevExpress.Data.ColumnSortOrder.Descending)})
        '
        'colReceiptNo
        '
        Me.colReceiptNo.AppearanceCell.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.colReceiptNo.AppearanceCell.Options.UseFont = True
        Me.colReceiptNo.FieldName = "ReceiptNo"
        Me.colReceiptNo.Name = "colReceiptNo"
        Me.colReceiptNo.Visible = True
        Me.colReceiptNo.VisibleIndex = 0
        Me.colReceiptNo.Width = 111
        '
        'colDocumentTime
        '
        Me.colDocumentTime.Caption = "Document Time"
        Me.colDocumentTime.CustomizationCaption = "Document Time"
        Me.colDocumentTime.DisplayFormat.FormatString = "dd/MM/yyyy hh:mm:tt"
        Me.colDocumentTime.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.colDocumentTime.FieldName = "DocumentTime"
        Me.colDocumentTime.Name = "colDocumentTime"
        Me.colDocumentTime.Visible = True
        Me.colDocumentTime.VisibleIndex = 1
        Me.colDocumentTime.Width = 153
        '
        'colTotal
        '
        Me.colTotal.AppearanceCell.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.colTotal.AppearanceCell.Options.UseFont = True
        Me.colTotal.AppearanceCell.Options.UseTextOptions = True
        Me.colTotal.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colTotal.AppearanceHeader.Options.UseTextOptions = True
        Me.colTotal.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colTotal.DisplayFormat.FormatString = "N2"
        Me.colTotal.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colTotal.FieldName = "Total"
        Me.colTotal.Name = "colTotal"
        Me.colTotal.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "Total", "{0:N2}")})
        Me.colTotal.Visible = True
        Me.colTotal.VisibleIndex = 5
        Me.colTotal.Width = 80
        '
        'ColShipTel1
        '
        Me.ColShipTel1.Caption = "Mobile No"
        Me.ColShipTel1.FieldName = "ShipTel1"
        Me.ColShipTel1.Name = "ColShipTel1"
        Me.ColShipTel1.Visible = True
        Me.ColShipTel1.VisibleIndex = 3
        Me.ColShipTel1.Width = 167
        '
        'colCustomerName
        '
        Me.colCustomerName.FieldName = "CustomerName"
        Me.colCustomerName.Name = "colCustomerName"
        Me.colCustomerName.Visible = True
        Me.colCustomerName.VisibleIndex = 4
        Me.colCustomerName.Width = 341
        '
        'colCardId
        '
        Me.colCardId.AppearanceCell.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.colCardId.AppearanceCell.Options.UseFont = True
        Me.colCardId.FieldName = "CardId"
        Me.colCardId.Name = "colCardId"
        Me.colCardId.Width = 165
        '
        'colRemark
        '
        Me.colRemark.AppearanceCell.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.colRemark.AppearanceCell.Options.UseFont = True
        Me.colRemark.FieldName = "Remark"
        Me.colRemark.Name = "colRemark"
        Me.colRemark.Width = 263
        '
        'colDate
        '
        Me.colDate.AppearanceCell.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.colDate.AppearanceCell.Options.UseFont = True
        Me.colDate.DisplayFormat.FormatString = "dd/MM/yyyy"
        Me.colDate.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.colDate.FieldName = "Date"
        Me.colDate.Name = "colDate"
        Me.colDate.Width = 153
        '
        'colHoldReceipt
        '
        Me.colHoldReceipt.AppearanceCell.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.colHoldReceipt.AppearanceCell.Options.UseFont = True
        Me.colHoldReceipt.FieldName = "HoldReceipt"
        Me.colHoldReceipt.Name = "colHoldReceipt"
        Me.colHoldReceipt.Width = 144
        '
        'colTableNo
        '
        Me.colTableNo.AppearanceCell.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.colTableNo.AppearanceCell.Options.UseFont = True
        Me.colTableNo.AppearanceCell.Options.UseTextOptions = True
        Me.colTableNo.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colTableNo.AppearanceHeader.Options.UseTextOptions = True
        Me.colTableNo.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colTableNo.FieldName = "TableNo"
        Me.colTableNo.Name = "colTableNo"
        Me.colTableNo.Width = 202
        '
        'colCreateBy
        '
        Me.colCreateBy.AppearanceCell.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.colCreateBy.AppearanceCell.Options.UseFont = True
        Me.colCreateBy.AppearanceCell.Options.UseTextOptions = True
        Me.colCreateBy.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCreateBy.AppearanceHeader.Options.UseTextOptions = True
        Me.colCreateBy.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCreateBy.FieldName = "CreateBy"
        Me.colCreateBy.Name = "colCreateBy"
        Me.colCreateBy.Width = 136
        '
        'colSalesPerson
        '
        Me.colSalesPerson.AppearanceCell.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.colSalesPerson.AppearanceCell.Options.UseFont = True
        Me.colSalesPerson.AppearanceCell.Options.UseTextOptions = True
        Me.colSalesPerson.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colSalesPerson.AppearanceHeader.Options.UseTextOptions = True
        Me.colSalesPerson.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colSalesPerson.FieldName = "SalesPerson"
        Me.colSalesPerson.Name = "colSalesPerson"
        Me.colSalesPerson.Width = 136
        '
        'colInCardNo
        '
        Me.colInCardNo.AppearanceCell.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.colInCardNo.AppearanceCell.Options.UseFont = True
        Me.colInCardNo.FieldName = "InCardNo"
        Me.colInCardNo.Name = "colInCardNo"
        Me.colInCardNo.Width = 191
        '
        'colInCardSaleApprovalNo
        '
        Me.colInCardSaleApprovalNo.AppearanceCell.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.colInCardSaleApprovalNo.AppearanceCell.Options.UseFont = True
        Me.colInCardSaleApprovalNo.Caption = "Approval No (InCard)"
        Me.colInCardSaleApprovalNo.FieldName = "InCardSaleApprovalNo"
        Me.colInCardSaleApprovalNo.Name = "colInCardSaleApprovalNo"
        Me.colInCardSaleApprovalNo.Width = 193
        '
        'colDeposit
        '
        Me.colDeposit.AppearanceCell.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.colDeposit.AppearanceCell.Options.UseFont = True
        Me.colDeposit.AppearanceCell.Options.UseTextOptions = True
        Me.colDeposit.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colDeposit.AppearanceHeader.Options.UseTextOptions = True
        Me.colDeposit.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colDeposit.DisplayFormat.FormatString = "N2"
        Me.colDeposit.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colDeposit.FieldName = "Deposit"
        Me.colDeposit.Name = "colDeposit"
        Me.colDeposit.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "Deposit", "{0:N2}")})
        Me.colDeposit.Width = 113
        '
        'colRefundReceiptNo
        '
        Me.colRefundReceiptNo.FieldName = "RefundReceiptNo"
        Me.colRefundReceiptNo.Name = "colRefundReceiptNo"
        Me.colRefundReceiptNo.Visible = True
        Me.colRefundReceiptNo.VisibleIndex = 2
        Me.colRefundReceiptNo.Width = 170
        '
        'colIncardRemark1
        '
        Me.colIncardRemark1.FieldName = "IncardRemark1"
        Me.colIncardRemark1.Name = "colIncardRemark1"
        Me.colIncardRemark1.Width = 112
        '
        'colIncardRemark2
        '
        Me.colIncardRemark2.FieldName = "IncardRemark2"
        Me.colIncardRemark2.Name = "colIncardRemark2"
        Me.colIncardRemark2.Width = 109
        '
        'colSolvaDexOrderID
        '
        Me.colSolvaDexOrderID.Caption = "SolvaDexOrderID"
        Me.colSolvaDexOrderID.FieldName = "SolvaDexOrderID"
        Me.colSolvaDexOrderID.Name = "colSolvaDexOrderID"
        '
        'FnbDataSet
        '
        Me.FnbDataSet.DataSetName = "FNBDataSet"
        Me.FnbDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'BSAcCSM
        '
        Me.BSAcCSM.DataMember = "AcCSM"
        Me.BSAcCSM.DataSource = Me.FnbDataSet
        '
        'BSAcCSD
        '
        Me.BSAcCSD.DataMember = "AcCSD"
        Me.BSAcCSD.DataSource = Me.FnbDataSet
        '
        'btnAwardCoupon
        '
        Me.btnAwardCoupon.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.btnAwardCoupon.ForeColor = System.Drawing.Color.Black
        Me.btnAwardCoupon.Image = CType(resources.GetObject("btnAwardCoupon.Image"), System.Drawing.Image)
        Me.btnAwardCoupon.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnAwardCoupon.Name = "btnAwardCoupon"
        Me.btnAwardCoupon.Padding = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.btnAwardCoupon.Size = New System.Drawing.Size(95, 67)
        Me.btnAwardCoupon.Text = "Award Coupon"
        Me.btnAwardCoupon.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnAwardCoupon.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btnAwardCoupon.ToolTipText = "Resend e-Receipt email"
        '
        'frmReprintReceipt
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(11, Byte), Integer), CType(CType(41, Byte), Integer), CType(CType(101, Byte), Integer))
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(1024, 768)
        Me.Controls.Add(Me.dgSearch)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.KeyPreview = True
        Me.Name = "frmReprintReceipt"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmReprintReceipt"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ToolStrip2.ResumeLayout(False)
        Me.ToolStrip2.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        CType(Me.cboSearchBy.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DDReceiptGroup.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboFilter.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtValue.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsSearchItem, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtSearchItem, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsSearchItem, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgSearch, System.ComponentModel.ISupportInitialize).EndInit()
        Me.cms_gvMaster.ResumeLayout(False)
        CType(Me.gvSearch, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FnbDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BSAcCSM, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BSAcCSD, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
