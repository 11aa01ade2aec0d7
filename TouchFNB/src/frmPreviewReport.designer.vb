Partial Class frmPreviewReport
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPreviewReport))
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.rptCashSales = New Stimulsoft.Report.StiReport()
        Me.ToolStrip = New System.Windows.Forms.ToolStrip()
        Me.btnDesign = New System.Windows.Forms.ToolStripButton()
        Me.btnPreview = New System.Windows.Forms.ToolStripButton()
        Me.btnPrint = New System.Windows.Forms.ToolStripButton()
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.FnbDataSet = New TouchFNB.FNBDataSet()
        Me.AcCardBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LookUpDataSet = New TouchFNB.LookUpDataSet()
        Me.AcSmBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.AcPersonalBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TerminalBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.AcSmTableAdapter = New TouchFNB.LookUpDataSetTableAdapters.AcSmTableAdapter()
        Me.AcPersonalTableAdapter = New TouchFNB.LookUpDataSetTableAdapters.AcPersonalTableAdapter()
        Me.TerminalTableAdapter = New TouchFNB.LookUpDataSetTableAdapters.TerminalTableAdapter()
        Me.AcCardTableAdapter = New TouchFNB.LookUpDataSetTableAdapters.AcCardTableAdapter()
        Me.TCReport = New DevComponents.DotNetBar.TabControl()
        Me.TabControlPanel7 = New DevComponents.DotNetBar.TabControlPanel()
        Me.TabControlPanel8 = New DevComponents.DotNetBar.TabControlPanel()
        Me.rdbOnlineExchangeRefund = New System.Windows.Forms.RadioButton()
        Me.rdbOnlineDropOut = New System.Windows.Forms.RadioButton()
        Me.rdbOnlineCreditCard = New System.Windows.Forms.RadioButton()
        Me.rdbOnlineFullTaxInvoice = New System.Windows.Forms.RadioButton()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.rdbOnlineCashierSession = New System.Windows.Forms.RadioButton()
        Me.rdbOnlineDailyTotal = New System.Windows.Forms.RadioButton()
        Me.rdbOnlineDailyCollection = New System.Windows.Forms.RadioButton()
        Me.rdbOnlinePOSBill = New System.Windows.Forms.RadioButton()
        Me.rdbOnlineVoucherCoupon = New System.Windows.Forms.RadioButton()
        Me.rdbOnlineDepositCollection = New System.Windows.Forms.RadioButton()
        Me.rdbOnlineOutGoing = New System.Windows.Forms.RadioButton()
        Me.tbCrossTerminalReport = New DevComponents.DotNetBar.TabItem(Me.components)
        Me.TabControlPanel6 = New DevComponents.DotNetBar.TabControlPanel()
        Me.lblTerminalOnline = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.rbCrossDailySum = New System.Windows.Forms.RadioButton()
        Me.rbCrossDailySummryOnlineSales = New System.Windows.Forms.RadioButton()
        Me.rbCrossDailyTotal = New System.Windows.Forms.RadioButton()
        Me.rbCrossCollectionSum = New System.Windows.Forms.RadioButton()
        Me.rbCrossSalesHourSum = New System.Windows.Forms.RadioButton()
        Me.rbCrossSalesOrderHourSum = New System.Windows.Forms.RadioButton()
        Me.rbCrossDepositCollection = New System.Windows.Forms.RadioButton()
        Me.rbCrossDepositVoidSales = New System.Windows.Forms.RadioButton()
        Me.tbOnlineReport = New DevComponents.DotNetBar.TabItem(Me.components)
        Me.TabControlPanel1 = New DevComponents.DotNetBar.TabControlPanel()
        Me.rbDailySum = New System.Windows.Forms.RadioButton()
        Me.rbDailySummryOnlineSales = New System.Windows.Forms.RadioButton()
        Me.rbDailyTotal = New System.Windows.Forms.RadioButton()
        Me.rbCollectionSum = New System.Windows.Forms.RadioButton()
        Me.rbSalesHourSum = New System.Windows.Forms.RadioButton()
        Me.rbSalesOrderHourSum = New System.Windows.Forms.RadioButton()
        Me.rbDepositCollection = New System.Windows.Forms.RadioButton()
        Me.rbDepositVoidSales = New System.Windows.Forms.RadioButton()
        Me.TbSummary = New DevComponents.DotNetBar.TabItem(Me.components)
        Me.TabControlPanel5 = New DevComponents.DotNetBar.TabControlPanel()
        Me.dgSearch = New System.Windows.Forms.DataGridView()
        Me.CounterOpenBy = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CounterOpenTime = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CounterCloseBy = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CounterCloseTime = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CounterOpenAmount = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Terminal = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SysTerminalCounterHistBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.chkPrintRefund = New System.Windows.Forms.CheckBox()
        Me.chkDailyDetail = New System.Windows.Forms.CheckBox()
        Me.chkPrintDeposit = New System.Windows.Forms.CheckBox()
        Me.chkDailyCollection = New System.Windows.Forms.CheckBox()
        Me.chkDailySummary = New System.Windows.Forms.CheckBox()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.btnShowAll = New System.Windows.Forms.Button()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.tbOpenCounter = New DevComponents.DotNetBar.TabItem(Me.components)
        Me.TabControlPanel4 = New DevComponents.DotNetBar.TabControlPanel()
        Me.rdKitchen = New System.Windows.Forms.RadioButton()
        Me.rdHoldKitchen = New System.Windows.Forms.RadioButton()
        Me.rdTableSlip = New System.Windows.Forms.RadioButton()
        Me.rdWLPrgLst = New System.Windows.Forms.RadioButton()
        Me.rdWLDoneLst = New System.Windows.Forms.RadioButton()
        Me.TbMisc = New DevComponents.DotNetBar.TabItem(Me.components)
        Me.TabControlPanel3 = New DevComponents.DotNetBar.TabControlPanel()
        Me.rbAuditTrail = New System.Windows.Forms.RadioButton()
        Me.rbAuditTrailTrack = New System.Windows.Forms.RadioButton()
        Me.rbTimeAttend = New System.Windows.Forms.RadioButton()
        Me.rbUserCredit = New System.Windows.Forms.RadioButton()
        Me.TbSystem = New DevComponents.DotNetBar.TabItem(Me.components)
        Me.TabControlPanel2 = New DevComponents.DotNetBar.TabControlPanel()
        Me.rbDailyDetail = New System.Windows.Forms.RadioButton()
        Me.rbOnlineSales = New System.Windows.Forms.RadioButton()
        Me.rbCollectionDetail = New System.Windows.Forms.RadioButton()
        Me.rbRefund = New System.Windows.Forms.RadioButton()
        Me.rbTopAnalQty = New System.Windows.Forms.RadioButton()
        Me.rbTopAnalSales = New System.Windows.Forms.RadioButton()
        Me.rbSMMasterDailySales = New System.Windows.Forms.RadioButton()
        Me.rbSMItemDailySales = New System.Windows.Forms.RadioButton()
        Me.rbIncompleteSales = New System.Windows.Forms.RadioButton()
        Me.TbDetail = New DevComponents.DotNetBar.TabItem(Me.components)
        Me.rdMisc = New System.Windows.Forms.RadioButton()
        Me.rdSystem = New System.Windows.Forms.RadioButton()
        Me.rdDetail = New System.Windows.Forms.RadioButton()
        Me.rdSummary = New System.Windows.Forms.RadioButton()
        Me.rdOpenCounter = New System.Windows.Forms.RadioButton()
        Me.SysTerminalCounterHistTableAdapter = New TouchFNB.LookUpDataSetTableAdapters.SysTerminalCounterHistTableAdapter()
        Me.TabItem1 = New DevComponents.DotNetBar.TabItem(Me.components)
        Me.Label3 = New System.Windows.Forms.Label()
        Me.ToolStrip2 = New System.Windows.Forms.ToolStrip()
        Me.btnClose = New System.Windows.Forms.ToolStripButton()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.pnlBottom = New DevExpress.XtraEditors.PanelControl()
        Me.pnlLeft = New DevExpress.XtraEditors.PanelControl()
        Me.pnlLeftBottom = New DevExpress.XtraEditors.PanelControl()
        Me.pnlLeftTop = New DevExpress.XtraEditors.PanelControl()
        Me.rdbOnlineReport = New System.Windows.Forms.RadioButton()
        Me.rdCrossTerm = New System.Windows.Forms.RadioButton()
        Me.dtpStaTime = New DevExpress.XtraEditors.DateEdit()
        Me.dtpEndTime = New DevExpress.XtraEditors.DateEdit()
        Me.ExpCalendar = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.pnlRight = New DevExpress.XtraEditors.PanelControl()
        Me.ExpCondition = New DevExpress.XtraEditors.PanelControl()
        Me.cboStaCustomer = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.cboStaSalesPerson = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.cboStaCashier = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.cboStaTerminal = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.cboColumnOrder = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.cboRowOrder = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.cboStaWaiter = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.cboEndWaiter = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.cboEndCustomer = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.cboEndTerminal = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.cboEndSalesPerson = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.cboEndCashier = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.TabItem3 = New DevComponents.DotNetBar.TabItem(Me.components)
        Me.ToolStrip.SuspendLayout()
        CType(Me.FnbDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AcCardBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LookUpDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AcSmBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AcPersonalBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TerminalBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TCReport, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TCReport.SuspendLayout()
        Me.TabControlPanel7.SuspendLayout()
        Me.TabControlPanel8.SuspendLayout()
        Me.TabControlPanel6.SuspendLayout()
        Me.TabControlPanel1.SuspendLayout()
        Me.TabControlPanel5.SuspendLayout()
        CType(Me.dgSearch, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SysTerminalCounterHistBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel7.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.TabControlPanel4.SuspendLayout()
        Me.TabControlPanel3.SuspendLayout()
        Me.TabControlPanel2.SuspendLayout()
        Me.ToolStrip2.SuspendLayout()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.pnlBottom, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlBottom.SuspendLayout()
        CType(Me.pnlLeft, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlLeft.SuspendLayout()
        CType(Me.pnlLeftBottom, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlLeftBottom.SuspendLayout()
        CType(Me.pnlLeftTop, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlLeftTop.SuspendLayout()
        CType(Me.dtpStaTime.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtpStaTime.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtpEndTime.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtpEndTime.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ExpCalendar, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ExpCalendar.SuspendLayout()
        CType(Me.pnlRight, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlRight.SuspendLayout()
        CType(Me.ExpCondition, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ExpCondition.SuspendLayout()
        CType(Me.cboStaCustomer.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboStaSalesPerson.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboStaCashier.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboStaTerminal.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboColumnOrder.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboRowOrder.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboStaWaiter.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboEndWaiter.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboEndCustomer.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboEndTerminal.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboEndSalesPerson.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboEndCashier.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'rptCashSales
        '
        Me.rptCashSales.CookieContainer = Nothing
        Me.rptCashSales.EngineVersion = Stimulsoft.Report.Engine.StiEngineVersion.EngineV2
        Me.rptCashSales.Key = "50e0c171c8704fcdba8b6bb107d8f61e"
        Me.rptCashSales.ReferencedAssemblies = New String() {"System.Dll", "System.Drawing.Dll", "System.Windows.Forms.Dll", "System.Data.Dll", "System.Xml.Dll", "Stimulsoft.Controls.Dll", "Stimulsoft.Base.Dll", "Stimulsoft.Report.Dll"}
        Me.rptCashSales.ReportAlias = "Report"
        Me.rptCashSales.ReportGuid = "6c2430d559bc4b549f8a8a8d118ac893"
        Me.rptCashSales.ReportName = "Report"
        Me.rptCashSales.ReportSource = Nothing
        Me.rptCashSales.ReportUnit = Stimulsoft.Report.StiReportUnitType.Inches
        Me.rptCashSales.ScriptLanguage = Stimulsoft.Report.StiReportLanguageType.VB
        Me.rptCashSales.UseProgressInThread = False
        '
        'ToolStrip
        '
        Me.ToolStrip.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ToolStrip.Dock = System.Windows.Forms.DockStyle.Right
        Me.ToolStrip.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip.ImageScalingSize = New System.Drawing.Size(80, 80)
        Me.ToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnDesign, Me.btnPreview, Me.btnPrint})
        Me.ToolStrip.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.HorizontalStackWithOverflow
        Me.ToolStrip.Location = New System.Drawing.Point(820, 0)
        Me.ToolStrip.Name = "ToolStrip"
        Me.ToolStrip.Size = New System.Drawing.Size(204, 110)
        Me.ToolStrip.TabIndex = 9
        Me.ToolStrip.Text = "Terminal Setting"
        '
        'btnDesign
        '
        Me.btnDesign.ForeColor = System.Drawing.Color.FromArgb(CType(CType(28, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(105, Byte), Integer))
        Me.btnDesign.Image = CType(resources.GetObject("btnDesign.Image"), System.Drawing.Image)
        Me.btnDesign.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btnDesign.ImageTransparentColor = System.Drawing.Color.Red
        Me.btnDesign.Name = "btnDesign"
        Me.btnDesign.Padding = New System.Windows.Forms.Padding(0, 0, 15, 0)
        Me.btnDesign.Size = New System.Drawing.Size(67, 107)
        Me.btnDesign.Text = "&Design"
        Me.btnDesign.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnDesign.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btnDesign.ToolTipText = "Design (F7)"
        '
        'btnPreview
        '
        Me.btnPreview.ForeColor = System.Drawing.Color.FromArgb(CType(CType(28, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(105, Byte), Integer))
        Me.btnPreview.Image = CType(resources.GetObject("btnPreview.Image"), System.Drawing.Image)
        Me.btnPreview.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btnPreview.ImageTransparentColor = System.Drawing.Color.Red
        Me.btnPreview.Name = "btnPreview"
        Me.btnPreview.Padding = New System.Windows.Forms.Padding(0, 0, 15, 0)
        Me.btnPreview.Size = New System.Drawing.Size(67, 107)
        Me.btnPreview.Text = "Preview"
        Me.btnPreview.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnPreview.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btnPreview.ToolTipText = "Preview (F8)"
        '
        'btnPrint
        '
        Me.btnPrint.ForeColor = System.Drawing.Color.FromArgb(CType(CType(28, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(105, Byte), Integer))
        Me.btnPrint.Image = CType(resources.GetObject("btnPrint.Image"), System.Drawing.Image)
        Me.btnPrint.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btnPrint.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Padding = New System.Windows.Forms.Padding(0, 0, 15, 0)
        Me.btnPrint.Size = New System.Drawing.Size(67, 107)
        Me.btnPrint.Text = "Print"
        Me.btnPrint.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnPrint.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btnPrint.ToolTipText = "Print (F6)"
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        '
        'FnbDataSet
        '
        Me.FnbDataSet.DataSetName = "FNBDataSet"
        Me.FnbDataSet.EnforceConstraints = False
        Me.FnbDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'AcCardBindingSource
        '
        Me.AcCardBindingSource.DataMember = "AcCard"
        Me.AcCardBindingSource.DataSource = Me.LookUpDataSet
        '
        'LookUpDataSet
        '
        Me.LookUpDataSet.DataSetName = "LookUpDataSet"
        Me.LookUpDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'AcSmBindingSource
        '
        Me.AcSmBindingSource.DataMember = "AcSm"
        Me.AcSmBindingSource.DataSource = Me.LookUpDataSet
        '
        'AcPersonalBindingSource
        '
        Me.AcPersonalBindingSource.DataMember = "AcPersonal"
        Me.AcPersonalBindingSource.DataSource = Me.LookUpDataSet
        '
        'TerminalBindingSource
        '
        Me.TerminalBindingSource.DataMember = "Terminal"
        Me.TerminalBindingSource.DataSource = Me.LookUpDataSet
        '
        'AcSmTableAdapter
        '
        Me.AcSmTableAdapter.ClearBeforeFill = True
        '
        'AcPersonalTableAdapter
        '
        Me.AcPersonalTableAdapter.ClearBeforeFill = True
        '
        'TerminalTableAdapter
        '
        Me.TerminalTableAdapter.ClearBeforeFill = True
        '
        'AcCardTableAdapter
        '
        Me.AcCardTableAdapter.ClearBeforeFill = True
        '
        'TCReport
        '
        Me.TCReport.BackColor = System.Drawing.Color.White
        Me.TCReport.CanReorderTabs = True
        Me.TCReport.Controls.Add(Me.TabControlPanel1)
        Me.TCReport.Controls.Add(Me.TabControlPanel7)
        Me.TCReport.Controls.Add(Me.TabControlPanel6)
        Me.TCReport.Controls.Add(Me.TabControlPanel5)
        Me.TCReport.Controls.Add(Me.TabControlPanel4)
        Me.TCReport.Controls.Add(Me.TabControlPanel3)
        Me.TCReport.Controls.Add(Me.TabControlPanel2)
        Me.TCReport.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TCReport.Location = New System.Drawing.Point(0, 0)
        Me.TCReport.Name = "TCReport"
        Me.TCReport.SelectedTabFont = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TCReport.SelectedTabIndex = 0
        Me.TCReport.Size = New System.Drawing.Size(594, 508)
        Me.TCReport.TabIndex = 52
        Me.TCReport.TabLayoutType = DevComponents.DotNetBar.eTabLayoutType.MultilineWithNavigationBox
        Me.TCReport.Tabs.Add(Me.TbSummary)
        Me.TCReport.Tabs.Add(Me.TbDetail)
        Me.TCReport.Tabs.Add(Me.TbSystem)
        Me.TCReport.Tabs.Add(Me.TbMisc)
        Me.TCReport.Tabs.Add(Me.tbOpenCounter)
        Me.TCReport.Tabs.Add(Me.tbCrossTerminalReport)
        Me.TCReport.Tabs.Add(Me.tbOnlineReport)
        Me.TCReport.TabsVisible = False
        Me.TCReport.Text = "TabControl1"
        '
        'TabControlPanel7
        '
        Me.TabControlPanel7.Controls.Add(Me.TabControlPanel8)
        Me.TabControlPanel7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControlPanel7.Location = New System.Drawing.Point(0, 26)
        Me.TabControlPanel7.Name = "TabControlPanel7"
        Me.TabControlPanel7.Padding = New System.Windows.Forms.Padding(1)
        Me.TabControlPanel7.Size = New System.Drawing.Size(594, 482)
        Me.TabControlPanel7.Style.BackColor1.Color = System.Drawing.Color.White
        Me.TabControlPanel7.Style.BackColor2.Color = System.Drawing.Color.White
        Me.TabControlPanel7.Style.BorderColor.Color = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(97, Byte), Integer), CType(CType(156, Byte), Integer))
        Me.TabControlPanel7.Style.BorderSide = DevComponents.DotNetBar.eBorderSide.None
        Me.TabControlPanel7.Style.BorderWidth = 0
        Me.TabControlPanel7.Style.GradientAngle = 90
        Me.TabControlPanel7.TabIndex = 7
        Me.TabControlPanel7.TabItem = Me.tbOnlineReport
        Me.TabControlPanel7.UseCustomStyle = True
        '
        'TabControlPanel8
        '
        Me.TabControlPanel8.Controls.Add(Me.rdbOnlineExchangeRefund)
        Me.TabControlPanel8.Controls.Add(Me.rdbOnlineDropOut)
        Me.TabControlPanel8.Controls.Add(Me.rdbOnlineCreditCard)
        Me.TabControlPanel8.Controls.Add(Me.rdbOnlineFullTaxInvoice)
        Me.TabControlPanel8.Controls.Add(Me.LabelControl4)
        Me.TabControlPanel8.Controls.Add(Me.LabelControl5)
        Me.TabControlPanel8.Controls.Add(Me.rdbOnlineCashierSession)
        Me.TabControlPanel8.Controls.Add(Me.rdbOnlineDailyTotal)
        Me.TabControlPanel8.Controls.Add(Me.rdbOnlineDailyCollection)
        Me.TabControlPanel8.Controls.Add(Me.rdbOnlinePOSBill)
        Me.TabControlPanel8.Controls.Add(Me.rdbOnlineVoucherCoupon)
        Me.TabControlPanel8.Controls.Add(Me.rdbOnlineDepositCollection)
        Me.TabControlPanel8.Controls.Add(Me.rdbOnlineOutGoing)
        Me.TabControlPanel8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControlPanel8.Location = New System.Drawing.Point(1, 1)
        Me.TabControlPanel8.Name = "TabControlPanel8"
        Me.TabControlPanel8.Padding = New System.Windows.Forms.Padding(1)
        Me.TabControlPanel8.Size = New System.Drawing.Size(592, 480)
        Me.TabControlPanel8.Style.BackColor1.Color = System.Drawing.Color.White
        Me.TabControlPanel8.Style.BackColor2.Color = System.Drawing.Color.White
        Me.TabControlPanel8.Style.BorderColor.Color = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(97, Byte), Integer), CType(CType(156, Byte), Integer))
        Me.TabControlPanel8.Style.BorderSide = DevComponents.DotNetBar.eBorderSide.None
        Me.TabControlPanel8.Style.BorderWidth = 0
        Me.TabControlPanel8.Style.GradientAngle = 90
        Me.TabControlPanel8.TabIndex = 7
        Me.TabControlPanel8.TabItem = Me.tbCrossTerminalReport
        Me.TabControlPanel8.UseCustomStyle = True
        '
        'rdbOnlineExchangeRefund
        '
        Me.rdbOnlineExchangeRefund.Appearance = System.Windows.Forms.Appearance.Button
        Me.rdbOnlineExchangeRefund.BackColor = System.Drawing.Color.White
        Me.rdbOnlineExchangeRefund.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.rdbOnlineExchangeRefund.FlatAppearance.BorderSize = 2
        Me.rdbOnlineExchangeRefund.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(233, Byte), Integer))
        Me.rdbOnlineExchangeRefund.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rdbOnlineExchangeRefund.ForeColor = System.Drawing.Color.Black
        Me.rdbOnlineExchangeRefund.Image = CType(resources.GetObject("rdbOnlineExchangeRefund.Image"), System.Drawing.Image)
        Me.rdbOnlineExchangeRefund.Location = New System.Drawing.Point(238, 242)
        Me.rdbOnlineExchangeRefund.Name = "rdbOnlineExchangeRefund"
        Me.rdbOnlineExchangeRefund.Size = New System.Drawing.Size(105, 105)
        Me.rdbOnlineExchangeRefund.TabIndex = 47
        Me.rdbOnlineExchangeRefund.Text = "Exchange/Refund"
        Me.rdbOnlineExchangeRefund.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.rdbOnlineExchangeRefund.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.rdbOnlineExchangeRefund.UseVisualStyleBackColor = False
        '
        'rdbOnlineDropOut
        '
        Me.rdbOnlineDropOut.Appearance = System.Windows.Forms.Appearance.Button
        Me.rdbOnlineDropOut.BackColor = System.Drawing.Color.White
        Me.rdbOnlineDropOut.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.rdbOnlineDropOut.FlatAppearance.BorderSize = 2
        Me.rdbOnlineDropOut.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(233, Byte), Integer))
        Me.rdbOnlineDropOut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rdbOnlineDropOut.ForeColor = System.Drawing.Color.Black
        Me.rdbOnlineDropOut.Image = CType(resources.GetObject("rdbOnlineDropOut.Image"), System.Drawing.Image)
        Me.rdbOnlineDropOut.Location = New System.Drawing.Point(125, 242)
        Me.rdbOnlineDropOut.Name = "rdbOnlineDropOut"
        Me.rdbOnlineDropOut.Size = New System.Drawing.Size(105, 105)
        Me.rdbOnlineDropOut.TabIndex = 44
        Me.rdbOnlineDropOut.Text = "Drop Out"
        Me.rdbOnlineDropOut.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.rdbOnlineDropOut.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.rdbOnlineDropOut.UseVisualStyleBackColor = False
        '
        'rdbOnlineCreditCard
        '
        Me.rdbOnlineCreditCard.Appearance = System.Windows.Forms.Appearance.Button
        Me.rdbOnlineCreditCard.BackColor = System.Drawing.Color.White
        Me.rdbOnlineCreditCard.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.rdbOnlineCreditCard.FlatAppearance.BorderSize = 2
        Me.rdbOnlineCreditCard.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(233, Byte), Integer))
        Me.rdbOnlineCreditCard.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rdbOnlineCreditCard.ForeColor = System.Drawing.Color.Black
        Me.rdbOnlineCreditCard.Image = CType(resources.GetObject("rdbOnlineCreditCard.Image"), System.Drawing.Image)
        Me.rdbOnlineCreditCard.Location = New System.Drawing.Point(347, 131)
        Me.rdbOnlineCreditCard.Name = "rdbOnlineCreditCard"
        Me.rdbOnlineCreditCard.Size = New System.Drawing.Size(105, 105)
        Me.rdbOnlineCreditCard.TabIndex = 45
        Me.rdbOnlineCreditCard.Text = "Credit Card"
        Me.rdbOnlineCreditCard.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.rdbOnlineCreditCard.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.rdbOnlineCreditCard.UseVisualStyleBackColor = False
        '
        'rdbOnlineFullTaxInvoice
        '
        Me.rdbOnlineFullTaxInvoice.Appearance = System.Windows.Forms.Appearance.Button
        Me.rdbOnlineFullTaxInvoice.AutoEllipsis = True
        Me.rdbOnlineFullTaxInvoice.BackColor = System.Drawing.Color.White
        Me.rdbOnlineFullTaxInvoice.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.rdbOnlineFullTaxInvoice.FlatAppearance.BorderSize = 2
        Me.rdbOnlineFullTaxInvoice.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(233, Byte), Integer))
        Me.rdbOnlineFullTaxInvoice.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rdbOnlineFullTaxInvoice.ForeColor = System.Drawing.Color.Black
        Me.rdbOnlineFullTaxInvoice.Image = CType(resources.GetObject("rdbOnlineFullTaxInvoice.Image"), System.Drawing.Image)
        Me.rdbOnlineFullTaxInvoice.Location = New System.Drawing.Point(16, 243)
        Me.rdbOnlineFullTaxInvoice.Name = "rdbOnlineFullTaxInvoice"
        Me.rdbOnlineFullTaxInvoice.Size = New System.Drawing.Size(105, 105)
        Me.rdbOnlineFullTaxInvoice.TabIndex = 46
        Me.rdbOnlineFullTaxInvoice.Text = "Full Tax Invoice"
        Me.rdbOnlineFullTaxInvoice.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.rdbOnlineFullTaxInvoice.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.rdbOnlineFullTaxInvoice.UseVisualStyleBackColor = False
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl4.Appearance.ForeColor = System.Drawing.Color.Red
        Me.LabelControl4.Appearance.Options.UseFont = True
        Me.LabelControl4.Appearance.Options.UseForeColor = True
        Me.LabelControl4.Appearance.Options.UseTextOptions = True
        Me.LabelControl4.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LabelControl4.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl4.Location = New System.Drawing.Point(103, 7)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(476, 50)
        Me.LabelControl4.TabIndex = 43
        Me.LabelControl4.Text = "Offline "
        Me.LabelControl4.Visible = False
        '
        'LabelControl5
        '
        Me.LabelControl5.Location = New System.Drawing.Point(14, 26)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(41, 13)
        Me.LabelControl5.TabIndex = 42
        Me.LabelControl5.Text = "Status : "
        Me.LabelControl5.Visible = False
        '
        'rdbOnlineCashierSession
        '
        Me.rdbOnlineCashierSession.Appearance = System.Windows.Forms.Appearance.Button
        Me.rdbOnlineCashierSession.AutoEllipsis = True
        Me.rdbOnlineCashierSession.BackColor = System.Drawing.Color.White
        Me.rdbOnlineCashierSession.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.rdbOnlineCashierSession.FlatAppearance.BorderSize = 2
        Me.rdbOnlineCashierSession.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(233, Byte), Integer))
        Me.rdbOnlineCashierSession.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rdbOnlineCashierSession.ForeColor = System.Drawing.Color.Black
        Me.rdbOnlineCashierSession.Image = CType(resources.GetObject("rdbOnlineCashierSession.Image"), System.Drawing.Image)
        Me.rdbOnlineCashierSession.Location = New System.Drawing.Point(347, 21)
        Me.rdbOnlineCashierSession.Name = "rdbOnlineCashierSession"
        Me.rdbOnlineCashierSession.Size = New System.Drawing.Size(105, 105)
        Me.rdbOnlineCashierSession.TabIndex = 38
        Me.rdbOnlineCashierSession.Text = "Cashier Session"
        Me.rdbOnlineCashierSession.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.rdbOnlineCashierSession.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.rdbOnlineCashierSession.UseVisualStyleBackColor = False
        '
        'rdbOnlineDailyTotal
        '
        Me.rdbOnlineDailyTotal.Appearance = System.Windows.Forms.Appearance.Button
        Me.rdbOnlineDailyTotal.BackColor = System.Drawing.Color.White
        Me.rdbOnlineDailyTotal.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.rdbOnlineDailyTotal.FlatAppearance.BorderSize = 2
        Me.rdbOnlineDailyTotal.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(233, Byte), Integer))
        Me.rdbOnlineDailyTotal.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rdbOnlineDailyTotal.ForeColor = System.Drawing.Color.Black
        Me.rdbOnlineDailyTotal.Image = CType(resources.GetObject("rdbOnlineDailyTotal.Image"), System.Drawing.Image)
        Me.rdbOnlineDailyTotal.Location = New System.Drawing.Point(126, 21)
        Me.rdbOnlineDailyTotal.Name = "rdbOnlineDailyTotal"
        Me.rdbOnlineDailyTotal.Size = New System.Drawing.Size(105, 105)
        Me.rdbOnlineDailyTotal.TabIndex = 37
        Me.rdbOnlineDailyTotal.Text = "Daily Total"
        Me.rdbOnlineDailyTotal.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.rdbOnlineDailyTotal.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.rdbOnlineDailyTotal.UseVisualStyleBackColor = False
        '
        'rdbOnlineDailyCollection
        '
        Me.rdbOnlineDailyCollection.Appearance = System.Windows.Forms.Appearance.Button
        Me.rdbOnlineDailyCollection.BackColor = System.Drawing.Color.White
        Me.rdbOnlineDailyCollection.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.rdbOnlineDailyCollection.FlatAppearance.BorderSize = 2
        Me.rdbOnlineDailyCollection.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(233, Byte), Integer))
        Me.rdbOnlineDailyCollection.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rdbOnlineDailyCollection.ForeColor = System.Drawing.Color.Black
        Me.rdbOnlineDailyCollection.Image = CType(resources.GetObject("rdbOnlineDailyCollection.Image"), System.Drawing.Image)
        Me.rdbOnlineDailyCollection.Location = New System.Drawing.Point(15, 21)
        Me.rdbOnlineDailyCollection.Name = "rdbOnlineDailyCollection"
        Me.rdbOnlineDailyCollection.Size = New System.Drawing.Size(105, 105)
        Me.rdbOnlineDailyCollection.TabIndex = 32
        Me.rdbOnlineDailyCollection.Text = "Daily Collection"
        Me.rdbOnlineDailyCollection.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.rdbOnlineDailyCollection.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.rdbOnlineDailyCollection.UseVisualStyleBackColor = False
        '
        'rdbOnlinePOSBill
        '
        Me.rdbOnlinePOSBill.Appearance = System.Windows.Forms.Appearance.Button
        Me.rdbOnlinePOSBill.BackColor = System.Drawing.Color.White
        Me.rdbOnlinePOSBill.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.rdbOnlinePOSBill.FlatAppearance.BorderSize = 2
        Me.rdbOnlinePOSBill.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(233, Byte), Integer))
        Me.rdbOnlinePOSBill.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rdbOnlinePOSBill.ForeColor = System.Drawing.Color.Black
        Me.rdbOnlinePOSBill.Image = CType(resources.GetObject("rdbOnlinePOSBill.Image"), System.Drawing.Image)
        Me.rdbOnlinePOSBill.Location = New System.Drawing.Point(124, 131)
        Me.rdbOnlinePOSBill.Name = "rdbOnlinePOSBill"
        Me.rdbOnlinePOSBill.Size = New System.Drawing.Size(105, 105)
        Me.rdbOnlinePOSBill.TabIndex = 33
        Me.rdbOnlinePOSBill.Text = "POS Bill"
        Me.rdbOnlinePOSBill.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.rdbOnlinePOSBill.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.rdbOnlinePOSBill.UseVisualStyleBackColor = False
        '
        'rdbOnlineVoucherCoupon
        '
        Me.rdbOnlineVoucherCoupon.Appearance = System.Windows.Forms.Appearance.Button
        Me.rdbOnlineVoucherCoupon.BackColor = System.Drawing.Color.White
        Me.rdbOnlineVoucherCoupon.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.rdbOnlineVoucherCoupon.FlatAppearance.BorderSize = 2
        Me.rdbOnlineVoucherCoupon.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(233, Byte), Integer))
        Me.rdbOnlineVoucherCoupon.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rdbOnlineVoucherCoupon.ForeColor = System.Drawing.Color.Black
        Me.rdbOnlineVoucherCoupon.Image = CType(resources.GetObject("rdbOnlineVoucherCoupon.Image"), System.Drawing.Image)
        Me.rdbOnlineVoucherCoupon.Location = New System.Drawing.Point(236, 131)
        Me.rdbOnlineVoucherCoupon.Name = "rdbOnlineVoucherCoupon"
        Me.rdbOnlineVoucherCoupon.Size = New System.Drawing.Size(105, 105)
        Me.rdbOnlineVoucherCoupon.TabIndex = 34
        Me.rdbOnlineVoucherCoupon.Text = "Voucher/Coupon"
        Me.rdbOnlineVoucherCoupon.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.rdbOnlineVoucherCoupon.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.rdbOnlineVoucherCoupon.UseVisualStyleBackColor = False
        '
        'rdbOnlineDepositCollection
        '
        Me.rdbOnlineDepositCollection.Appearance = System.Windows.Forms.Appearance.Button
        Me.rdbOnlineDepositCollection.AutoEllipsis = True
        Me.rdbOnlineDepositCollection.BackColor = System.Drawing.Color.White
        Me.rdbOnlineDepositCollection.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.rdbOnlineDepositCollection.FlatAppearance.BorderSize = 2
        Me.rdbOnlineDepositCollection.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(233, Byte), Integer))
        Me.rdbOnlineDepositCollection.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rdbOnlineDepositCollection.ForeColor = System.Drawing.Color.Black
        Me.rdbOnlineDepositCollection.Image = CType(resources.GetObject("rdbOnlineDepositCollection.Image"), System.Drawing.Image)
        Me.rdbOnlineDepositCollection.Location = New System.Drawing.Point(236, 21)
        Me.rdbOnlineDepositCollection.Name = "rdbOnlineDepositCollection"
        Me.rdbOnlineDepositCollection.Size = New System.Drawing.Size(105, 105)
        Me.rdbOnlineDepositCollection.TabIndex = 35
        Me.rdbOnlineDepositCollection.Text = "Deposit Collection"
        Me.rdbOnlineDepositCollection.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.rdbOnlineDepositCollection.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.rdbOnlineDepositCollection.UseVisualStyleBackColor = False
        '
        'rdbOnlineOutGoing
        '
        Me.rdbOnlineOutGoing.Appearance = System.Windows.Forms.Appearance.Button
        Me.rdbOnlineOutGoing.AutoEllipsis = True
        Me.rdbOnlineOutGoing.BackColor = System.Drawing.Color.White
        Me.rdbOnlineOutGoing.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.rdbOnlineOutGoing.FlatAppearance.BorderSize = 2
        Me.rdbOnlineOutGoing.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(233, Byte), Integer))
        Me.rdbOnlineOutGoing.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rdbOnlineOutGoing.ForeColor = System.Drawing.Color.Black
        Me.rdbOnlineOutGoing.Image = CType(resources.GetObject("rdbOnlineOutGoing.Image"), System.Drawing.Image)
        Me.rdbOnlineOutGoing.Location = New System.Drawing.Point(15, 132)
        Me.rdbOnlineOutGoing.Name = "rdbOnlineOutGoing"
        Me.rdbOnlineOutGoing.Size = New System.Drawing.Size(105, 105)
        Me.rdbOnlineOutGoing.TabIndex = 36
        Me.rdbOnlineOutGoing.Text = "Out Going"
        Me.rdbOnlineOutGoing.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.rdbOnlineOutGoing.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.rdbOnlineOutGoing.UseVisualStyleBackColor = False
        '
        'tbCrossTerminalReport
        '
        Me.tbCrossTerminalReport.AttachedControl = Me.TabControlPanel6
        Me.tbCrossTerminalReport.Name = "tbCrossTerminalReport"
        Me.tbCrossTerminalReport.Text = "CrossTerm"
        '
        'TabControlPanel6
        '
        Me.TabControlPanel6.Controls.Add(Me.lblTerminalOnline)
        Me.TabControlPanel6.Controls.Add(Me.LabelControl3)
        Me.TabControlPanel6.Controls.Add(Me.rbCrossDailySum)
        Me.TabControlPanel6.Controls.Add(Me.rbCrossDailySummryOnlineSales)
        Me.TabControlPanel6.Controls.Add(Me.rbCrossDailyTotal)
        Me.TabControlPanel6.Controls.Add(Me.rbCrossCollectionSum)
        Me.TabControlPanel6.Controls.Add(Me.rbCrossSalesHourSum)
        Me.TabControlPanel6.Controls.Add(Me.rbCrossSalesOrderHourSum)
        Me.TabControlPanel6.Controls.Add(Me.rbCrossDepositCollection)
        Me.TabControlPanel6.Controls.Add(Me.rbCrossDepositVoidSales)
        Me.TabControlPanel6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControlPanel6.Location = New System.Drawing.Point(0, 26)
        Me.TabControlPanel6.Name = "TabControlPanel6"
        Me.TabControlPanel6.Padding = New System.Windows.Forms.Padding(1)
        Me.TabControlPanel6.Size = New System.Drawing.Size(594, 482)
        Me.TabControlPanel6.Style.BackColor1.Color = System.Drawing.Color.White
        Me.TabControlPanel6.Style.BackColor2.Color = System.Drawing.Color.White
        Me.TabControlPanel6.Style.BorderColor.Color = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(97, Byte), Integer), CType(CType(156, Byte), Integer))
        Me.TabControlPanel6.Style.BorderSide = DevComponents.DotNetBar.eBorderSide.None
        Me.TabControlPanel6.Style.BorderWidth = 0
        Me.TabControlPanel6.Style.GradientAngle = 90
        Me.TabControlPanel6.TabIndex = 6
        Me.TabControlPanel6.TabItem = Me.tbCrossTerminalReport
        Me.TabControlPanel6.UseCustomStyle = True
        '
        'lblTerminalOnline
        '
        Me.lblTerminalOnline.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTerminalOnline.Appearance.Options.UseFont = True
        Me.lblTerminalOnline.Appearance.Options.UseTextOptions = True
        Me.lblTerminalOnline.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblTerminalOnline.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblTerminalOnline.Location = New System.Drawing.Point(104, 12)
        Me.lblTerminalOnline.Name = "lblTerminalOnline"
        Me.lblTerminalOnline.Size = New System.Drawing.Size(476, 50)
        Me.lblTerminalOnline.TabIndex = 41
        Me.lblTerminalOnline.Text = "Terminal Online : "
        '
        'LabelControl3
        '
        Me.LabelControl3.Location = New System.Drawing.Point(15, 31)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(83, 13)
        Me.LabelControl3.TabIndex = 40
        Me.LabelControl3.Text = "Terminal Online : "
        '
        'rbCrossDailySum
        '
        Me.rbCrossDailySum.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbCrossDailySum.AutoEllipsis = True
        Me.rbCrossDailySum.BackColor = System.Drawing.Color.White
        Me.rbCrossDailySum.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.rbCrossDailySum.FlatAppearance.BorderSize = 2
        Me.rbCrossDailySum.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(233, Byte), Integer))
        Me.rbCrossDailySum.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbCrossDailySum.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbCrossDailySum.ForeColor = System.Drawing.Color.Black
        Me.rbCrossDailySum.Image = CType(resources.GetObject("rbCrossDailySum.Image"), System.Drawing.Image)
        Me.rbCrossDailySum.Location = New System.Drawing.Point(15, 71)
        Me.rbCrossDailySum.Name = "rbCrossDailySum"
        Me.rbCrossDailySum.Size = New System.Drawing.Size(105, 105)
        Me.rbCrossDailySum.TabIndex = 39
        Me.rbCrossDailySum.Text = "Daily Summary "
        Me.rbCrossDailySum.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.rbCrossDailySum.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.rbCrossDailySum.UseVisualStyleBackColor = False
        '
        'rbCrossDailySummryOnlineSales
        '
        Me.rbCrossDailySummryOnlineSales.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbCrossDailySummryOnlineSales.AutoEllipsis = True
        Me.rbCrossDailySummryOnlineSales.BackColor = System.Drawing.Color.White
        Me.rbCrossDailySummryOnlineSales.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.rbCrossDailySummryOnlineSales.FlatAppearance.BorderSize = 2
        Me.rbCrossDailySummryOnlineSales.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(233, Byte), Integer))
        Me.rbCrossDailySummryOnlineSales.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbCrossDailySummryOnlineSales.ForeColor = System.Drawing.Color.Black
        Me.rbCrossDailySummryOnlineSales.Image = CType(resources.GetObject("rbCrossDailySummryOnlineSales.Image"), System.Drawing.Image)
        Me.rbCrossDailySummryOnlineSales.Location = New System.Drawing.Point(15, 181)
        Me.rbCrossDailySummryOnlineSales.Name = "rbCrossDailySummryOnlineSales"
        Me.rbCrossDailySummryOnlineSales.Size = New System.Drawing.Size(105, 105)
        Me.rbCrossDailySummryOnlineSales.TabIndex = 38
        Me.rbCrossDailySummryOnlineSales.Text = "Daily Summary Online Sales"
        Me.rbCrossDailySummryOnlineSales.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.rbCrossDailySummryOnlineSales.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.rbCrossDailySummryOnlineSales.UseVisualStyleBackColor = False
        '
        'rbCrossDailyTotal
        '
        Me.rbCrossDailyTotal.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbCrossDailyTotal.BackColor = System.Drawing.Color.White
        Me.rbCrossDailyTotal.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.rbCrossDailyTotal.FlatAppearance.BorderSize = 2
        Me.rbCrossDailyTotal.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(233, Byte), Integer))
        Me.rbCrossDailyTotal.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbCrossDailyTotal.ForeColor = System.Drawing.Color.Black
        Me.rbCrossDailyTotal.Image = CType(resources.GetObject("rbCrossDailyTotal.Image"), System.Drawing.Image)
        Me.rbCrossDailyTotal.Location = New System.Drawing.Point(238, 71)
        Me.rbCrossDailyTotal.Name = "rbCrossDailyTotal"
        Me.rbCrossDailyTotal.Size = New System.Drawing.Size(105, 105)
        Me.rbCrossDailyTotal.TabIndex = 37
        Me.rbCrossDailyTotal.Text = "Daily Total"
        Me.rbCrossDailyTotal.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.rbCrossDailyTotal.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.rbCrossDailyTotal.UseVisualStyleBackColor = False
        '
        'rbCrossCollectionSum
        '
        Me.rbCrossCollectionSum.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbCrossCollectionSum.BackColor = System.Drawing.Color.White
        Me.rbCrossCollectionSum.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.rbCrossCollectionSum.FlatAppearance.BorderSize = 2
        Me.rbCrossCollectionSum.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(233, Byte), Integer))
        Me.rbCrossCollectionSum.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbCrossCollectionSum.ForeColor = System.Drawing.Color.Black
        Me.rbCrossCollectionSum.Image = CType(resources.GetObject("rbCrossCollectionSum.Image"), System.Drawing.Image)
        Me.rbCrossCollectionSum.Location = New System.Drawing.Point(127, 71)
        Me.rbCrossCollectionSum.Name = "rbCrossCollectionSum"
        Me.rbCrossCollectionSum.Size = New System.Drawing.Size(105, 105)
        Me.rbCrossCollectionSum.TabIndex = 32
        Me.rbCrossCollectionSum.Text = "Daily Collection"
        Me.rbCrossCollectionSum.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.rbCrossCollectionSum.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.rbCrossCollectionSum.UseVisualStyleBackColor = False
        '
        'rbCrossSalesHourSum
        '
        Me.rbCrossSalesHourSum.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbCrossSalesHourSum.BackColor = System.Drawing.Color.White
        Me.rbCrossSalesHourSum.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.rbCrossSalesHourSum.FlatAppearance.BorderSize = 2
        Me.rbCrossSalesHourSum.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(233, Byte), Integer))
        Me.rbCrossSalesHourSum.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbCrossSalesHourSum.ForeColor = System.Drawing.Color.Black
        Me.rbCrossSalesHourSum.Image = CType(resources.GetObject("rbCrossSalesHourSum.Image"), System.Drawing.Image)
        Me.rbCrossSalesHourSum.Location = New System.Drawing.Point(237, 181)
        Me.rbCrossSalesHourSum.Name = "rbCrossSalesHourSum"
        Me.rbCrossSalesHourSum.Size = New System.Drawing.Size(105, 105)
        Me.rbCrossSalesHourSum.TabIndex = 33
        Me.rbCrossSalesHourSum.Text = "Payment Sales By Hour"
        Me.rbCrossSalesHourSum.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.rbCrossSalesHourSum.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.rbCrossSalesHourSum.UseVisualStyleBackColor = False
        '
        'rbCrossSalesOrderHourSum
        '
        Me.rbCrossSalesOrderHourSum.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbCrossSalesOrderHourSum.BackColor = System.Drawing.Color.White
        Me.rbCrossSalesOrderHourSum.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.rbCrossSalesOrderHourSum.FlatAppearance.BorderSize = 2
        Me.rbCrossSalesOrderHourSum.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(233, Byte), Integer))
        Me.rbCrossSalesOrderHourSum.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbCrossSalesOrderHourSum.ForeColor = System.Drawing.Color.Black
        Me.rbCrossSalesOrderHourSum.Image = CType(resources.GetObject("rbCrossSalesOrderHourSum.Image"), System.Drawing.Image)
        Me.rbCrossSalesOrderHourSum.Location = New System.Drawing.Point(349, 181)
        Me.rbCrossSalesOrderHourSum.Name = "rbCrossSalesOrderHourSum"
        Me.rbCrossSalesOrderHourSum.Size = New System.Drawing.Size(105, 105)
        Me.rbCrossSalesOrderHourSum.TabIndex = 34
        Me.rbCrossSalesOrderHourSum.Text = "Order Sales By Hour"
        Me.rbCrossSalesOrderHourSum.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.rbCrossSalesOrderHourSum.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.rbCrossSalesOrderHourSum.UseVisualStyleBackColor = False
        '
        'rbCrossDepositCollection
        '
        Me.rbCrossDepositCollection.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbCrossDepositCollection.AutoEllipsis = True
        Me.rbCrossDepositCollection.BackColor = System.Drawing.Color.White
        Me.rbCrossDepositCollection.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.rbCrossDepositCollection.FlatAppearance.BorderSize = 2
        Me.rbCrossDepositCollection.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(233, Byte), Integer))
        Me.rbCrossDepositCollection.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbCrossDepositCollection.ForeColor = System.Drawing.Color.Black
        Me.rbCrossDepositCollection.Image = CType(resources.GetObject("rbCrossDepositCollection.Image"), System.Drawing.Image)
        Me.rbCrossDepositCollection.Location = New System.Drawing.Point(348, 71)
        Me.rbCrossDepositCollection.Name = "rbCrossDepositCollection"
        Me.rbCrossDepositCollection.Size = New System.Drawing.Size(105, 105)
        Me.rbCrossDepositCollection.TabIndex = 35
        Me.rbCrossDepositCollection.Text = "Deposit Collection"
        Me.rbCrossDepositCollection.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.rbCrossDepositCollection.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.rbCrossDepositCollection.UseVisualStyleBackColor = False
        '
        'rbCrossDepositVoidSales
        '
        Me.rbCrossDepositVoidSales.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbCrossDepositVoidSales.AutoEllipsis = True
        Me.rbCrossDepositVoidSales.BackColor = System.Drawing.Color.White
        Me.rbCrossDepositVoidSales.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.rbCrossDepositVoidSales.FlatAppearance.BorderSize = 2
        Me.rbCrossDepositVoidSales.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(233, Byte), Integer))
        Me.rbCrossDepositVoidSales.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbCrossDepositVoidSales.ForeColor = System.Drawing.Color.Black
        Me.rbCrossDepositVoidSales.Image = CType(resources.GetObject("rbCrossDepositVoidSales.Image"), System.Drawing.Image)
        Me.rbCrossDepositVoidSales.Location = New System.Drawing.Point(128, 182)
        Me.rbCrossDepositVoidSales.Name = "rbCrossDepositVoidSales"
        Me.rbCrossDepositVoidSales.Size = New System.Drawing.Size(105, 105)
        Me.rbCrossDepositVoidSales.TabIndex = 36
        Me.rbCrossDepositVoidSales.Text = "Deposit - Void Sales Listing"
        Me.rbCrossDepositVoidSales.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.rbCrossDepositVoidSales.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.rbCrossDepositVoidSales.UseVisualStyleBackColor = False
        '
        'tbOnlineReport
        '
        Me.tbOnlineReport.AttachedControl = Me.TabControlPanel7
        Me.tbOnlineReport.Name = "tbOnlineReport"
        Me.tbOnlineReport.Text = "ON9Report"
        '
        'TabControlPanel1
        '
        Me.TabControlPanel1.Controls.Add(Me.rbDailySum)
        Me.TabControlPanel1.Controls.Add(Me.rbDailySummryOnlineSales)
        Me.TabControlPanel1.Controls.Add(Me.rbDailyTotal)
        Me.TabControlPanel1.Controls.Add(Me.rbCollectionSum)
        Me.TabControlPanel1.Controls.Add(Me.rbSalesHourSum)
        Me.TabControlPanel1.Controls.Add(Me.rbSalesOrderHourSum)
        Me.TabControlPanel1.Controls.Add(Me.rbDepositCollection)
        Me.TabControlPanel1.Controls.Add(Me.rbDepositVoidSales)
        Me.TabControlPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControlPanel1.Location = New System.Drawing.Point(0, 26)
        Me.TabControlPanel1.Name = "TabControlPanel1"
        Me.TabControlPanel1.Padding = New System.Windows.Forms.Padding(1)
        Me.TabControlPanel1.Size = New System.Drawing.Size(594, 482)
        Me.TabControlPanel1.Style.BackColor1.Color = System.Drawing.Color.White
        Me.TabControlPanel1.Style.BackColor2.Color = System.Drawing.Color.White
        Me.TabControlPanel1.Style.BorderColor.Color = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(97, Byte), Integer), CType(CType(156, Byte), Integer))
        Me.TabControlPanel1.Style.BorderSide = DevComponents.DotNetBar.eBorderSide.None
        Me.TabControlPanel1.Style.BorderWidth = 0
        Me.TabControlPanel1.Style.GradientAngle = 90
        Me.TabControlPanel1.TabIndex = 1
        Me.TabControlPanel1.TabItem = Me.TbSummary
        Me.TabControlPanel1.UseCustomStyle = True
        Me.TabControlPanel1.Visible = False
        '
        'rbDailySum
        '
        Me.rbDailySum.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbDailySum.AutoEllipsis = True
        Me.rbDailySum.BackColor = System.Drawing.Color.White
        Me.rbDailySum.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.rbDailySum.FlatAppearance.BorderSize = 2
        Me.rbDailySum.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(233, Byte), Integer))
        Me.rbDailySum.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbDailySum.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbDailySum.ForeColor = System.Drawing.Color.Black
        Me.rbDailySum.Image = CType(resources.GetObject("rbDailySum.Image"), System.Drawing.Image)
        Me.rbDailySum.Location = New System.Drawing.Point(15, 15)
        Me.rbDailySum.Name = "rbDailySum"
        Me.rbDailySum.Size = New System.Drawing.Size(105, 105)
        Me.rbDailySum.TabIndex = 29
        Me.rbDailySum.Text = "Daily Summary "
        Me.rbDailySum.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.rbDailySum.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.rbDailySum.UseVisualStyleBackColor = False
        '
        'rbDailySummryOnlineSales
        '
        Me.rbDailySummryOnlineSales.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbDailySummryOnlineSales.AutoEllipsis = True
        Me.rbDailySummryOnlineSales.BackColor = System.Drawing.Color.White
        Me.rbDailySummryOnlineSales.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.rbDailySummryOnlineSales.FlatAppearance.BorderSize = 2
        Me.rbDailySummryOnlineSales.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(233, Byte), Integer))
        Me.rbDailySummryOnlineSales.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbDailySummryOnlineSales.ForeColor = System.Drawing.Color.Black
        Me.rbDailySummryOnlineSales.Image = CType(resources.GetObject("rbDailySummryOnlineSales.Image"), System.Drawing.Image)
        Me.rbDailySummryOnlineSales.Location = New System.Drawing.Point(126, 126)
        Me.rbDailySummryOnlineSales.Name = "rbDailySummryOnlineSales"
        Me.rbDailySummryOnlineSales.Size = New System.Drawing.Size(105, 105)
        Me.rbDailySummryOnlineSales.TabIndex = 28
        Me.rbDailySummryOnlineSales.Text = "Daily Summary Online Sales"
        Me.rbDailySummryOnlineSales.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.rbDailySummryOnlineSales.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.rbDailySummryOnlineSales.UseVisualStyleBackColor = False
        '
        'rbDailyTotal
        '
        Me.rbDailyTotal.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbDailyTotal.BackColor = System.Drawing.Color.White
        Me.rbDailyTotal.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.rbDailyTotal.FlatAppearance.BorderSize = 2
        Me.rbDailyTotal.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(233, Byte), Integer))
        Me.rbDailyTotal.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbDailyTotal.ForeColor = System.Drawing.Color.Black
        Me.rbDailyTotal.Image = CType(resources.GetObject("rbDailyTotal.Image"), System.Drawing.Image)
        Me.rbDailyTotal.Location = New System.Drawing.Point(236, 15)
        Me.rbDailyTotal.Name = "rbDailyTotal"
        Me.rbDailyTotal.Size = New System.Drawing.Size(105, 105)
        Me.rbDailyTotal.TabIndex = 7
        Me.rbDailyTotal.Text = "Daily Total"
        Me.rbDailyTotal.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.rbDailyTotal.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.rbDailyTotal.UseVisualStyleBackColor = False
        '
        'rbCollectionSum
        '
        Me.rbCollectionSum.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbCollectionSum.BackColor = System.Drawing.Color.White
        Me.rbCollectionSum.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.rbCollectionSum.FlatAppearance.BorderSize = 2
        Me.rbCollectionSum.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(233, Byte), Integer))
        Me.rbCollectionSum.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbCollectionSum.ForeColor = System.Drawing.Color.Black
        Me.rbCollectionSum.Image = CType(resources.GetObject("rbCollectionSum.Image"), System.Drawing.Image)
        Me.rbCollectionSum.Location = New System.Drawing.Point(125, 15)
        Me.rbCollectionSum.Name = "rbCollectionSum"
        Me.rbCollectionSum.Size = New System.Drawing.Size(105, 105)
        Me.rbCollectionSum.TabIndex = 2
        Me.rbCollectionSum.Text = "Daily Collection"
        Me.rbCollectionSum.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.rbCollectionSum.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.rbCollectionSum.UseVisualStyleBackColor = False
        '
        'rbSalesHourSum
        '
        Me.rbSalesHourSum.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbSalesHourSum.BackColor = System.Drawing.Color.White
        Me.rbSalesHourSum.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.rbSalesHourSum.FlatAppearance.BorderSize = 2
        Me.rbSalesHourSum.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(233, Byte), Integer))
        Me.rbSalesHourSum.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbSalesHourSum.ForeColor = System.Drawing.Color.Black
        Me.rbSalesHourSum.Image = CType(resources.GetObject("rbSalesHourSum.Image"), System.Drawing.Image)
        Me.rbSalesHourSum.Location = New System.Drawing.Point(347, 15)
        Me.rbSalesHourSum.Name = "rbSalesHourSum"
        Me.rbSalesHourSum.Size = New System.Drawing.Size(105, 105)
        Me.rbSalesHourSum.TabIndex = 3
        Me.rbSalesHourSum.Text = "Payment Sales By Hour"
        Me.rbSalesHourSum.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.rbSalesHourSum.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.rbSalesHourSum.UseVisualStyleBackColor = False
        '
        'rbSalesOrderHourSum
        '
        Me.rbSalesOrderHourSum.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbSalesOrderHourSum.BackColor = System.Drawing.Color.White
        Me.rbSalesOrderHourSum.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.rbSalesOrderHourSum.FlatAppearance.BorderSize = 2
        Me.rbSalesOrderHourSum.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(233, Byte), Integer))
        Me.rbSalesOrderHourSum.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbSalesOrderHourSum.ForeColor = System.Drawing.Color.Black
        Me.rbSalesOrderHourSum.Image = CType(resources.GetObject("rbSalesOrderHourSum.Image"), System.Drawing.Image)
        Me.rbSalesOrderHourSum.Location = New System.Drawing.Point(459, 15)
        Me.rbSalesOrderHourSum.Name = "rbSalesOrderHourSum"
        Me.rbSalesOrderHourSum.Size = New System.Drawing.Size(105, 105)
        Me.rbSalesOrderHourSum.TabIndex = 4
        Me.rbSalesOrderHourSum.Text = "Order Sales By Hour"
        Me.rbSalesOrderHourSum.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.rbSalesOrderHourSum.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.rbSalesOrderHourSum.UseVisualStyleBackColor = False
        '
        'rbDepositCollection
        '
        Me.rbDepositCollection.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbDepositCollection.AutoEllipsis = True
        Me.rbDepositCollection.BackColor = System.Drawing.Color.White
        Me.rbDepositCollection.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.rbDepositCollection.FlatAppearance.BorderSize = 2
        Me.rbDepositCollection.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(233, Byte), Integer))
        Me.rbDepositCollection.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbDepositCollection.ForeColor = System.Drawing.Color.Black
        Me.rbDepositCollection.Image = CType(resources.GetObject("rbDepositCollection.Image"), System.Drawing.Image)
        Me.rbDepositCollection.Location = New System.Drawing.Point(15, 126)
        Me.rbDepositCollection.Name = "rbDepositCollection"
        Me.rbDepositCollection.Size = New System.Drawing.Size(105, 105)
        Me.rbDepositCollection.TabIndex = 5
        Me.rbDepositCollection.Text = "Deposit Collection"
        Me.rbDepositCollection.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.rbDepositCollection.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.rbDepositCollection.UseVisualStyleBackColor = False
        '
        'rbDepositVoidSales
        '
        Me.rbDepositVoidSales.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbDepositVoidSales.AutoEllipsis = True
        Me.rbDepositVoidSales.BackColor = System.Drawing.Color.White
        Me.rbDepositVoidSales.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.rbDepositVoidSales.FlatAppearance.BorderSize = 2
        Me.rbDepositVoidSales.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(233, Byte), Integer))
        Me.rbDepositVoidSales.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbDepositVoidSales.ForeColor = System.Drawing.Color.Black
        Me.rbDepositVoidSales.Image = CType(resources.GetObject("rbDepositVoidSales.Image"), System.Drawing.Image)
        Me.rbDepositVoidSales.Location = New System.Drawing.Point(237, 126)
        Me.rbDepositVoidSales.Name = "rbDepositVoidSales"
        Me.rbDepositVoidSales.Size = New System.Drawing.Size(105, 105)
        Me.rbDepositVoidSales.TabIndex = 6
        Me.rbDepositVoidSales.Text = "Deposit - Void Sales Listing"
        Me.rbDepositVoidSales.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.rbDepositVoidSales.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.rbDepositVoidSales.UseVisualStyleBackColor = False
        Me.rbDepositVoidSales.Visible = False
        '
        'TbSummary
        '
        Me.TbSummary.AttachedControl = Me.TabControlPanel1
        Me.TbSummary.Name = "TbSummary"
        Me.TbSummary.Text = "Summary"
        Me.TbSummary.Visible = False
        '
        'TabControlPanel5
        '
        Me.TabControlPanel5.Controls.Add(Me.dgSearch)
        Me.TabControlPanel5.Controls.Add(Me.Panel7)
        Me.TabControlPanel5.Controls.Add(Me.Panel6)
        Me.TabControlPanel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControlPanel5.Location = New System.Drawing.Point(0, 26)
        Me.TabControlPanel5.Name = "TabControlPanel5"
        Me.TabControlPanel5.Padding = New System.Windows.Forms.Padding(5)
        Me.TabControlPanel5.Size = New System.Drawing.Size(594, 482)
        Me.TabControlPanel5.Style.BackColor1.Color = System.Drawing.Color.White
        Me.TabControlPanel5.Style.BackColor2.Color = System.Drawing.Color.White
        Me.TabControlPanel5.Style.BorderColor.Color = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(97, Byte), Integer), CType(CType(156, Byte), Integer))
        Me.TabControlPanel5.Style.BorderSide = DevComponents.DotNetBar.eBorderSide.None
        Me.TabControlPanel5.Style.GradientAngle = 90
        Me.TabControlPanel5.TabIndex = 5
        Me.TabControlPanel5.TabItem = Me.tbOpenCounter
        Me.TabControlPanel5.UseCustomStyle = True
        Me.TabControlPanel5.Visible = False
        '
        'dgSearch
        '
        Me.dgSearch.AllowUserToAddRows = False
        Me.dgSearch.AllowUserToDeleteRows = False
        Me.dgSearch.AutoGenerateColumns = False
        Me.dgSearch.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.DisplayedCells
        Me.dgSearch.BackgroundColor = System.Drawing.Color.White
        Me.dgSearch.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.dgSearch.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        Me.dgSearch.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle14.BackColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(251, Byte), Integer))
        DataGridViewCellStyle14.Font = New System.Drawing.Font("Tahoma", 8.25!)
        DataGridViewCellStyle14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(143, Byte), Integer), CType(CType(147, Byte), Integer))
        DataGridViewCellStyle14.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle14.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle14.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgSearch.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle14
        Me.dgSearch.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgSearch.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.CounterOpenBy, Me.CounterOpenTime, Me.CounterCloseBy, Me.CounterCloseTime, Me.CounterOpenAmount, Me.Terminal})
        Me.dgSearch.Cursor = System.Windows.Forms.Cursors.Default
        Me.dgSearch.DataSource = Me.SysTerminalCounterHistBindingSource
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle15.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle15.Font = New System.Drawing.Font("Tahoma", 8.25!)
        DataGridViewCellStyle15.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle15.SelectionBackColor = System.Drawing.Color.WhiteSmoke
        DataGridViewCellStyle15.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle15.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgSearch.DefaultCellStyle = DataGridViewCellStyle15
        Me.dgSearch.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgSearch.EnableHeadersVisualStyles = False
        Me.dgSearch.Location = New System.Drawing.Point(5, 69)
        Me.dgSearch.Name = "dgSearch"
        Me.dgSearch.ReadOnly = True
        Me.dgSearch.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle16.BackColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(251, Byte), Integer))
        DataGridViewCellStyle16.Font = New System.Drawing.Font("Tahoma", 8.25!)
        DataGridViewCellStyle16.ForeColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(143, Byte), Integer), CType(CType(147, Byte), Integer))
        DataGridViewCellStyle16.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle16.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle16.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgSearch.RowHeadersDefaultCellStyle = DataGridViewCellStyle16
        Me.dgSearch.RowHeadersVisible = False
        Me.dgSearch.RowTemplate.Height = 50
        Me.dgSearch.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgSearch.Size = New System.Drawing.Size(584, 311)
        Me.dgSearch.TabIndex = 21
        '
        'CounterOpenBy
        '
        Me.CounterOpenBy.DataPropertyName = "CounterOpenBy"
        Me.CounterOpenBy.HeaderText = "Open By"
        Me.CounterOpenBy.Name = "CounterOpenBy"
        Me.CounterOpenBy.ReadOnly = True
        Me.CounterOpenBy.Width = 71
        '
        'CounterOpenTime
        '
        Me.CounterOpenTime.DataPropertyName = "CounterOpenTime"
        Me.CounterOpenTime.HeaderText = "Open Time"
        Me.CounterOpenTime.Name = "CounterOpenTime"
        Me.CounterOpenTime.ReadOnly = True
        Me.CounterOpenTime.Width = 81
        '
        'CounterCloseBy
        '
        Me.CounterCloseBy.DataPropertyName = "CounterCloseBy"
        Me.CounterCloseBy.HeaderText = "Close By"
        Me.CounterCloseBy.Name = "CounterCloseBy"
        Me.CounterCloseBy.ReadOnly = True
        Me.CounterCloseBy.Width = 71
        '
        'CounterCloseTime
        '
        Me.CounterCloseTime.DataPropertyName = "CounterCloseTime"
        Me.CounterCloseTime.HeaderText = "Close Time"
        Me.CounterCloseTime.Name = "CounterCloseTime"
        Me.CounterCloseTime.ReadOnly = True
        Me.CounterCloseTime.Width = 81
        '
        'CounterOpenAmount
        '
        Me.CounterOpenAmount.DataPropertyName = "CounterOpenAmount"
        Me.CounterOpenAmount.HeaderText = "Open Amount"
        Me.CounterOpenAmount.Name = "CounterOpenAmount"
        Me.CounterOpenAmount.ReadOnly = True
        Me.CounterOpenAmount.Width = 96
        '
        'Terminal
        '
        Me.Terminal.DataPropertyName = "Terminal"
        Me.Terminal.HeaderText = "Terminal"
        Me.Terminal.Name = "Terminal"
        Me.Terminal.ReadOnly = True
        Me.Terminal.Width = 70
        '
        'SysTerminalCounterHistBindingSource
        '
        Me.SysTerminalCounterHistBindingSource.DataMember = "SysTerminalCounterHist"
        Me.SysTerminalCounterHistBindingSource.DataSource = Me.LookUpDataSet
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Panel7.Controls.Add(Me.chkPrintRefund)
        Me.Panel7.Controls.Add(Me.chkDailyDetail)
        Me.Panel7.Controls.Add(Me.chkPrintDeposit)
        Me.Panel7.Controls.Add(Me.chkDailyCollection)
        Me.Panel7.Controls.Add(Me.chkDailySummary)
        Me.Panel7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Panel7.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel7.Location = New System.Drawing.Point(5, 380)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(584, 97)
        Me.Panel7.TabIndex = 5
        '
        'chkPrintRefund
        '
        Me.chkPrintRefund.AutoSize = True
        Me.chkPrintRefund.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkPrintRefund.Location = New System.Drawing.Point(266, 13)
        Me.chkPrintRefund.Name = "chkPrintRefund"
        Me.chkPrintRefund.Size = New System.Drawing.Size(163, 22)
        Me.chkPrintRefund.TabIndex = 13
        Me.chkPrintRefund.Text = "Print Refund Report"
        Me.chkPrintRefund.UseVisualStyleBackColor = True
        '
        'chkDailyDetail
        '
        Me.chkDailyDetail.AutoSize = True
        Me.chkDailyDetail.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDailyDetail.Location = New System.Drawing.Point(266, 43)
        Me.chkDailyDetail.Name = "chkDailyDetail"
        Me.chkDailyDetail.Size = New System.Drawing.Size(194, 22)
        Me.chkDailyDetail.TabIndex = 14
        Me.chkDailyDetail.Text = "Print Daily Detail Report"
        Me.chkDailyDetail.UseVisualStyleBackColor = True
        '
        'chkPrintDeposit
        '
        Me.chkPrintDeposit.AutoSize = True
        Me.chkPrintDeposit.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkPrintDeposit.Location = New System.Drawing.Point(23, 71)
        Me.chkPrintDeposit.Name = "chkPrintDeposit"
        Me.chkPrintDeposit.Size = New System.Drawing.Size(169, 22)
        Me.chkPrintDeposit.TabIndex = 12
        Me.chkPrintDeposit.Text = "Print Deposit Report"
        Me.chkPrintDeposit.UseVisualStyleBackColor = True
        Me.chkPrintDeposit.Visible = False
        '
        'chkDailyCollection
        '
        Me.chkDailyCollection.AutoSize = True
        Me.chkDailyCollection.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDailyCollection.Location = New System.Drawing.Point(23, 43)
        Me.chkDailyCollection.Name = "chkDailyCollection"
        Me.chkDailyCollection.Size = New System.Drawing.Size(222, 22)
        Me.chkDailyCollection.TabIndex = 11
        Me.chkDailyCollection.Text = "Print Daily Collection Report"
        Me.chkDailyCollection.UseVisualStyleBackColor = True
        '
        'chkDailySummary
        '
        Me.chkDailySummary.AutoSize = True
        Me.chkDailySummary.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDailySummary.Location = New System.Drawing.Point(23, 13)
        Me.chkDailySummary.Name = "chkDailySummary"
        Me.chkDailySummary.Size = New System.Drawing.Size(219, 22)
        Me.chkDailySummary.TabIndex = 10
        Me.chkDailySummary.Text = "Print Daily Summary Report"
        Me.chkDailySummary.UseVisualStyleBackColor = True
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Panel6.Controls.Add(Me.btnShowAll)
        Me.Panel6.Controls.Add(Me.Label5)
        Me.Panel6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Panel6.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel6.Location = New System.Drawing.Point(5, 5)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(584, 64)
        Me.Panel6.TabIndex = 4
        '
        'btnShowAll
        '
        Me.btnShowAll.Location = New System.Drawing.Point(257, 6)
        Me.btnShowAll.Name = "btnShowAll"
        Me.btnShowAll.Size = New System.Drawing.Size(108, 45)
        Me.btnShowAll.TabIndex = 4
        Me.btnShowAll.Text = "Show All Record"
        Me.btnShowAll.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(3, 17)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(215, 18)
        Me.Label5.TabIndex = 3
        Me.Label5.Text = "Close Counter History Record"
        '
        'tbOpenCounter
        '
        Me.tbOpenCounter.AttachedControl = Me.TabControlPanel5
        Me.tbOpenCounter.Name = "tbOpenCounter"
        Me.tbOpenCounter.Text = "Close Counter Report"
        Me.tbOpenCounter.Visible = False
        '
        'TabControlPanel4
        '
        Me.TabControlPanel4.Controls.Add(Me.rdKitchen)
        Me.TabControlPanel4.Controls.Add(Me.rdHoldKitchen)
        Me.TabControlPanel4.Controls.Add(Me.rdTableSlip)
        Me.TabControlPanel4.Controls.Add(Me.rdWLPrgLst)
        Me.TabControlPanel4.Controls.Add(Me.rdWLDoneLst)
        Me.TabControlPanel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControlPanel4.Location = New System.Drawing.Point(0, 26)
        Me.TabControlPanel4.Name = "TabControlPanel4"
        Me.TabControlPanel4.Padding = New System.Windows.Forms.Padding(1)
        Me.TabControlPanel4.Size = New System.Drawing.Size(594, 482)
        Me.TabControlPanel4.Style.BackColor1.Color = System.Drawing.Color.White
        Me.TabControlPanel4.Style.BackColor2.Color = System.Drawing.Color.White
        Me.TabControlPanel4.Style.BorderColor.Color = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(97, Byte), Integer), CType(CType(156, Byte), Integer))
        Me.TabControlPanel4.Style.BorderSide = DevComponents.DotNetBar.eBorderSide.None
        Me.TabControlPanel4.Style.GradientAngle = 90
        Me.TabControlPanel4.TabIndex = 4
        Me.TabControlPanel4.TabItem = Me.TbMisc
        Me.TabControlPanel4.UseCustomStyle = True
        Me.TabControlPanel4.Visible = False
        '
        'rdKitchen
        '
        Me.rdKitchen.Appearance = System.Windows.Forms.Appearance.Button
        Me.rdKitchen.BackColor = System.Drawing.Color.White
        Me.rdKitchen.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.rdKitchen.FlatAppearance.BorderSize = 2
        Me.rdKitchen.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(233, Byte), Integer))
        Me.rdKitchen.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rdKitchen.ForeColor = System.Drawing.Color.Black
        Me.rdKitchen.Image = CType(resources.GetObject("rdKitchen.Image"), System.Drawing.Image)
        Me.rdKitchen.Location = New System.Drawing.Point(15, 15)
        Me.rdKitchen.Name = "rdKitchen"
        Me.rdKitchen.Size = New System.Drawing.Size(105, 105)
        Me.rdKitchen.TabIndex = 1
        Me.rdKitchen.Text = "Kitchen"
        Me.rdKitchen.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.rdKitchen.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.rdKitchen.UseVisualStyleBackColor = False
        '
        'rdHoldKitchen
        '
        Me.rdHoldKitchen.Appearance = System.Windows.Forms.Appearance.Button
        Me.rdHoldKitchen.BackColor = System.Drawing.Color.White
        Me.rdHoldKitchen.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.rdHoldKitchen.FlatAppearance.BorderSize = 2
        Me.rdHoldKitchen.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(233, Byte), Integer))
        Me.rdHoldKitchen.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rdHoldKitchen.ForeColor = System.Drawing.Color.Black
        Me.rdHoldKitchen.Image = CType(resources.GetObject("rdHoldKitchen.Image"), System.Drawing.Image)
        Me.rdHoldKitchen.Location = New System.Drawing.Point(126, 15)
        Me.rdHoldKitchen.Name = "rdHoldKitchen"
        Me.rdHoldKitchen.Size = New System.Drawing.Size(105, 105)
        Me.rdHoldKitchen.TabIndex = 2
        Me.rdHoldKitchen.Text = "Hold Kitchen"
        Me.rdHoldKitchen.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.rdHoldKitchen.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.rdHoldKitchen.UseVisualStyleBackColor = False
        '
        'rdTableSlip
        '
        Me.rdTableSlip.Appearance = System.Windows.Forms.Appearance.Button
        Me.rdTableSlip.BackColor = System.Drawing.Color.White
        Me.rdTableSlip.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.rdTableSlip.FlatAppearance.BorderSize = 2
        Me.rdTableSlip.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(233, Byte), Integer))
        Me.rdTableSlip.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rdTableSlip.ForeColor = System.Drawing.Color.Black
        Me.rdTableSlip.Image = CType(resources.GetObject("rdTableSlip.Image"), System.Drawing.Image)
        Me.rdTableSlip.Location = New System.Drawing.Point(237, 15)
        Me.rdTableSlip.Name = "rdTableSlip"
        Me.rdTableSlip.Size = New System.Drawing.Size(105, 105)
        Me.rdTableSlip.TabIndex = 4
        Me.rdTableSlip.Text = "Table Slip"
        Me.rdTableSlip.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.rdTableSlip.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.rdTableSlip.UseVisualStyleBackColor = False
        '
        'rdWLPrgLst
        '
        Me.rdWLPrgLst.Appearance = System.Windows.Forms.Appearance.Button
        Me.rdWLPrgLst.BackColor = System.Drawing.Color.White
        Me.rdWLPrgLst.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.rdWLPrgLst.FlatAppearance.BorderSize = 2
        Me.rdWLPrgLst.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(233, Byte), Integer))
        Me.rdWLPrgLst.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rdWLPrgLst.ForeColor = System.Drawing.Color.Black
        Me.rdWLPrgLst.Image = CType(resources.GetObject("rdWLPrgLst.Image"), System.Drawing.Image)
        Me.rdWLPrgLst.Location = New System.Drawing.Point(348, 15)
        Me.rdWLPrgLst.Name = "rdWLPrgLst"
        Me.rdWLPrgLst.Size = New System.Drawing.Size(105, 105)
        Me.rdWLPrgLst.TabIndex = 4
        Me.rdWLPrgLst.Text = "Waiting List Progress List"
        Me.rdWLPrgLst.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.rdWLPrgLst.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.rdWLPrgLst.UseVisualStyleBackColor = False
        '
        'rdWLDoneLst
        '
        Me.rdWLDoneLst.Appearance = System.Windows.Forms.Appearance.Button
        Me.rdWLDoneLst.BackColor = System.Drawing.Color.White
        Me.rdWLDoneLst.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.rdWLDoneLst.FlatAppearance.BorderSize = 2
        Me.rdWLDoneLst.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(233, Byte), Integer))
        Me.rdWLDoneLst.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rdWLDoneLst.ForeColor = System.Drawing.Color.Black
        Me.rdWLDoneLst.Image = CType(resources.GetObject("rdWLDoneLst.Image"), System.Drawing.Image)
        Me.rdWLDoneLst.Location = New System.Drawing.Point(459, 15)
        Me.rdWLDoneLst.Name = "rdWLDoneLst"
        Me.rdWLDoneLst.Size = New System.Drawing.Size(105, 105)
        Me.rdWLDoneLst.TabIndex = 5
        Me.rdWLDoneLst.Text = "Waiting List Progress Done"
        Me.rdWLDoneLst.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.rdWLDoneLst.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.rdWLDoneLst.UseVisualStyleBackColor = False
        '
        'TbMisc
        '
        Me.TbMisc.AttachedControl = Me.TabControlPanel4
        Me.TbMisc.Name = "TbMisc"
        Me.TbMisc.Text = "Misc"
        Me.TbMisc.Visible = False
        '
        'TabControlPanel3
        '
        Me.TabControlPanel3.Controls.Add(Me.rbAuditTrail)
        Me.TabControlPanel3.Controls.Add(Me.rbAuditTrailTrack)
        Me.TabControlPanel3.Controls.Add(Me.rbTimeAttend)
        Me.TabControlPanel3.Controls.Add(Me.rbUserCredit)
        Me.TabControlPanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControlPanel3.Location = New System.Drawing.Point(0, 26)
        Me.TabControlPanel3.Name = "TabControlPanel3"
        Me.TabControlPanel3.Padding = New System.Windows.Forms.Padding(1)
        Me.TabControlPanel3.Size = New System.Drawing.Size(594, 482)
        Me.TabControlPanel3.Style.BackColor1.Color = System.Drawing.Color.White
        Me.TabControlPanel3.Style.BackColor2.Color = System.Drawing.Color.White
        Me.TabControlPanel3.Style.BorderColor.Color = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(97, Byte), Integer), CType(CType(156, Byte), Integer))
        Me.TabControlPanel3.Style.BorderSide = DevComponents.DotNetBar.eBorderSide.None
        Me.TabControlPanel3.Style.GradientAngle = 90
        Me.TabControlPanel3.TabIndex = 3
        Me.TabControlPanel3.TabItem = Me.TbSystem
        Me.TabControlPanel3.UseCustomStyle = True
        Me.TabControlPanel3.Visible = False
        '
        'rbAuditTrail
        '
        Me.rbAuditTrail.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbAuditTrail.BackColor = System.Drawing.Color.White
        Me.rbAuditTrail.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.rbAuditTrail.FlatAppearance.BorderSize = 2
        Me.rbAuditTrail.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(233, Byte), Integer))
        Me.rbAuditTrail.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbAuditTrail.ForeColor = System.Drawing.Color.Black
        Me.rbAuditTrail.Image = CType(resources.GetObject("rbAuditTrail.Image"), System.Drawing.Image)
        Me.rbAuditTrail.Location = New System.Drawing.Point(15, 15)
        Me.rbAuditTrail.Name = "rbAuditTrail"
        Me.rbAuditTrail.Size = New System.Drawing.Size(105, 105)
        Me.rbAuditTrail.TabIndex = 1
        Me.rbAuditTrail.Text = "Audit Trail"
        Me.rbAuditTrail.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.rbAuditTrail.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.rbAuditTrail.UseVisualStyleBackColor = False
        '
        'rbAuditTrailTrack
        '
        Me.rbAuditTrailTrack.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbAuditTrailTrack.BackColor = System.Drawing.Color.White
        Me.rbAuditTrailTrack.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.rbAuditTrailTrack.FlatAppearance.BorderSize = 2
        Me.rbAuditTrailTrack.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(233, Byte), Integer))
        Me.rbAuditTrailTrack.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbAuditTrailTrack.ForeColor = System.Drawing.Color.Black
        Me.rbAuditTrailTrack.Image = CType(resources.GetObject("rbAuditTrailTrack.Image"), System.Drawing.Image)
        Me.rbAuditTrailTrack.Location = New System.Drawing.Point(126, 15)
        Me.rbAuditTrailTrack.Name = "rbAuditTrailTrack"
        Me.rbAuditTrailTrack.Size = New System.Drawing.Size(105, 105)
        Me.rbAuditTrailTrack.TabIndex = 2
        Me.rbAuditTrailTrack.Text = "Audit Trail Track"
        Me.rbAuditTrailTrack.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.rbAuditTrailTrack.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.rbAuditTrailTrack.UseVisualStyleBackColor = False
        '
        'rbTimeAttend
        '
        Me.rbTimeAttend.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbTimeAttend.BackColor = System.Drawing.Color.White
        Me.rbTimeAttend.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.rbTimeAttend.FlatAppearance.BorderSize = 2
        Me.rbTimeAttend.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(233, Byte), Integer))
        Me.rbTimeAttend.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbTimeAttend.ForeColor = System.Drawing.Color.Black
        Me.rbTimeAttend.Image = CType(resources.GetObject("rbTimeAttend.Image"), System.Drawing.Image)
        Me.rbTimeAttend.Location = New System.Drawing.Point(237, 15)
        Me.rbTimeAttend.Name = "rbTimeAttend"
        Me.rbTimeAttend.Size = New System.Drawing.Size(105, 105)
        Me.rbTimeAttend.TabIndex = 3
        Me.rbTimeAttend.Text = "Time Attendance"
        Me.rbTimeAttend.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.rbTimeAttend.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.rbTimeAttend.UseVisualStyleBackColor = False
        '
        'rbUserCredit
        '
        Me.rbUserCredit.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbUserCredit.BackColor = System.Drawing.Color.White
        Me.rbUserCredit.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.rbUserCredit.FlatAppearance.BorderSize = 2
        Me.rbUserCredit.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(233, Byte), Integer))
        Me.rbUserCredit.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbUserCredit.ForeColor = System.Drawing.Color.Black
        Me.rbUserCredit.Image = CType(resources.GetObject("rbUserCredit.Image"), System.Drawing.Image)
        Me.rbUserCredit.Location = New System.Drawing.Point(348, 15)
        Me.rbUserCredit.Name = "rbUserCredit"
        Me.rbUserCredit.Size = New System.Drawing.Size(105, 105)
        Me.rbUserCredit.TabIndex = 4
        Me.rbUserCredit.Text = "User Credit Control"
        Me.rbUserCredit.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.rbUserCredit.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.rbUserCredit.UseVisualStyleBackColor = False
        Me.rbUserCredit.Visible = False
        '
        'TbSystem
        '
        Me.TbSystem.AttachedControl = Me.TabControlPanel3
        Me.TbSystem.Name = "TbSystem"
        Me.TbSystem.Text = "Document"
        Me.TbSystem.Visible = False
        '
        'TabControlPanel2
        '
        Me.TabControlPanel2.Controls.Add(Me.rbDailyDetail)
        Me.TabControlPanel2.Controls.Add(Me.rbOnlineSales)
        Me.TabControlPanel2.Controls.Add(Me.rbCollectionDetail)
        Me.TabControlPanel2.Controls.Add(Me.rbRefund)
        Me.TabControlPanel2.Controls.Add(Me.rbTopAnalQty)
        Me.TabControlPanel2.Controls.Add(Me.rbTopAnalSales)
        Me.TabControlPanel2.Controls.Add(Me.rbSMMasterDailySales)
        Me.TabControlPanel2.Controls.Add(Me.rbSMItemDailySales)
        Me.TabControlPanel2.Controls.Add(Me.rbIncompleteSales)
        Me.TabControlPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControlPanel2.Location = New System.Drawing.Point(0, 26)
        Me.TabControlPanel2.Name = "TabControlPanel2"
        Me.TabControlPanel2.Padding = New System.Windows.Forms.Padding(1)
        Me.TabControlPanel2.Size = New System.Drawing.Size(594, 482)
        Me.TabControlPanel2.Style.BackColor1.Color = System.Drawing.Color.White
        Me.TabControlPanel2.Style.BackColor2.Color = System.Drawing.Color.White
        Me.TabControlPanel2.Style.BorderColor.Color = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(97, Byte), Integer), CType(CType(156, Byte), Integer))
        Me.TabControlPanel2.Style.BorderSide = DevComponents.DotNetBar.eBorderSide.None
        Me.TabControlPanel2.Style.GradientAngle = 90
        Me.TabControlPanel2.TabIndex = 2
        Me.TabControlPanel2.TabItem = Me.TbDetail
        Me.TabControlPanel2.UseCustomStyle = True
        Me.TabControlPanel2.Visible = False
        '
        'rbDailyDetail
        '
        Me.rbDailyDetail.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbDailyDetail.BackColor = System.Drawing.Color.White
        Me.rbDailyDetail.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.rbDailyDetail.FlatAppearance.BorderSize = 2
        Me.rbDailyDetail.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(233, Byte), Integer))
        Me.rbDailyDetail.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbDailyDetail.ForeColor = System.Drawing.Color.Black
        Me.rbDailyDetail.Image = CType(resources.GetObject("rbDailyDetail.Image"), System.Drawing.Image)
        Me.rbDailyDetail.Location = New System.Drawing.Point(15, 15)
        Me.rbDailyDetail.Name = "rbDailyDetail"
        Me.rbDailyDetail.Size = New System.Drawing.Size(105, 105)
        Me.rbDailyDetail.TabIndex = 29
        Me.rbDailyDetail.Text = "Daily Detail"
        Me.rbDailyDetail.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.rbDailyDetail.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.rbDailyDetail.UseVisualStyleBackColor = False
        '
        'rbOnlineSales
        '
        Me.rbOnlineSales.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbOnlineSales.BackColor = System.Drawing.Color.White
        Me.rbOnlineSales.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.rbOnlineSales.FlatAppearance.BorderSize = 2
        Me.rbOnlineSales.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(233, Byte), Integer))
        Me.rbOnlineSales.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbOnlineSales.ForeColor = System.Drawing.Color.Black
        Me.rbOnlineSales.Image = CType(resources.GetObject("rbOnlineSales.Image"), System.Drawing.Image)
        Me.rbOnlineSales.Location = New System.Drawing.Point(348, 126)
        Me.rbOnlineSales.Name = "rbOnlineSales"
        Me.rbOnlineSales.Size = New System.Drawing.Size(105, 105)
        Me.rbOnlineSales.TabIndex = 28
        Me.rbOnlineSales.Text = "Online Sales"
        Me.rbOnlineSales.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.rbOnlineSales.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.rbOnlineSales.UseVisualStyleBackColor = False
        '
        'rbCollectionDetail
        '
        Me.rbCollectionDetail.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbCollectionDetail.BackColor = System.Drawing.Color.White
        Me.rbCollectionDetail.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.rbCollectionDetail.FlatAppearance.BorderSize = 2
        Me.rbCollectionDetail.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(233, Byte), Integer))
        Me.rbCollectionDetail.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbCollectionDetail.ForeColor = System.Drawing.Color.Black
        Me.rbCollectionDetail.Image = CType(resources.GetObject("rbCollectionDetail.Image"), System.Drawing.Image)
        Me.rbCollectionDetail.Location = New System.Drawing.Point(126, 15)
        Me.rbCollectionDetail.Name = "rbCollectionDetail"
        Me.rbCollectionDetail.Size = New System.Drawing.Size(105, 105)
        Me.rbCollectionDetail.TabIndex = 2
        Me.rbCollectionDetail.Text = "Sales By Hour Detail"
        Me.rbCollectionDetail.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.rbCollectionDetail.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.rbCollectionDetail.UseVisualStyleBackColor = False
        '
        'rbRefund
        '
        Me.rbRefund.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbRefund.BackColor = System.Drawing.Color.White
        Me.rbRefund.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.rbRefund.FlatAppearance.BorderSize = 2
        Me.rbRefund.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(233, Byte), Integer))
        Me.rbRefund.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbRefund.ForeColor = System.Drawing.Color.Black
        Me.rbRefund.Image = CType(resources.GetObject("rbRefund.Image"), System.Drawing.Image)
        Me.rbRefund.Location = New System.Drawing.Point(237, 15)
        Me.rbRefund.Name = "rbRefund"
        Me.rbRefund.Size = New System.Drawing.Size(105, 105)
        Me.rbRefund.TabIndex = 3
        Me.rbRefund.Text = "Refund"
        Me.rbRefund.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.rbRefund.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.rbRefund.UseVisualStyleBackColor = False
        '
        'rbTopAnalQty
        '
        Me.rbTopAnalQty.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbTopAnalQty.BackColor = System.Drawing.Color.White
        Me.rbTopAnalQty.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.rbTopAnalQty.FlatAppearance.BorderSize = 2
        Me.rbTopAnalQty.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(233, Byte), Integer))
        Me.rbTopAnalQty.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbTopAnalQty.ForeColor = System.Drawing.Color.Black
        Me.rbTopAnalQty.Image = CType(resources.GetObject("rbTopAnalQty.Image"), System.Drawing.Image)
        Me.rbTopAnalQty.Location = New System.Drawing.Point(348, 15)
        Me.rbTopAnalQty.Name = "rbTopAnalQty"
        Me.rbTopAnalQty.Size = New System.Drawing.Size(105, 105)
        Me.rbTopAnalQty.TabIndex = 4
        Me.rbTopAnalQty.Text = "Top Sales Qty Analysis"
        Me.rbTopAnalQty.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.rbTopAnalQty.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.rbTopAnalQty.UseVisualStyleBackColor = False
        '
        'rbTopAnalSales
        '
        Me.rbTopAnalSales.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbTopAnalSales.BackColor = System.Drawing.Color.White
        Me.rbTopAnalSales.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.rbTopAnalSales.FlatAppearance.BorderSize = 2
        Me.rbTopAnalSales.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(233, Byte), Integer))
        Me.rbTopAnalSales.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbTopAnalSales.ForeColor = System.Drawing.Color.Black
        Me.rbTopAnalSales.Image = CType(resources.GetObject("rbTopAnalSales.Image"), System.Drawing.Image)
        Me.rbTopAnalSales.Location = New System.Drawing.Point(459, 15)
        Me.rbTopAnalSales.Name = "rbTopAnalSales"
        Me.rbTopAnalSales.Size = New System.Drawing.Size(105, 105)
        Me.rbTopAnalSales.TabIndex = 5
        Me.rbTopAnalSales.Text = "Top Sales Analysis"
        Me.rbTopAnalSales.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.rbTopAnalSales.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.rbTopAnalSales.UseVisualStyleBackColor = False
        '
        'rbSMMasterDailySales
        '
        Me.rbSMMasterDailySales.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbSMMasterDailySales.BackColor = System.Drawing.Color.White
        Me.rbSMMasterDailySales.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.rbSMMasterDailySales.FlatAppearance.BorderSize = 2
        Me.rbSMMasterDailySales.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(233, Byte), Integer))
        Me.rbSMMasterDailySales.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbSMMasterDailySales.ForeColor = System.Drawing.Color.Black
        Me.rbSMMasterDailySales.Image = CType(resources.GetObject("rbSMMasterDailySales.Image"), System.Drawing.Image)
        Me.rbSMMasterDailySales.Location = New System.Drawing.Point(15, 126)
        Me.rbSMMasterDailySales.Name = "rbSMMasterDailySales"
        Me.rbSMMasterDailySales.Size = New System.Drawing.Size(105, 105)
        Me.rbSMMasterDailySales.TabIndex = 6
        Me.rbSMMasterDailySales.Text = "Daily Sales Document - SalesPerson"
        Me.rbSMMasterDailySales.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.rbSMMasterDailySales.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.rbSMMasterDailySales.UseVisualStyleBackColor = False
        '
        'rbSMItemDailySales
        '
        Me.rbSMItemDailySales.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbSMItemDailySales.BackColor = System.Drawing.Color.White
        Me.rbSMItemDailySales.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.rbSMItemDailySales.FlatAppearance.BorderSize = 2
        Me.rbSMItemDailySales.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(233, Byte), Integer))
        Me.rbSMItemDailySales.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbSMItemDailySales.ForeColor = System.Drawing.Color.Black
        Me.rbSMItemDailySales.Image = CType(resources.GetObject("rbSMItemDailySales.Image"), System.Drawing.Image)
        Me.rbSMItemDailySales.Location = New System.Drawing.Point(126, 126)
        Me.rbSMItemDailySales.Name = "rbSMItemDailySales"
        Me.rbSMItemDailySales.Size = New System.Drawing.Size(105, 105)
        Me.rbSMItemDailySales.TabIndex = 7
        Me.rbSMItemDailySales.Text = "Daily Sales Item SalesPerson"
        Me.rbSMItemDailySales.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.rbSMItemDailySales.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.rbSMItemDailySales.UseVisualStyleBackColor = False
        '
        'rbIncompleteSales
        '
        Me.rbIncompleteSales.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbIncompleteSales.BackColor = System.Drawing.Color.White
        Me.rbIncompleteSales.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.rbIncompleteSales.FlatAppearance.BorderSize = 2
        Me.rbIncompleteSales.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(233, Byte), Integer))
        Me.rbIncompleteSales.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbIncompleteSales.ForeColor = System.Drawing.Color.Black
        Me.rbIncompleteSales.Image = CType(resources.GetObject("rbIncompleteSales.Image"), System.Drawing.Image)
        Me.rbIncompleteSales.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.rbIncompleteSales.Location = New System.Drawing.Point(237, 126)
        Me.rbIncompleteSales.Name = "rbIncompleteSales"
        Me.rbIncompleteSales.Size = New System.Drawing.Size(105, 105)
        Me.rbIncompleteSales.TabIndex = 8
        Me.rbIncompleteSales.Text = "Incomplete Sales "
        Me.rbIncompleteSales.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.rbIncompleteSales.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.rbIncompleteSales.UseVisualStyleBackColor = False
        '
        'TbDetail
        '
        Me.TbDetail.AttachedControl = Me.TabControlPanel2
        Me.TbDetail.Name = "TbDetail"
        Me.TbDetail.Text = "Detail"
        Me.TbDetail.Visible = False
        '
        'rdMisc
        '
        Me.rdMisc.Appearance = System.Windows.Forms.Appearance.Button
        Me.rdMisc.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.rdMisc.Dock = System.Windows.Forms.DockStyle.Left
        Me.rdMisc.FlatAppearance.BorderSize = 0
        Me.rdMisc.FlatAppearance.CheckedBackColor = System.Drawing.Color.White
        Me.rdMisc.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rdMisc.ForeColor = System.Drawing.Color.FromArgb(CType(CType(188, Byte), Integer), CType(CType(195, Byte), Integer), CType(CType(213, Byte), Integer))
        Me.rdMisc.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.rdMisc.ImageIndex = 0
        Me.rdMisc.Location = New System.Drawing.Point(313, 0)
        Me.rdMisc.Name = "rdMisc"
        Me.rdMisc.Size = New System.Drawing.Size(95, 50)
        Me.rdMisc.TabIndex = 4
        Me.rdMisc.Text = "Miscellanous"
        Me.rdMisc.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rdMisc.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.rdMisc.UseVisualStyleBackColor = False
        Me.rdMisc.Visible = False
        '
        'rdSystem
        '
        Me.rdSystem.Appearance = System.Windows.Forms.Appearance.Button
        Me.rdSystem.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.rdSystem.Dock = System.Windows.Forms.DockStyle.Left
        Me.rdSystem.FlatAppearance.BorderSize = 0
        Me.rdSystem.FlatAppearance.CheckedBackColor = System.Drawing.Color.White
        Me.rdSystem.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rdSystem.ForeColor = System.Drawing.Color.FromArgb(CType(CType(188, Byte), Integer), CType(CType(195, Byte), Integer), CType(CType(213, Byte), Integer))
        Me.rdSystem.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.rdSystem.ImageIndex = 0
        Me.rdSystem.Location = New System.Drawing.Point(250, 0)
        Me.rdSystem.Name = "rdSystem"
        Me.rdSystem.Size = New System.Drawing.Size(63, 50)
        Me.rdSystem.TabIndex = 3
        Me.rdSystem.Text = "Document"
        Me.rdSystem.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rdSystem.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.rdSystem.UseVisualStyleBackColor = False
        Me.rdSystem.Visible = False
        '
        'rdDetail
        '
        Me.rdDetail.Appearance = System.Windows.Forms.Appearance.Button
        Me.rdDetail.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.rdDetail.Dock = System.Windows.Forms.DockStyle.Left
        Me.rdDetail.FlatAppearance.BorderSize = 0
        Me.rdDetail.FlatAppearance.CheckedBackColor = System.Drawing.Color.White
        Me.rdDetail.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rdDetail.ForeColor = System.Drawing.Color.FromArgb(CType(CType(188, Byte), Integer), CType(CType(195, Byte), Integer), CType(CType(213, Byte), Integer))
        Me.rdDetail.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.rdDetail.ImageIndex = 0
        Me.rdDetail.Location = New System.Drawing.Point(190, 0)
        Me.rdDetail.Name = "rdDetail"
        Me.rdDetail.Size = New System.Drawing.Size(60, 50)
        Me.rdDetail.TabIndex = 2
        Me.rdDetail.Text = "Detail"
        Me.rdDetail.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rdDetail.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.rdDetail.UseVisualStyleBackColor = False
        Me.rdDetail.Visible = False
        '
        'rdSummary
        '
        Me.rdSummary.Appearance = System.Windows.Forms.Appearance.Button
        Me.rdSummary.AutoEllipsis = True
        Me.rdSummary.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.rdSummary.Checked = True
        Me.rdSummary.Dock = System.Windows.Forms.DockStyle.Left
        Me.rdSummary.FlatAppearance.BorderSize = 0
        Me.rdSummary.FlatAppearance.CheckedBackColor = System.Drawing.Color.White
        Me.rdSummary.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rdSummary.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.rdSummary.ImageIndex = 0
        Me.rdSummary.Location = New System.Drawing.Point(95, 0)
        Me.rdSummary.Name = "rdSummary"
        Me.rdSummary.Size = New System.Drawing.Size(95, 50)
        Me.rdSummary.TabIndex = 1
        Me.rdSummary.TabStop = True
        Me.rdSummary.Text = "Summary "
        Me.rdSummary.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rdSummary.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.rdSummary.UseVisualStyleBackColor = False
        '
        'rdOpenCounter
        '
        Me.rdOpenCounter.Appearance = System.Windows.Forms.Appearance.Button
        Me.rdOpenCounter.AutoEllipsis = True
        Me.rdOpenCounter.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.rdOpenCounter.Dock = System.Windows.Forms.DockStyle.Left
        Me.rdOpenCounter.FlatAppearance.BorderSize = 0
        Me.rdOpenCounter.FlatAppearance.CheckedBackColor = System.Drawing.Color.White
        Me.rdOpenCounter.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rdOpenCounter.ForeColor = System.Drawing.Color.FromArgb(CType(CType(188, Byte), Integer), CType(CType(195, Byte), Integer), CType(CType(213, Byte), Integer))
        Me.rdOpenCounter.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.rdOpenCounter.ImageIndex = 0
        Me.rdOpenCounter.Location = New System.Drawing.Point(0, 0)
        Me.rdOpenCounter.Name = "rdOpenCounter"
        Me.rdOpenCounter.Size = New System.Drawing.Size(95, 50)
        Me.rdOpenCounter.TabIndex = 16
        Me.rdOpenCounter.Text = "Close Counter Report"
        Me.rdOpenCounter.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rdOpenCounter.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.rdOpenCounter.UseVisualStyleBackColor = False
        '
        'SysTerminalCounterHistTableAdapter
        '
        Me.SysTerminalCounterHistTableAdapter.ClearBeforeFill = True
        '
        'TabItem1
        '
        Me.TabItem1.AttachedControl = Me.TabControlPanel4
        Me.TabItem1.Name = "TabItem1"
        Me.TabItem1.Text = "Misc"
        Me.TabItem1.Visible = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label3.Font = New System.Drawing.Font("Arial", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(38, 22)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(133, 47)
        Me.Label3.TabIndex = 10
        Me.Label3.Text = "Report"
        '
        'ToolStrip2
        '
        Me.ToolStrip2.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ToolStrip2.Dock = System.Windows.Forms.DockStyle.Right
        Me.ToolStrip2.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip2.ImageScalingSize = New System.Drawing.Size(80, 80)
        Me.ToolStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnClose})
        Me.ToolStrip2.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.HorizontalStackWithOverflow
        Me.ToolStrip2.Location = New System.Drawing.Point(967, 0)
        Me.ToolStrip2.Name = "ToolStrip2"
        Me.ToolStrip2.Size = New System.Drawing.Size(57, 80)
        Me.ToolStrip2.TabIndex = 9
        Me.ToolStrip2.Text = "Terminal Setting"
        '
        'btnClose
        '
        Me.btnClose.ForeColor = System.Drawing.Color.White
        Me.btnClose.Image = CType(resources.GetObject("btnClose.Image"), System.Drawing.Image)
        Me.btnClose.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btnClose.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnClose.Margin = New System.Windows.Forms.Padding(0, 1, 10, 2)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(44, 77)
        Me.btnClose.ToolTipText = "Close (Esc)"
        '
        'PanelControl1
        '
        Me.PanelControl1.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(11, Byte), Integer), CType(CType(41, Byte), Integer), CType(CType(101, Byte), Integer))
        Me.PanelControl1.Appearance.Options.UseBackColor = True
        Me.PanelControl1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl1.Controls.Add(Me.ToolStrip2)
        Me.PanelControl1.Controls.Add(Me.Label3)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(1024, 80)
        Me.PanelControl1.TabIndex = 45
        '
        'pnlBottom
        '
        Me.pnlBottom.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(233, Byte), Integer))
        Me.pnlBottom.Appearance.Options.UseBackColor = True
        Me.pnlBottom.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pnlBottom.Controls.Add(Me.ToolStrip)
        Me.pnlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnlBottom.Location = New System.Drawing.Point(0, 658)
        Me.pnlBottom.Name = "pnlBottom"
        Me.pnlBottom.Size = New System.Drawing.Size(1024, 110)
        Me.pnlBottom.TabIndex = 46
        '
        'pnlLeft
        '
        Me.pnlLeft.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.pnlLeft.Appearance.Options.UseBackColor = True
        Me.pnlLeft.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pnlLeft.Controls.Add(Me.pnlLeftBottom)
        Me.pnlLeft.Controls.Add(Me.pnlLeftTop)
        Me.pnlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.pnlLeft.Location = New System.Drawing.Point(0, 80)
        Me.pnlLeft.Name = "pnlLeft"
        Me.pnlLeft.Padding = New System.Windows.Forms.Padding(10)
        Me.pnlLeft.Size = New System.Drawing.Size(614, 578)
        Me.pnlLeft.TabIndex = 47
        '
        'pnlLeftBottom
        '
        Me.pnlLeftBottom.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.pnlLeftBottom.Appearance.Options.UseBackColor = True
        Me.pnlLeftBottom.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pnlLeftBottom.Controls.Add(Me.TCReport)
        Me.pnlLeftBottom.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlLeftBottom.Location = New System.Drawing.Point(10, 60)
        Me.pnlLeftBottom.Name = "pnlLeftBottom"
        Me.pnlLeftBottom.Size = New System.Drawing.Size(594, 508)
        Me.pnlLeftBottom.TabIndex = 1
        '
        'pnlLeftTop
        '
        Me.pnlLeftTop.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.pnlLeftTop.Appearance.Options.UseBackColor = True
        Me.pnlLeftTop.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pnlLeftTop.Controls.Add(Me.rdbOnlineReport)
        Me.pnlLeftTop.Controls.Add(Me.rdCrossTerm)
        Me.pnlLeftTop.Controls.Add(Me.rdMisc)
        Me.pnlLeftTop.Controls.Add(Me.rdSystem)
        Me.pnlLeftTop.Controls.Add(Me.rdDetail)
        Me.pnlLeftTop.Controls.Add(Me.rdSummary)
        Me.pnlLeftTop.Controls.Add(Me.rdOpenCounter)
        Me.pnlLeftTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlLeftTop.Location = New System.Drawing.Point(10, 10)
        Me.pnlLeftTop.Name = "pnlLeftTop"
        Me.pnlLeftTop.Size = New System.Drawing.Size(594, 50)
        Me.pnlLeftTop.TabIndex = 0
        '
        'rdbOnlineReport
        '
        Me.rdbOnlineReport.Appearance = System.Windows.Forms.Appearance.Button
        Me.rdbOnlineReport.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.rdbOnlineReport.Dock = System.Windows.Forms.DockStyle.Left
        Me.rdbOnlineReport.FlatAppearance.BorderSize = 0
        Me.rdbOnlineReport.FlatAppearance.CheckedBackColor = System.Drawing.Color.White
        Me.rdbOnlineReport.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rdbOnlineReport.ForeColor = System.Drawing.Color.FromArgb(CType(CType(188, Byte), Integer), CType(CType(195, Byte), Integer), CType(CType(213, Byte), Integer))
        Me.rdbOnlineReport.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.rdbOnlineReport.ImageIndex = 0
        Me.rdbOnlineReport.Location = New System.Drawing.Point(503, 0)
        Me.rdbOnlineReport.Name = "rdbOnlineReport"
        Me.rdbOnlineReport.Size = New System.Drawing.Size(95, 50)
        Me.rdbOnlineReport.TabIndex = 18
        Me.rdbOnlineReport.Text = "Online Report"
        Me.rdbOnlineReport.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rdbOnlineReport.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.rdbOnlineReport.UseVisualStyleBackColor = False
        '
        'rdCrossTerm
        '
        Me.rdCrossTerm.Appearance = System.Windows.Forms.Appearance.Button
        Me.rdCrossTerm.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.rdCrossTerm.Dock = System.Windows.Forms.DockStyle.Left
        Me.rdCrossTerm.FlatAppearance.BorderSize = 0
        Me.rdCrossTerm.FlatAppearance.CheckedBackColor = System.Drawing.Color.White
        Me.rdCrossTerm.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rdCrossTerm.ForeColor = System.Drawing.Color.FromArgb(CType(CType(188, Byte), Integer), CType(CType(195, Byte), Integer), CType(CType(213, Byte), Integer))
        Me.rdCrossTerm.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.rdCrossTerm.ImageIndex = 0
        Me.rdCrossTerm.Location = New System.Drawing.Point(408, 0)
        Me.rdCrossTerm.Name = "rdCrossTerm"
        Me.rdCrossTerm.Size = New System.Drawing.Size(95, 50)
        Me.rdCrossTerm.TabIndex = 17
        Me.rdCrossTerm.Text = "Cross Terminal Reports"
        Me.rdCrossTerm.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rdCrossTerm.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.rdCrossTerm.UseVisualStyleBackColor = False
        '
        'dtpStaTime
        '
        Me.dtpStaTime.EditValue = Nothing
        Me.dtpStaTime.Location = New System.Drawing.Point(21, 42)
        Me.dtpStaTime.Name = "dtpStaTime"
        Me.dtpStaTime.Properties.AdvancedModeOptions.Label = "From "
        Me.dtpStaTime.Properties.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtpStaTime.Properties.Appearance.Options.UseFont = True
        Me.dtpStaTime.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.dtpStaTime.Properties.AppearanceFocused.BorderColor = System.Drawing.Color.FromArgb(CType(CType(63, Byte), Integer), CType(CType(88, Byte), Integer), CType(CType(142, Byte), Integer))
        Me.dtpStaTime.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.dtpStaTime.Properties.AppearanceFocused.Options.UseBorderColor = True
        Me.dtpStaTime.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtpStaTime.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtpStaTime.Properties.CalendarTimeProperties.DisplayFormat.FormatString = "dd/MM/yyyy"
        Me.dtpStaTime.Properties.CalendarTimeProperties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.dtpStaTime.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        Me.dtpStaTime.Properties.UseAdvancedMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.dtpStaTime.Size = New System.Drawing.Size(358, 46)
        Me.dtpStaTime.TabIndex = 50
        '
        'dtpEndTime
        '
        Me.dtpEndTime.EditValue = Nothing
        Me.dtpEndTime.Location = New System.Drawing.Point(21, 107)
        Me.dtpEndTime.Name = "dtpEndTime"
        Me.dtpEndTime.Properties.AdvancedModeOptions.Label = "To"
        Me.dtpEndTime.Properties.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtpEndTime.Properties.Appearance.Options.UseFont = True
        Me.dtpEndTime.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.dtpEndTime.Properties.AppearanceFocused.BorderColor = System.Drawing.Color.FromArgb(CType(CType(63, Byte), Integer), CType(CType(88, Byte), Integer), CType(CType(142, Byte), Integer))
        Me.dtpEndTime.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.dtpEndTime.Properties.AppearanceFocused.Options.UseBorderColor = True
        Me.dtpEndTime.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtpEndTime.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtpEndTime.Properties.CalendarTimeProperties.DisplayFormat.FormatString = "dd/MM/yyyy"
        Me.dtpEndTime.Properties.CalendarTimeProperties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.dtpEndTime.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        Me.dtpEndTime.Properties.UseAdvancedMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.dtpEndTime.Size = New System.Drawing.Size(358, 46)
        Me.dtpEndTime.TabIndex = 51
        '
        'ExpCalendar
        '
        Me.ExpCalendar.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.ExpCalendar.Controls.Add(Me.LabelControl2)
        Me.ExpCalendar.Controls.Add(Me.dtpStaTime)
        Me.ExpCalendar.Controls.Add(Me.dtpEndTime)
        Me.ExpCalendar.Dock = System.Windows.Forms.DockStyle.Top
        Me.ExpCalendar.Location = New System.Drawing.Point(0, 0)
        Me.ExpCalendar.Name = "ExpCalendar"
        Me.ExpCalendar.Size = New System.Drawing.Size(410, 179)
        Me.ExpCalendar.TabIndex = 52
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Location = New System.Drawing.Point(21, 10)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(128, 22)
        Me.LabelControl2.TabIndex = 76
        Me.LabelControl2.Text = "Reporting Date"
        '
        'pnlRight
        '
        Me.pnlRight.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pnlRight.Controls.Add(Me.ExpCondition)
        Me.pnlRight.Controls.Add(Me.ExpCalendar)
        Me.pnlRight.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlRight.Location = New System.Drawing.Point(614, 80)
        Me.pnlRight.Name = "pnlRight"
        Me.pnlRight.Size = New System.Drawing.Size(410, 578)
        Me.pnlRight.TabIndex = 53
        '
        'ExpCondition
        '
        Me.ExpCondition.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.ExpCondition.Controls.Add(Me.cboStaCustomer)
        Me.ExpCondition.Controls.Add(Me.cboStaSalesPerson)
        Me.ExpCondition.Controls.Add(Me.cboStaCashier)
        Me.ExpCondition.Controls.Add(Me.cboStaTerminal)
        Me.ExpCondition.Controls.Add(Me.LabelControl1)
        Me.ExpCondition.Controls.Add(Me.cboColumnOrder)
        Me.ExpCondition.Controls.Add(Me.cboRowOrder)
        Me.ExpCondition.Controls.Add(Me.cboStaWaiter)
        Me.ExpCondition.Controls.Add(Me.cboEndWaiter)
        Me.ExpCondition.Controls.Add(Me.cboEndCustomer)
        Me.ExpCondition.Controls.Add(Me.cboEndTerminal)
        Me.ExpCondition.Controls.Add(Me.cboEndSalesPerson)
        Me.ExpCondition.Controls.Add(Me.cboEndCashier)
        Me.ExpCondition.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ExpCondition.Location = New System.Drawing.Point(0, 179)
        Me.ExpCondition.Name = "ExpCondition"
        Me.ExpCondition.Size = New System.Drawing.Size(410, 399)
        Me.ExpCondition.TabIndex = 75
        Me.ExpCondition.Visible = False
        '
        'cboStaCustomer
        '
        Me.cboStaCustomer.Location = New System.Drawing.Point(21, 228)
        Me.cboStaCustomer.Name = "cboStaCustomer"
        Me.cboStaCustomer.Properties.AdvancedModeOptions.Label = "From Customer"
        Me.cboStaCustomer.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboStaCustomer.Properties.Appearance.Options.UseFont = True
        Me.cboStaCustomer.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboStaCustomer.Properties.UseAdvancedMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.cboStaCustomer.Size = New System.Drawing.Size(173, 40)
        Me.cboStaCustomer.TabIndex = 79
        '
        'cboStaSalesPerson
        '
        Me.cboStaSalesPerson.Location = New System.Drawing.Point(21, 174)
        Me.cboStaSalesPerson.Name = "cboStaSalesPerson"
        Me.cboStaSalesPerson.Properties.AdvancedModeOptions.Label = "From Sales Person"
        Me.cboStaSalesPerson.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.cboStaSalesPerson.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboStaSalesPerson.Properties.Appearance.Options.UseBackColor = True
        Me.cboStaSalesPerson.Properties.Appearance.Options.UseFont = True
        Me.cboStaSalesPerson.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboStaSalesPerson.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        Me.cboStaSalesPerson.Properties.UseAdvancedMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.cboStaSalesPerson.Size = New System.Drawing.Size(173, 40)
        Me.cboStaSalesPerson.TabIndex = 78
        '
        'cboStaCashier
        '
        Me.cboStaCashier.Location = New System.Drawing.Point(21, 118)
        Me.cboStaCashier.Name = "cboStaCashier"
        Me.cboStaCashier.Properties.AdvancedModeOptions.Label = "From Cashier"
        Me.cboStaCashier.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.cboStaCashier.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboStaCashier.Properties.Appearance.Options.UseBackColor = True
        Me.cboStaCashier.Properties.Appearance.Options.UseFont = True
        Me.cboStaCashier.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboStaCashier.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        Me.cboStaCashier.Properties.UseAdvancedMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.cboStaCashier.Size = New System.Drawing.Size(173, 40)
        Me.cboStaCashier.TabIndex = 77
        '
        'cboStaTerminal
        '
        Me.cboStaTerminal.Location = New System.Drawing.Point(21, 60)
        Me.cboStaTerminal.Name = "cboStaTerminal"
        Me.cboStaTerminal.Properties.AdvancedModeOptions.Label = "From Terminal"
        Me.cboStaTerminal.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.cboStaTerminal.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboStaTerminal.Properties.Appearance.Options.UseBackColor = True
        Me.cboStaTerminal.Properties.Appearance.Options.UseFont = True
        Me.cboStaTerminal.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboStaTerminal.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        Me.cboStaTerminal.Properties.UseAdvancedMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.cboStaTerminal.Size = New System.Drawing.Size(173, 40)
        Me.cboStaTerminal.TabIndex = 76
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Location = New System.Drawing.Point(21, 20)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(137, 22)
        Me.LabelControl1.TabIndex = 75
        Me.LabelControl1.Text = "Filter Conditions"
        '
        'cboColumnOrder
        '
        Me.cboColumnOrder.Location = New System.Drawing.Point(21, 333)
        Me.cboColumnOrder.Name = "cboColumnOrder"
        Me.cboColumnOrder.Properties.AdvancedModeOptions.Label = "From Order By"
        Me.cboColumnOrder.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.cboColumnOrder.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboColumnOrder.Properties.Appearance.Options.UseBackColor = True
        Me.cboColumnOrder.Properties.Appearance.Options.UseFont = True
        Me.cboColumnOrder.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboColumnOrder.Properties.Items.AddRange(New Object() {"Date", "Terminal", "Cashier", "Sales Person", "Customer", "Waiter", "Table", "Dine Type", "Brand", "Group", "Category", "Colour", "Size", "Stock Code", "Top Sales Quantity", "Category Desc"})
        Me.cboColumnOrder.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        Me.cboColumnOrder.Properties.UseAdvancedMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.cboColumnOrder.Size = New System.Drawing.Size(173, 40)
        Me.cboColumnOrder.TabIndex = 74
        '
        'cboRowOrder
        '
        Me.cboRowOrder.Location = New System.Drawing.Point(206, 333)
        Me.cboRowOrder.Name = "cboRowOrder"
        Me.cboRowOrder.Properties.AdvancedModeOptions.Label = "To Order By"
        Me.cboRowOrder.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.cboRowOrder.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboRowOrder.Properties.Appearance.Options.UseBackColor = True
        Me.cboRowOrder.Properties.Appearance.Options.UseFont = True
        Me.cboRowOrder.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboRowOrder.Properties.Items.AddRange(New Object() {"Date", "Terminal", "Cashier", "Sales Person", "Customer", "Waiter", "Table", "Dine Type", "Brand", "Group", "Category", "Colour", "Size", "Stock Code", "Top Sales Quantity", "Category Desc"})
        Me.cboRowOrder.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        Me.cboRowOrder.Properties.UseAdvancedMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.cboRowOrder.Size = New System.Drawing.Size(173, 40)
        Me.cboRowOrder.TabIndex = 73
        '
        'cboStaWaiter
        '
        Me.cboStaWaiter.Location = New System.Drawing.Point(21, 281)
        Me.cboStaWaiter.Name = "cboStaWaiter"
        Me.cboStaWaiter.Properties.AdvancedModeOptions.Label = "From Waiter"
        Me.cboStaWaiter.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.cboStaWaiter.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboStaWaiter.Properties.Appearance.Options.UseBackColor = True
        Me.cboStaWaiter.Properties.Appearance.Options.UseFont = True
        Me.cboStaWaiter.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboStaWaiter.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        Me.cboStaWaiter.Properties.UseAdvancedMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.cboStaWaiter.Size = New System.Drawing.Size(173, 40)
        Me.cboStaWaiter.TabIndex = 72
        '
        'cboEndWaiter
        '
        Me.cboEndWaiter.Location = New System.Drawing.Point(206, 281)
        Me.cboEndWaiter.Name = "cboEndWaiter"
        Me.cboEndWaiter.Properties.AdvancedModeOptions.Label = "To Waiter"
        Me.cboEndWaiter.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.cboEndWaiter.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboEndWaiter.Properties.Appearance.Options.UseBackColor = True
        Me.cboEndWaiter.Properties.Appearance.Options.UseFont = True
        Me.cboEndWaiter.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboEndWaiter.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        Me.cboEndWaiter.Properties.UseAdvancedMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.cboEndWaiter.Size = New System.Drawing.Size(173, 40)
        Me.cboEndWaiter.TabIndex = 71
        '
        'cboEndCustomer
        '
        Me.cboEndCustomer.Location = New System.Drawing.Point(206, 228)
        Me.cboEndCustomer.Name = "cboEndCustomer"
        Me.cboEndCustomer.Properties.AdvancedModeOptions.Label = "To Customer"
        Me.cboEndCustomer.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboEndCustomer.Properties.Appearance.Options.UseFont = True
        Me.cboEndCustomer.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboEndCustomer.Properties.UseAdvancedMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.cboEndCustomer.Size = New System.Drawing.Size(173, 40)
        Me.cboEndCustomer.TabIndex = 70
        '
        'cboEndTerminal
        '
        Me.cboEndTerminal.Location = New System.Drawing.Point(206, 60)
        Me.cboEndTerminal.Name = "cboEndTerminal"
        Me.cboEndTerminal.Properties.AdvancedModeOptions.Label = "To Terminal"
        Me.cboEndTerminal.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.cboEndTerminal.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboEndTerminal.Properties.Appearance.Options.UseBackColor = True
        Me.cboEndTerminal.Properties.Appearance.Options.UseFont = True
        Me.cboEndTerminal.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboEndTerminal.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        Me.cboEndTerminal.Properties.UseAdvancedMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.cboEndTerminal.Size = New System.Drawing.Size(173, 40)
        Me.cboEndTerminal.TabIndex = 67
        '
        'cboEndSalesPerson
        '
        Me.cboEndSalesPerson.Location = New System.Drawing.Point(206, 174)
        Me.cboEndSalesPerson.Name = "cboEndSalesPerson"
        Me.cboEndSalesPerson.Properties.AdvancedModeOptions.Label = "To Sales Person"
        Me.cboEndSalesPerson.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.cboEndSalesPerson.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboEndSalesPerson.Properties.Appearance.Options.UseBackColor = True
        Me.cboEndSalesPerson.Properties.Appearance.Options.UseFont = True
        Me.cboEndSalesPerson.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboEndSalesPerson.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        Me.cboEndSalesPerson.Properties.UseAdvancedMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.cboEndSalesPerson.Size = New System.Drawing.Size(173, 40)
        Me.cboEndSalesPerson.TabIndex = 69
        '
        'cboEndCashier
        '
        Me.cboEndCashier.Location = New System.Drawing.Point(206, 118)
        Me.cboEndCashier.Name = "cboEndCashier"
        Me.cboEndCashier.Properties.AdvancedModeOptions.Label = "To Cashier"
        Me.cboEndCashier.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.cboEndCashier.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboEndCashier.Properties.Appearance.Options.UseBackColor = True
        Me.cboEndCashier.Properties.Appearance.Options.UseFont = True
        Me.cboEndCashier.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboEndCashier.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        Me.cboEndCashier.Properties.UseAdvancedMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.cboEndCashier.Size = New System.Drawing.Size(173, 40)
        Me.cboEndCashier.TabIndex = 68
        '
        'TabItem3
        '
        Me.TabItem3.AttachedControl = Me.TabControlPanel6
        Me.TabItem3.Name = "TabItem3"
        Me.TabItem3.Text = "CrossTerm"
        '
        'frmPreviewReport
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(1024, 768)
        Me.Controls.Add(Me.pnlRight)
        Me.Controls.Add(Me.pnlLeft)
        Me.Controls.Add(Me.pnlBottom)
        Me.Controls.Add(Me.PanelControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.KeyPreview = True
        Me.Name = "frmPreviewReport"
        Me.Opacity = 0.99R
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmPreviewReport"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ToolStrip.ResumeLayout(False)
        Me.ToolStrip.PerformLayout()
        CType(Me.FnbDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AcCardBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LookUpDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AcSmBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AcPersonalBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TerminalBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TCReport, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TCReport.ResumeLayout(False)
        Me.TabControlPanel7.ResumeLayout(False)
        Me.TabControlPanel8.ResumeLayout(False)
        Me.TabControlPanel8.PerformLayout()
        Me.TabControlPanel6.ResumeLayout(False)
        Me.TabControlPanel6.PerformLayout()
        Me.TabControlPanel1.ResumeLayout(False)
        Me.TabControlPanel5.ResumeLayout(False)
        CType(Me.dgSearch, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SysTerminalCounterHistBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel7.ResumeLayout(False)
        Me.Panel7.PerformLayout()
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        Me.TabControlPanel4.ResumeLayout(False)
        Me.TabControlPanel3.ResumeLayout(False)
        Me.TabControlPanel2.ResumeLayout(False)
        Me.ToolStrip2.ResumeLayout(False)
        Me.ToolStrip2.PerformLayout()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.PanelControl1.PerformLayout()
        CType(Me.pnlBottom, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlBottom.ResumeLayout(False)
        Me.pnlBottom.PerformLayout()
        CType(Me.pnlLeft, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlLeft.ResumeLayout(False)
        CType(Me.pnlLeftBottom, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlLeftBottom.ResumeLayout(False)
        CType(Me.pnlLeftTop, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlLeftTop.ResumeLayout(False)
        CType(Me.dtpStaTime.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpStaTime.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpEndTime.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpEndTime.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ExpCalendar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ExpCalendar.ResumeLayout(False)
        Me.ExpCalendar.PerformLayout()
        CType(Me.pnlRight, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlRight.ResumeLayout(False)
        CType(Me.ExpCondition, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ExpCondition.ResumeLayout(False)
        Me.ExpCondition.PerformLayout()
        CType(Me.cboStaCustomer.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboStaSalesPerson.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboStaCashier.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboStaTerminal.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboColumnOrder.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboRowOrder.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboStaWaiter.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboEndWaiter.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboEndCustomer.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboEndTerminal.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboEndSalesPerson.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboEndCashier.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
